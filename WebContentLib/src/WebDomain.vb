Imports WebContentDBLib
''' <summary>
''' Read-only wrapper over one tblWebDomainRow.
''' </summary>
Public Class WebDomain
    ''' <summary>
    ''' The wrapped typed-dataset row. Every property reads it on each call, so a wrapper shows the
    ''' row's current values, not values saved when the wrapper was made.
    ''' </summary>
    Private _Row As ContentDataSet.tblWebDomainRow

    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    Public ReadOnly Property RentanixURL() As String
        Get
            Return _Row.RentanixURL
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            ' Description is nullable in the table. A null comes back as an empty string, so
            ' callers such as the forms' domain labels can assign it directly.
            If _Row.IsDescriptionNull Then Return String.Empty
            Return _Row.Description
        End Get
    End Property

    Public ReadOnly Property WebSiteType() As WebSiteType
        Get
            ' The stored number is converted straight to the WebSiteType enum.
            Return CType(_Row.WebSiteType, WebSiteType)
        End Get
    End Property

    ''' <summary>
    ''' The module templates linked to this domain through tblModuleOnDomain, built on each read.
    ''' </summary>
    Public ReadOnly Property ModuleTemplateList() As ArrayList
        Get
            Dim lst As New ArrayList
            ' Follows the child rows in tblModuleOnDomain, then each link row's parent
            ' tblModuleRow. The result has one ModuleTemplate per link row, and a domain with no
            ' links gives an empty list.
            For Each aRow As ContentDataSet.tblModuleOnDomainRow In _Row.GettblModuleOnDomainRows
                lst.Add(New ModuleTemplate(aRow.tblModuleRow))
            Next
            Return lst
        End Get
    End Property

    ''' <summary>
    ''' Friend, so only code inside this library can wrap a row.
    ''' </summary>
    Friend Sub New(ByVal aRow As ContentDataSet.tblWebDomainRow)
        _Row = aRow
    End Sub
End Class
