Imports WebContentDBLib

'#################################################################
' Module is used for original coding of input parameter to contents.aspx
' under PageName Class as child : PageName Class(Parent)
' Module (child of Page) = word must meet meaningful purpose of Module
' is to specify web page chopped up by units in senario of original artist coding
' eg) Module = header, banner, footer, contents
'#################################################################
''' <summary>
''' Class wraps two tables. Main table is tblModuleTemplate. Module template has many module
''' items as its children and Template is used to hold total number of templates
''' on a page. ModuleTemplate covers to wrapper class for the table of tblModuleTemplate
''' and peripherally deals with tblModuleItemsTable. Normally, each design page has many units
''' of template such as header, footer and etc. Within one template, it is further subdivided by numerically
''' labeled ModuleItems. ModuleTemplate has many parts of ModuleItems. Moduleitem subdivides moduleContent
''' In short order of tables, moduleTemplate(parent) -> ModuleItem(child) -> moduleContent(child)
''' This is because for original client request page., one part of moduleTemplate can have many columns
''' for toolbars and contents of totalbar per column is different. Customers create as many columns
''' as they want. To deal with different language in the same moduleTemplate, modulecontents 
''' highly intertwine with moduleitem and moduletemplate because of complexity. 
''' Module should be worded as separate part of webpages in one chunk of part in webpage
''' </summary>
Public Class ModuleTemplate
    Implements IComparable

    Dim _Row As ContentDataSet.tblModuleRow
    Dim _ModuleItemList As ArrayList

    Public Property ModuleName() As String
        Get
            Return _Row.ModuleName
        End Get
        Set(ByVal Value As String)
            ' Only assigns when the value differs, so an unchanged name does not mark the row as
            ' modified or raise change events.
            If _Row.ModuleName <> Value Then
                _Row.ModuleName = Value
            End If
        End Set
    End Property

    Public ReadOnly Property ModuleID() As Integer
        Get
            Return _Row.ModuleID
        End Get
    End Property

    Public Property Description() As String
        Get
            Return _Row.Description
        End Get
        Set(ByVal Value As String)
            ' Same guard as ModuleName: an unchanged description leaves the row state untouched.
            If _Row.Description <> Value Then
                _Row.Description = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Item wrappers are created once, in child-row order, on first access. Items added or removed
    ''' after that are not reflected in the cached list.
    ''' </summary>
    Public ReadOnly Property ModuleItemList() As ArrayList
        Get
            If _ModuleItemList Is Nothing Then
                _ModuleItemList = New ArrayList
                Dim aRow As ContentDataSet.tblModuleItemRow
                For Each aRow In _Row.GettblModuleItemRows
                    _ModuleItemList.Add(New ModuleItem(aRow))
                Next
            End If
            Return _ModuleItemList
        End Get
    End Property

    Private ReadOnly Property MyContentDataSet() As ContentDataSet
        Get
            Return CType(_Row.Table.DataSet, ContentDataSet)
        End Get
    End Property

    Friend Sub New(ByVal aRow As ContentDataSet.tblModuleRow)
        _Row = aRow
    End Sub


    ''' <summary>
    ''' Builds a template from a bound grid item. Anything other than a DataRowView over a
    ''' tblModuleRow throws InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is ContentDataSet.tblModuleRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, ContentDataSet.tblModuleRow)
                Return
            End If
        End If
        Throw New InvalidCastException()
    End Sub

    ''' <summary>
    ''' Returns a read-only view restricted to this module. A Nothing language or domain drops that
    ''' condition from the filter. Each property assignment rebuilds the filter, but the final
    ''' filter includes all three conditions. The view works on a copy of tblModuleContent taken at
    ''' this call.
    ''' </summary>
    Public Function GetAllModuleContents(ByVal Language As Language, ByVal WebDomain As WebDomain) As ModuleContentView
        Dim V As ModuleContentView
        V = New ModuleContentView(MyContentDataSet)
        V.AllowDelete = False
        V.AllowEdit = False
        V.AllowNew = False

        V.WebDomain = WebDomain
        V.Language = Language
        V.ModuleTemplate = Me
        Return V
    End Function

    Public Function GetAllModuleContents(ByVal ModuleItem As ModuleItem, ByVal Language As Language, ByVal MyDomain As WebDomain) As DataView
        Dim V As ModuleContentView
        V = New ModuleContentView(MyContentDataSet)
        V.AllowDelete = False
        V.AllowEdit = False
        V.AllowNew = False

        V.WebDomain = MyDomain
        V.Language = Language
        V.ModuleTemplate = Me
        If Not ModuleItem Is Nothing Then V.RowFilter &= " AND ModuleItemID=" & ModuleItem.ModuleItemID
        Return V
    End Function


    ''' <summary>
    ''' Templates are ordered by Description. An object of another type compares as equal.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is ModuleTemplate Then
            Dim Tmp As ModuleTemplate = CType(obj, ModuleTemplate)
            Return String.Compare(Description, Tmp.Description)
        End If
        Return 0
    End Function

End Class
