Option Strict Off
Option Explicit On

Partial Public Class CMSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblCMSUserRowChangeEventHandler(ByVal sender As Object, ByVal e As tblCMSUserRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblUserOnDomainRowChangeEventHandler(ByVal sender As Object, ByVal e As tblUserOnDomainRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblWebDomainRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWebDomainRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblSecurityGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecurityGroupRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblSecurityMatrix1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecurityMatrix1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblSecurityMatrix2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecurityMatrix2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblSecurityMatrix3RowChangeEventHandler(ByVal sender As Object, ByVal e As tblSecurityMatrix3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblMenuList1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblMenuList1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblMenuList2RowChangeEventHandler(ByVal sender As Object, ByVal e As tblMenuList2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub tblMenuList3RowChangeEventHandler(ByVal sender As Object, ByVal e As tblMenuList3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub view_OTIISCMSUserRowChangeEventHandler(ByVal sender As Object, ByVal e As view_OTIISCMSUserRowChangeEvent)
End Class
