''' <summary>
''' Wraps one row of the domain-code table, exposing its code and name and resolving its language
''' from the language table on each Language read. Instances are created only through the shared
''' GetDomain, since the constructor is private. GetDomain and GetLanguage both filter the tables
''' reached through MyLanguage with a Select expression built from the integer code.
''' </summary>
Public Class DomainCodeStrc

#Region " Private Members "
    Private _Row As WebContentDBLib.ContentDataSet.tblDomainCodeRow
#End Region

#Region " Properties "
    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    Public ReadOnly Property Name() As String
        Get
            Return _Row.Name
        End Get
    End Property

    Public ReadOnly Property Language() As Language
        Get
            Return GetLanguage()
        End Get
    End Property
#End Region

#Region " Constructors "
    Private Sub New(ByVal aRow As WebContentDBLib.ContentDataSet.tblDomainCodeRow)
        _Row = aRow
    End Sub
#End Region

#Region " Public Functions "
    Public Shared Function GetDomain(ByVal DomainCode As Integer) As DomainCodeStrc
        ' A result is returned only when exactly one row has this code; no match and duplicate
        ' codes both give Nothing.
        Dim anArr() As System.Data.DataRow = MyLanguage.tblDomainCode _
                                                            .Select("DomainCode=" & CStr(DomainCode))
        If anArr.Length = 1 Then Return New DomainCodeStrc(CType(anArr(0), WebContentDBLib.ContentDataSet.tblDomainCodeRow))
        Return Nothing
    End Function

    Public Overrides Function ToString() As String
        ' Returns the enum name of the row's language code, not the domain name; a code with no
        ' matching LanguageCode member prints as its number.
        Return CType(_Row.LanguageCode, LanguageCode).ToString
    End Function
#End Region

#Region " Private Functions "
    ''' <summary>
    ''' A new Language is built on every call, and zero or several rows with the code give Nothing.
    ''' </summary>
    Private Function GetLanguage() As Language
        Dim aRow As WebContentDBLib.ContentDataSet.tblLanguageRow
        Dim anArr() As System.Data.DataRow = MyLanguage.tblLanguage _
                                                          .Select("LanguageCode=" & CStr(_Row.LanguageCode))
        If anArr.Length = 1 Then
            aRow = anArr(0)
            Return New Language(aRow)
        End If
        Return Nothing
    End Function
#End Region

End Class
