''' <summary>
''' Adds HtmlMeta elements to a page's head. WriteMetaTags adds a "keywords" tag and then a
''' "description" tag, and WriteFixMetaTags adds one tag with any name. The control passed in must
''' be the Page itself, because it is cast directly and any other control raises
''' InvalidCastException. The page also needs a server-side head so that Header is set.
''' </summary>
Public Class Utility
    Public Shared Sub WriteMetaTags(ByVal ctrl As System.Web.UI.Control, ByVal keywords As String, ByVal Description As String)
        Dim objPage As System.Web.UI.Page = CType(ctrl, Web.UI.Page)
        Dim objMeta As System.Web.UI.HtmlControls.HtmlMeta
        Dim objMetaDesc As System.Web.UI.HtmlControls.HtmlMeta
        objMeta = New System.Web.UI.HtmlControls.HtmlMeta
        objMeta.Name = "keywords"
        objMeta.Content = keywords
        objPage.Header.Controls.Add(objMeta)
        objMetaDesc = New System.Web.UI.HtmlControls.HtmlMeta
        objMetaDesc.Name = "description"
        objMetaDesc.Content = Description
        objPage.Header.Controls.Add(objMetaDesc)
    End Sub

    Public Shared Sub WriteFixMetaTags(ByVal Name As String, ByVal Contents As String, ByVal ctrl As System.Web.UI.Control)
        Dim objPage As System.Web.UI.Page = CType(ctrl, Web.UI.Page)
        Dim objMetaDesc As System.Web.UI.HtmlControls.HtmlMeta
        objMetaDesc = New System.Web.UI.HtmlControls.HtmlMeta
        objMetaDesc.Name = Name
        objMetaDesc.Content = Contents
        objPage.Header.Controls.Add(objMetaDesc)
    End Sub
End Class
