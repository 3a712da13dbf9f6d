' Read-only wrapper over a top-level menu row, exposing its ID, name, ordering index and the
' number of second-level entries under it.
Imports WebContentDBLib
Public Class MenuList1
    Private _Row As CMSDataSet.tblMenuList1Row

    Public ReadOnly Property MenuList1ID() As Integer
        Get
            Return _Row.MenuList1ID
        End Get
    End Property

    Public ReadOnly Property MenuName() As String
        Get
            Return _Row.MenuName
        End Get
    End Property

    Public ReadOnly Property Idx() As Short
        Get
            Return _Row.Idx
        End Get
    End Property

    ''' <summary>
    ''' The relation is looked up by name as a string, so renaming it in the DataSet breaks this
    ''' count at run time.
    ''' </summary>
    Public ReadOnly Property MenuList2Count() As Integer
        Get
            ' Counts children through the DataSet relation between tblMenuList1 and tblMenuList2.
            Return _Row.GetChildRows("tblMenuList1_tblMenuList2").Length
        End Get
    End Property

    Friend Sub New(ByVal aRow As CMSDataSet.tblMenuList1Row)
        _Row = aRow

    End Sub

    Friend Function GetDataRow() As CMSDataSet.tblMenuList1Row
        Return _Row
    End Function

End Class
