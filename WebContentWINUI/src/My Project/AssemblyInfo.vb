Imports System
Imports System.Reflection
Imports System.Runtime.InteropServices

' General Information about an assembly is controlled through the following 
' set of attributes. Change these attribute values to modify the information
' associated with an assembly.

' Review the values of the assembly attributes

<Assembly: AssemblyTitle("WebContentWINUI")> 
<Assembly: AssemblyDescription("Obretro Web Content Manager")> 
<Assembly: AssemblyCompany("Obretro")> 
<Assembly: AssemblyProduct("Obretro Web Content Manager")> 
<Assembly: AssemblyCopyright("")> 
<Assembly: AssemblyTrademark("")> 

<Assembly: ComVisible(False)>

' The file version is what frmLogin's CheckVersion compares with Current_Version in the
' update folder's VersionInfo.xml.
<Assembly: AssemblyVersion("1.0.0.0")> 
<Assembly: AssemblyFileVersion("1.0.0.0")> 

<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("WebContent.Tests")> 
