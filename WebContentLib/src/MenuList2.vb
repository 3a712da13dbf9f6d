' Read-only wrapper over a second-level menu row that also exposes its parent menu as a MenuList1.
Imports WebContentDBLib
Public Class MenuList2
    Private _Row As CMSDataSet.tblMenuList2Row
    Private _MenuList1 As MenuList1

    Public ReadOnly Property MenuList2ID() As Integer
        Get
            Return _Row.MenuList2ID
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

    Public ReadOnly Property TagOnToolbar() As String
        Get
            Return _Row.TagOnToolbar
        End Get
    End Property

    Public ReadOnly Property MenuList1() As MenuList1
        Get
            Return _MenuList1
        End Get
    End Property

    Friend Sub New(ByVal aRow As CMSDataSet.tblMenuList2Row)

        _Row = aRow
        ' Built eagerly from the parent row, so every MenuList2 holds its own MenuList1 instance,
        ' even siblings under the same parent, and the parent row must already be linked when this
        ' runs.
        _MenuList1 = New MenuList1(aRow.tblMenuList1Row)

    End Sub

    Friend Function GetDataRow() As CMSDataSet.tblMenuList2Row
        Return _Row
    End Function

End Class
