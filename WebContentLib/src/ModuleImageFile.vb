Imports WebContentDBLib

Public Class ModuleImageFile
    Implements IComparable
    Dim _Row As ContentDataSet.tblModuleImageRow

    Private ReadOnly Property Description() As String
        Get
            Return _Row.tblModuleImageItemRowParent.Description
        End Get
    End Property

    Public ReadOnly Property FilePath() As String
        Get
            Return _Row.FilePath
        End Get
    End Property

    ''' <summary>
    ''' Only the row reference is kept, so FilePath always reflects the row's current value.
    ''' </summary>
    Friend Sub New(ByVal aRow As ContentDataSet.tblModuleImageRow)
        _Row = aRow
    End Sub

    ''' <summary>
    ''' Files are ordered by Description. Any object that is not a ModuleImageFile compares as equal
    ''' and returns 0.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is ModuleImageFile Then
            Return String.Compare(Description, CType(obj, ModuleImageFile).Description)
        End If
        Return 0
    End Function
End Class
