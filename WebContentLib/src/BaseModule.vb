''' <summary>
''' Wraps one module row of the content dataset and returns its text for a chosen language and
''' domain. GetContent walks from the module row down to its item rows and then to their content
''' rows. It filters on the module ID, the current LanguageCode, the domain code fixed at
''' construction and the requested item. LanguageCode can be changed after construction, and every
''' later lookup uses the new value.
''' </summary>
Public Class BaseModule
    Implements IComparable
#Region " Private Members "
    Private _Row As WebContentDBLib.ContentDataSet.tblModuleRow
    Private _Lang As LanguageCode
    Private _DomainCode As Integer
#End Region

#Region " Properties "
    Public ReadOnly Property ModuleName() As String
        Get
            Return _Row.ModuleName
        End Get
    End Property

    Friend ReadOnly Property ModuleID() As Integer
        Get
            Return _Row.ModuleID
        End Get
    End Property

    Public Property LanguageCode() As LanguageCode
        Get
            Return _Lang
        End Get
        Set(ByVal Value As LanguageCode)
            _Lang = Value
        End Set
    End Property

    Private ReadOnly Property DomainCode() As Integer
        Get
            Return _DomainCode
        End Get
    End Property

#End Region

#Region " Constructors "
    Friend Sub New(ByVal aRow As WebContentDBLib.ContentDataSet.tblModuleRow, _
                   ByVal Lang As LanguageCode, ByVal DomainCode As Integer)
        _Row = aRow
        _Lang = Lang
        _DomainCode = DomainCode
    End Sub
#End Region

#Region " Public Functions "
    Public Function GetContent(ByVal ModuleItemID As Integer) As String
        Dim aRow As WebContentDBLib.ContentDataSet.tblModuleItemRow
        ' Only item rows attached to this module row are searched, and the first content row
        ' matching all four keys wins, so later duplicates for the same keys are never reached.
        For Each aRow In _Row.GettblModuleItemRows
            Dim aContentRow As WebContentDBLib.ContentDataSet.tblModuleContentRow
            For Each aContentRow In aRow.GettblModuleContentRows
                If aContentRow.ModuleID = ModuleID And _
                    aContentRow.LanguageCode = CInt(LanguageCode) And _
                    DomainCode = aContentRow.DomainCode And _
                    ModuleItemID = aContentRow.ModuleItemID Then
                    Return aContentRow.Content
                End If
            Next
        Next
        ' With no match a marker string is returned instead of Nothing; for ModuleID 3 and item 12
        ' it reads "==Module:3|Item:12==".
        Return "==Module:" & ModuleID & "|Item:" & ModuleItemID & "=="
    End Function

    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        ' Objects of any other type, including Nothing, compare as equal (0); modules otherwise
        ' sort by ModuleName through String.Compare.
        If TypeOf obj Is BaseModule Then
            Dim b As BaseModule = obj
            Return String.Compare(Me.ModuleName, b.ModuleName)
        Else
            Return 0
        End If
    End Function
#End Region

#Region " Private Functions "

#End Region

End Class
