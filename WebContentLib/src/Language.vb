' Exposes one row of the shared language list as read-only properties, with the numeric code cast
' to the LanguageCode enum. Instances are made only inside the library; the GetLanguage lookups
' build a fresh wrapper around the matching row on each call.
Imports WebContentDBLib.ContentDataSet
Public Class Language
    Private _Row As WebContentDBLib.ContentDataSet.tblLanguageRow
#Region " Language "
    Public ReadOnly Property LanguageCode() As LanguageCode
        Get
            Return CType(_Row.LanguageCode, LanguageCode)
        End Get
    End Property

    Public ReadOnly Property LanguageISOCode() As String
        Get
            Return _Row.LanguageISOCode
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

    Public ReadOnly Property DisplayCaption() As String
        Get
            Return _Row.DisplayCaption
        End Get
    End Property

    Public ReadOnly Property ContentCode() As String
        Get
            Return _Row.ContentCode
        End Get
    End Property

    Public ReadOnly Property DisplayUrl() As String
        Get
            Return _Row.DisplayURL
        End Get
    End Property
#End Region

    Friend Sub New(ByVal aRow As WebContentDBLib.ContentDataSet.tblLanguageRow)
        _Row = aRow
    End Sub

End Class
