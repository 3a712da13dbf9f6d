Imports WebContentDBLib

''' <summary>
''' Represents a single Menulist3 row of the data. Menulist3 as a 3rd level menu
''' that displays the menu of the third levels. The parent is Menulist2
''' </summary>
''' <remarks>Use MenuList3 to setup the menulist3 (level 3) of the WebContentDBLib. MenuList2 is its parent on the collectionview normally
'''that displays the 3rd level menu and MenuList</remarks>
Public Class MenuList3
    Dim _Row As CMSDataSet.tblMenuList3Row
    Dim _MenuList1 As MenuList1
    Dim _MenuList2 As MenuList2
    Public ReadOnly Property MenuList3ID() As Integer
        Get
            Return _Row.MenuList3ID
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

    '#################################################################
    '# tag on toolbar
    '#################################################################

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

    Public ReadOnly Property MenuList2() As MenuList2
        Get
            Return _MenuList2
        End Get
    End Property

    ''' <summary>
    ''' Each call builds new MenuList2 and MenuList1 wrappers from the row's parent relations, so
    ''' two MenuList3 objects for one row never share parent instances.
    ''' </summary>
    Friend Sub New(ByVal aRow As CMSDataSet.tblMenuList3Row)
        _Row = aRow
        _MenuList2 = New MenuList2(aRow.tblMenuList2RowParent)
        ' The level-1 menu is reached through the level-2 parent row, so a row without a MenuList2
        ' parent throws NullReferenceException here.
        _MenuList1 = New MenuList1(aRow.tblMenuList2RowParent.tblMenuList1Row)
    End Sub

    ''' <summary>
    ''' Returns the wrapped row itself, not a copy, so edits made through it go straight into the
    ''' dataset.
    ''' </summary>
    Friend Function GetDataRow() As CMSDataSet.tblMenuList3Row
        Return _Row
    End Function

End Class
