' Wraps one row of the corporate-governance file table and exposes its fields as properties,
' writing back to the row only when a value actually differs. Sorting goes through CompareTo on
' the four-digit padded index, and Delete marks the wrapped row deleted in its table.
Option Strict On
Option Explicit On

Imports WebContentDBLib

Public Class CorporateGovFile
    Implements IComparable

    ''' <summary>
    ''' The wrapped row is the only state, so every property reads and writes the dataset directly.
    ''' </summary>
    Private _Row As CorporateGovDataSet.tblCorporateGovFileRow

    <System.ComponentModel.Browsable(True)> _
    Public Property CorpGovContentType() As CorpGovContentType
        Get
            Return CType(_Row.ContentType, Global.WebContentLib.CorpGovContentType)
        End Get
        Set(ByVal Value As CorpGovContentType)
            ' Compares as Int32 but stores as Int16, the column's width.
            If (CType(Value, Int32) <> _Row.ContentType) Then _Row.ContentType = CType(Value, Int16)
        End Set
    End Property

    <System.ComponentModel.Browsable(True)> _
    Public ReadOnly Property MyIndex() As String
        Get
            ' Padding to four digits lets string comparison match numeric order, e.g. 7 gives
            ' "0007" and 12 gives "0012".
            Return Format(_Row.idx, "0000")
        End Get
    End Property

    <System.ComponentModel.Browsable(True)> _
    Public Property Description() As String
        Get
            Return _Row.Description
        End Get
        Set(ByVal Value As String)
            If (_Row.Description <> Value) Then _Row.Description = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(True)> _
    Public Property IsHTML() As Boolean
        Get
            Return _Row.IsHTML
        End Get
        Set(ByVal Value As Boolean)
            If (_Row.IsHTML <> Value) Then _Row.IsHTML = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(True)> _
    Public Property Filename() As String
        Get
            Return _Row.Filename
        End Get
        Set(ByVal Value As String)
            If (_Row.Filename <> Value) Then _Row.Filename = Value
        End Set
    End Property

    Public ReadOnly Property DownloadFilePath() As String
        Get
            ' The language folder is always ENG in upper case, e.g. file "a.pdf" gives the
            ' download path followed by "ENG/CorpGovFile/a.pdf".
            Return Globals.DownloadURLPath & LanguageCode.ENG.ToString.ToUpper & "/CorpGovFile/" & _Row.Filename
        End Get
    End Property

    Public Sub New(ByVal aRow As CorporateGovDataSet.tblCorporateGovFileRow)
        _Row = aRow
    End Sub

    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is CorporateGovFile Then
            Dim CorpGov As CorporateGovFile = CType(obj, CorporateGovFile)
            ' Compares the other item's index against this one, so a sort puts higher indexes
            ' first.
            Return String.Compare(CorpGov.MyIndex, Me.MyIndex)
        End If
        Return 0
    End Function

    Public Sub Delete()
        ' Ensures Delete is called only once on the row.
        If _Row.RowState <> DataRowState.Deleted Then
            _Row.Delete()
        End If
    End Sub
End Class
