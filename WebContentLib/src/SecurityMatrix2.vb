' Wraps a tblSecurityMatrix2 row and exposes the chain above it: the parent MenuList2 row and the
' parent SecurityMatrix1 row. The MenuList1 and SecurityGroup wrappers are taken from that
' SecurityMatrix1 rather than rebuilt. All wrappers are made once in the constructor, so each
' property returns the same object on every call.
Imports WebContentDBLib.CMSDataSet
Public Class SecurityMatrix2
    Private _Row As tblSecurityMatrix2Row
    Private _MenuList1 As MenuList1
    Private _MenuList2 As MenuList2
    Private _SecurityMatrix1 As SecurityMatrix1
    Private _SecurityGroup As SecurityGroup

    Public ReadOnly Property MenuList1() As MenuList1
        Get
            Return _MenuList1
        End Get
    End Property

    Public ReadOnly Property MenuList2() As MenuList2
        Get
            Return _MenuList2
        End Get
    End Property

    Public ReadOnly Property SecurityMatrix1() As SecurityMatrix1
        Get
            Return _SecurityMatrix1
        End Get
    End Property

    Public ReadOnly Property SecurityGroup() As SecurityGroup
        Get
            Return _SecurityGroup
        End Get
    End Property

    Public ReadOnly Property TagOnToolBar() As String
        Get
            Return _MenuList2.TagOnToolbar
        End Get
    End Property

    Friend Sub New(ByVal aRow As tblSecurityMatrix2Row)
        _Row = aRow
        _MenuList2 = New MenuList2(aRow.tblMenuList2RowParent)
        _SecurityMatrix1 = New SecurityMatrix1(aRow.tblSecurityMatrix1RowParent)
        ' Because the parent's wrappers are reused, MenuList1 and SecurityMatrix1.MenuList1 are
        ' the same instance, and so are the two SecurityGroup values.
        _MenuList1 = _SecurityMatrix1.MenuList1
        _SecurityGroup = _SecurityMatrix1.SecurityGroup
    End Sub

    Friend Function GetDataRow() As tblSecurityMatrix2Row
        Return _Row
    End Function
End Class
