Imports WebContentDBLib

'''<summary>
'''Content class that serves to pass information from DB.
'''
'''tblModuleContent as a child of Module which is parent and
'''Moduleitem also is parent of tblModuleContent, each tblModuleContent itself
'''is assigned both Moduleitem and Moduletemplate as parent. each Module(part of page)
'''under a total of page (child) such as one whole page has many parts of html
'''design including middle, bottom, left and etc.
'''From this part of design, each part is moduletemplate including both toolbar
'''and contents of toolbar. Moduletemplate(html design part) can have 
'''many columns of toolbar and part of html coding led by moduleitem(columns in toolbar
'''table). moduleitem can have many column contents that can be displayed. It
'''has parent of tblModuleTemplate. each modulecontent is  intertwined
'''with moduleitem
'''</summary>
'''<remarks>This class serves to show the intertwined modulecntent with moduleitem
'''and one can easily trace parent of moduleitem because module template is parent to it
'''and one can trace modulecontent based on moduleitem. In summary, we can have tracing
'''of columns in toolbar and html design in each column</remarks>
Public Class ModuleContent

    Dim _Row As ContentDataSet.tblModuleContentRow
    Dim _ModuleTemplate As ModuleTemplate
    Dim _ModuleItem As ModuleItem

    Dim _Language As Language

    Public ReadOnly Property ModuleTemplate() As ModuleTemplate
        Get
            Return _ModuleTemplate
        End Get
    End Property

    Public ReadOnly Property ModuleItem() As ModuleItem
        Get
            Return _ModuleItem
        End Get
    End Property

    Public ReadOnly Property Language() As Language
        Get
            Return _Language
        End Get
    End Property

    ''' <summary>
    ''' Get content to display in each column based on the html
    ''' design chopped up by module item. each moduleitem can have many rows of
    ''' contents to display and this content display on the web is highly intertwined with
    ''' html design per each child (moduleitem)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Contents() As String
        Get
            Return _Row.Content
        End Get
        Set(ByVal Value As String)
            ' There is no equality guard here, so every assignment marks the content row as
            ' modified, even if the text is unchanged.
            _Row.Content = Value
        End Set
    End Property

    ''' <summary>
    ''' All three wrappers are built eagerly from parent relations. The template comes through the
    ''' item's parent module row rather than directly from the content row. A content row without a
    ''' parent item throws NullReferenceException. Every instance gets its own ModuleItem and
    ''' ModuleTemplate objects.
    ''' </summary>
    Public Sub New(ByVal aRow As ContentDataSet.tblModuleContentRow)
        _Row = aRow
        _Language = New Language(_Row.tblLanguageRow)
        _ModuleItem = New ModuleItem(_Row.tblModuleItemRowParent)
        _ModuleTemplate = New ModuleTemplate(_Row.tblModuleItemRowParent.tblModuleRow)
    End Sub


End Class
