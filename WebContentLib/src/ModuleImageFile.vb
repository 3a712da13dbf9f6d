Imports WebContentDBLib

Public Class ModuleImageFile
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
End Class
