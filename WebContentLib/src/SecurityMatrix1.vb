' Wraps a tblSecurityMatrix1 row. At construction it builds wrappers for the parent menu-list row
' and the parent security-group row, both reached through the typed relations. GetDataRow hands
' the row back to library code.
Imports WebContentDBLib.CMSDataSet
Public Class SecurityMatrix1
    Private _Row As tblSecurityMatrix1Row
    Private _MenuList1 As MenuList1
    Private _SecurityGroup As SecurityGroup

    Public ReadOnly Property MenuList1() As MenuList1
        Get
            Return _MenuList1
        End Get
    End Property

    Public ReadOnly Property SecurityGroup() As SecurityGroup
        Get
            Return _SecurityGroup
        End Get
    End Property

    Friend Sub New(ByVal aRow As tblSecurityMatrix1Row)
        _Row = aRow
        _MenuList1 = New MenuList1(aRow.tblMenuList1Row)
        _SecurityGroup = New SecurityGroup(aRow.tblSecurityGroupRow)
    End Sub

    Friend Function GetDataRow() As tblSecurityMatrix1Row
        Return _Row
    End Function
End Class
