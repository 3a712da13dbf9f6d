' Wraps one language-specific location content row for display and editing. Getters read the row's
' columns and setters write straight back into the same row, so edits live in the row's DataSet
' rather than in this object. The language object is resolved once, in the constructor, from the
' row's language code. Instances order themselves by location name through IComparable, and
' members marked not browsable stay out of property grids and out of columns that data binding
' generates on its own.
Imports WebContentDBLib

Public Class LocationContent
    Implements IComparable
    ''' <summary>
    ''' Shared with the DataSet that owns it; GetDataRow hands this same row to other library code.
    ''' </summary>
    Private _Row As LocationDataSet.tblLocationContentRow
    Private _City As City
    Private _lang As Language
    Private _DomainCode As Integer

    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property

    ''' <summary>
    ''' Reads through the row's parent location row, so that relation must resolve to a parent.
    ''' </summary>
    Public ReadOnly Property SEOName() As String
        Get
            Return _Row.tblLocationRow.SEOName
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> Public ReadOnly Property City() As City
        Get
            Return _City
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> Public ReadOnly Property Language() As Language
        Get
            Return _lang
        End Get
    End Property
    <System.ComponentModel.Browsable(False)> Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property
    Public Property LocationName() As String
        Get
            Return _Row.LocationName
        End Get
        Set(ByVal Value As String)
            ' Writes only when the new text differs, so assigning the current value leaves the row
            ' untouched; every setter below uses the same guard.
            If _Row.LocationName <> Value Then
                _Row.LocationName = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> Public Property Header() As String
        Get
            Return _Row.Header
        End Get
        Set(ByVal Value As String)
            If _Row.Header <> Value Then
                _Row.Header = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Property AltTag() As String
        Get
            Return _Row.AltTag
        End Get
        Set(ByVal Value As String)
            If _Row.AltTag <> Value Then
                _Row.AltTag = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Property HeaderDescription() As String
        Get
            Return _Row.HeaderDescription
        End Get
        Set(ByVal Value As String)
            If _Row.HeaderDescription <> Value Then
                _Row.HeaderDescription = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> Public Property PageTitle() As String
        Get
            Return _Row.PageTitle
        End Get
        Set(ByVal Value As String)
            If _Row.PageTitle <> Value Then
                _Row.PageTitle = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> Public Property MetaKeywords() As String
        Get
            Return _Row.MetaKeywords
        End Get
        Set(ByVal Value As String)
            If _Row.MetaKeywords <> Value Then
                _Row.MetaKeywords = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> Public Property MetaContent() As String
        Get
            Return _Row.MetaContents
        End Get
        Set(ByVal Value As String)
            If _Row.MetaContents <> Value Then
                _Row.MetaContents = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> Public Property AboutLocation() As String
        Get
            Return _Row.AboutLocation
        End Get
        Set(ByVal Value As String)
            If _Row.AboutLocation <> Value Then
                _Row.AboutLocation = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> Public Property LocationAddressLine1() As String
        Get
            Return _Row.Addr1
        End Get
        Set(ByVal Value As String)
            If _Row.Addr1 <> Value Then
                _Row.Addr1 = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> Public Property LocationAddressLine2() As String
        Get
            Return _Row.Addr2
        End Get
        Set(ByVal Value As String)
            If _Row.Addr2 <> Value Then
                _Row.Addr2 = Value
            End If
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> Public Property LocationAddressLine3() As String
        Get
            Return _Row.Addr3
        End Get
        Set(ByVal Value As String)
            If _Row.Addr3 <> Value Then
                _Row.Addr3 = Value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Library-side constructor for a row already known to be of the right type.
    ''' </summary>
    Friend Sub New(ByVal aRow As LocationDataSet.tblLocationContentRow)
        _Row = aRow
        _lang = GetLanguage(_Row.LanguageCode)
    End Sub
    ''' <summary>
    ''' Accepts whatever a bound control reports as its item: either a DataRowView over a location
    ''' content row or such a row itself.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            ' A DataRowView over any other table falls through to the exception below.
            If TypeOf CType(DataBoundItem, DataRowView).Row Is LocationDataSet.tblLocationContentRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _lang = GetLanguage(_Row.LanguageCode)
                Exit Sub
            End If
        ElseIf TypeOf DataBoundItem Is LocationDataSet.tblLocationContentRow Then
            _Row = CType(DataBoundItem, LocationDataSet.tblLocationContentRow)
            _lang = GetLanguage(_Row.LanguageCode)
            Exit Sub
        End If
        ' Reached for Nothing and for any other type, so a bad bound item fails here rather than
        ' later on a property read.
        Throw New InvalidCastException
    End Sub

    ''' <summary>
    ''' Ordering uses String.Compare on LocationName, so it follows culture rules and is
    ''' case-sensitive; for example Berlin against Paris yields a negative result.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        ' When obj is not a LocationContent the function falls through and returns the default 0,
        ' so it counts as equal.
        If TypeOf obj Is LocationContent Then
            Dim oth As LocationContent
            oth = obj
            Return String.Compare(Me.LocationName, oth.LocationName)
        End If
    End Function

    Friend Function GetDataRow() As LocationDataSet.tblLocationContentRow
        Return _Row
    End Function

    Private ReadOnly Property MyLocationDataSet() As LocationDataSet
        Get
            Return CType(_Row.Table.DataSet, LocationDataSet)
        End Get
    End Property
End Class
