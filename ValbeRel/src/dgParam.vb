' A name and value pair of strings, shaped for XmlSerializer with public read-write properties and
' a parameterless constructor.
Imports System.Xml.Serialization

<System.Xml.Serialization.XmlInclude(GetType(dgParam))> Public Class dgParam
    Private _Param As String
    Private _Value As String

    Public Property Param() As String
        Get
            Return Me._Param
        End Get
        Set(ByVal Value As String)
            Me._Param = Value
        End Set
    End Property

    Public Property ParamValue() As String
        Get
            Return Me._Value
        End Get
        Set(ByVal Value As String)
            Me._Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Starts both at empty strings, so unset values serialize as empty elements instead of being
    ''' left out.
    ''' </summary>
    Public Sub New()
        Me._Param = ""
        Me._Value = ""

    End Sub

    Public Sub New(ByVal Param As String, ByVal value As String)
        Me.New()
        Me._Param = Param
        Me._Value = value
    End Sub

End Class
