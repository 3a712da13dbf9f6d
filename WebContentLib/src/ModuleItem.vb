Imports WebContentDBLib

'#################################################################
' ModuleItem as just the collection of modules to breakdown for
' detail like English (USeng)
' Chinese
'#################################################################
''' <summary>
''' This represents the individual item belong to ModuleTemplate parent. 
''' Normally, the whole content for one page is controlled by contents.aspx. Instead of storing raw
''' html contents to DB, the storage to DB only store ModuleTemplate. Customers
''' may think ModuleTemplate as running few templates for the page on contents.aspx. Normally, 3-4 chunks of html contents 
''' will be stored under one module. We call them Moduletempate and as DB developer, we scarcely 
''' need to deal with this When the developer makes a new page contents.aspx. They decide on the
''' ModuleTemplate for that page
'''First, based on the client's request, check how many contents of html are
''' in the page and designate ModuleID to each html. The designation can be done
''' by calling ModuleID in the DB system. The actual content for moduleID 
''' is stored in tblModuletemplate talbe of ContentDB database. Each content
''' is distinguishable by primary key of tblModuleTemplate table which consists of ModuleID
''' for each page, Domincode and LanguageCode
''' the separation of html in each page can be done through using ModuleList. ModuleTemplate
''' is the parent of tblModuleItem Class and each ModuleTemplate can have many 
''' tblModuleItems under it. ModuleList is linked to tblModuleList(different from
''' tblModuleItems) class. Normally, client already decides on what divides physically
''' and therefore it is very easy to write up a plan, which consists of how many
''' ModuleTemplates are used for the layout for one page and which template has how
''' mny children or ModuleItems. Normally, one specific language content is stored under
''' one category. To illuminate, each page such as Index.aspx has 5 moduletemplates
''' and one module had 4 ModuleItems, and each module item is linked with module list. 
''' The module list is a tblmodulelist and item list has to be posted on web pages. 
''' At deployment stage, the modulelist is posted in table and scrolling window. Item list
''' has to been stored in DB because it needs to be designated at the programming stage
''' and the stored data is used to represent it on the contents.aspx normally must have
''' ModuleList to display sooner or later on the page
'''WebContentWebserVice is not included in this project and if there are five contents.aspx
'''for each language version, then 5*as many language as many web pages will be WebContentWebService
'''each ASPX project will be as much as languages. We only provides
''' for WebContentdbLib. WebContentLib is used to extend the all other project 
''' </summary>
Public Class ModuleItem
    Implements IComparable
    Dim _Row As ContentDataSet.tblModuleItemRow

    ''' <summary>
    ''' ModuleID, ModuleName and ModuleDesc are read from the parent module row, not from this item
    ''' row, so they change whenever the parent row changes.
    ''' </summary>
    Public ReadOnly Property ModuleID() As Integer
        Get
            Return _Row.tblModuleRow.ModuleID
        End Get
    End Property

    Public ReadOnly Property ModuleItemID() As Integer
        Get
            Return _Row.ModuleItemID
        End Get
    End Property

    Public ReadOnly Property ModuleName() As String
        Get
            Return _Row.tblModuleRow.ModuleName
        End Get
    End Property

    '#################################################################
    '# Description
    '#################################################################
    Public ReadOnly Property ModuleDesc() As String
        Get
            Return _Row.tblModuleRow.Description
        End Get
    End Property

    Public Property ModuleItemDesc() As String
        Get
            Return _Row.Description
        End Get
        Set(ByVal Value As String)
            ' Assigning a DataRow column marks the row as modified even when the value is
            ' unchanged. The guard keeps an identical value from raising change events.
            If _Row.Description <> Value Then
                _Row.Description = Value
            End If
        End Set
    End Property

    Private ReadOnly Property MyContent() As ContentDataSet
        Get
            Return CType(_Row.Table.DataSet, ContentDataSet)
        End Get
    End Property


    Friend Sub New(ByVal aRow As ContentDataSet.tblModuleItemRow)
        _Row = aRow
    End Sub

    ''' <summary>
    ''' Builds an item from a bound grid item. Anything other than a DataRowView over a
    ''' tblModuleItemRow throws InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is ContentDataSet.tblModuleItemRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, ContentDataSet.tblModuleItemRow)
                Return
            End If
        End If
        Throw New InvalidCastException()
    End Sub

    ''' <summary>
    ''' Scans this item's content rows and returns the first one matching both the domain and the
    ''' language. It returns Nothing when that combination has no content. Each call creates a new
    ''' ModuleContent wrapper.
    ''' </summary>
    Public Function GetModuleContent(ByVal WebDomain As WebDomain, ByVal Language As Language) As ModuleContent
        Dim aRow As ContentDataSet.tblModuleContentRow
        For Each aRow In _Row.GettblModuleContentRows
            If aRow.DomainCode = WebDomain.DomainCode And Language.LanguageCode = aRow.LanguageCode Then
                Return New ModuleContent(aRow)
            End If
        Next
        Return Nothing
    End Function


    ''' <summary>
    ''' Items are ordered by their item description using String.Compare. An object of another type
    ''' compares as equal, so mixed lists are not ordered reliably.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is ModuleItem Then
            Dim Tmp As ModuleItem = CType(obj, ModuleItem)
            Return String.Compare(ModuleItemDesc, Tmp.ModuleItemDesc)
        End If
        Return 0
    End Function

End Class
