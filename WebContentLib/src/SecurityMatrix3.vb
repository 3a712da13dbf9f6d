' Wraps a tblSecurityMatrix3 row and exposes the whole chain above it. The constructor builds a
' SecurityMatrix2 from the parent row, and that object in turn builds SecurityMatrix1, MenuList2,
' MenuList1 and SecurityGroup. This class copies those references and adds only its own MenuList3,
' which TagOnToolBar reads from.
Imports WebContentDBLib.CMSDataSet
Public Class SecurityMatrix3
    Private _Row As tblSecurityMatrix3Row
    Private _MenuList1 As MenuList1
    Private _MenuList2 As MenuList2
    Private _MenuList3 As MenuList3
    Private _SecurityMatrix1 As SecurityMatrix1
    Private _SecurityMatrix2 As SecurityMatrix2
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

    Public ReadOnly Property MenuList3() As MenuList3
        Get
            Return _MenuList3
        End Get
    End Property

    Public ReadOnly Property SecurityMatrix1() As SecurityMatrix1
        Get
            Return _SecurityMatrix1
        End Get
    End Property

    Public ReadOnly Property SecurityMatrix2() As SecurityMatrix2
        Get
            Return _SecurityMatrix2
        End Get
    End Property

    Public ReadOnly Property SecurityGroup() As SecurityGroup
        Get
            Return _SecurityGroup
        End Get
    End Property

    Public ReadOnly Property TagOnToolBar() As String
        Get
            Return _MenuList3.TagOnToolbar
        End Get
    End Property

    Friend Sub New(ByVal aRow As tblSecurityMatrix3Row)
        _Row = aRow
        ' Built first because every other field except MenuList3 is taken from it. Each new
        ' SecurityMatrix3 builds its own chain, so two instances on rows that share a parent do
        ' not share wrappers.
        _SecurityMatrix2 = New SecurityMatrix2(aRow.tblSecurityMatrix2RowParent)
        _SecurityMatrix1 = _SecurityMatrix2.SecurityMatrix1
        _MenuList1 = _SecurityMatrix2.MenuList1
        _MenuList2 = _SecurityMatrix2.MenuList2
        _SecurityGroup = _SecurityMatrix2.SecurityGroup
        _MenuList3 = New MenuList3(aRow.tblMenuList3RowParent)
    End Sub

    Friend Function GetDataRow() As tblSecurityMatrix3Row
        Return _Row
    End Function
End Class
