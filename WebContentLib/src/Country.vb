' Wraps one country row of the location dataset and reads its per-language content, contact
' numbers, ordering and child cities through the row's related child rows. The current language
' and domain code decide which content and order rows apply and are passed to every City built
' here. City, location and default-city lists are built lazily and cached until the language or
' domain changes, which clears them. The GetAll… functions return read-only DataViews filtered by
' country, city or location codes. Setters on content and contact fields update the existing child
' row or add a new one to the same dataset.
Option Strict On
Option Explicit On

Imports WebContentDBLib

Public Class Country
    Implements IComparable
    ''' <summary>
    ''' The country row; all child rows and the owning dataset are reached through it.
    ''' </summary>
    Private _Row As LocationDataSet.tblCountryRow
    ''' <summary>
    ''' Current language; selects content rows and per-language order rows, and is handed to each
    ''' City.
    ''' </summary>
    Private _Lang As LanguageCode
    Private _DomainCode As Int32

    ''' <summary>
    ''' Cache of City objects built for the current language and domain; cleared by ResetLanguage.
    ''' </summary>
    Private _MyCityList As ArrayList
    ''' <summary>
    ''' Cached default city; stays Nothing when none is found, so the search runs again on each
    ''' read.
    ''' </summary>
    Private _DefaultCity As City

    Public ReadOnly Property CountryCode() As String
        Get
            Return _Row.CountryCode
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property CurrencyCode() As String
        Get
            Return _Row.CurrencyCode
        End Get
        Set(ByVal Value As String)
            If (_Row.CurrencyCode <> Value) Then _Row.CurrencyCode = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property CurrencySymbol() As String
        Get
            Dim aRow As LocationDataSet.view_CurrencyRow
            ' Scans the currency view of this row's own dataset, and the first row with this
            ' country code decides; a null symbol or no match both give an empty string.
            For Each aRow In Me.MyLocationData.view_Currency.Rows
                If aRow.CountryCode = Me.CountryCode Then
                    If aRow.IsSymbolNull Then
                        Return String.Empty
                    Else
                        Return aRow.Symbol
                    End If
                End If
            Next
            Return String.Empty
        End Get
    End Property


    <System.ComponentModel.Browsable(False)> _
    Public Property SEOName() As String
        Get
            Return _Row.SEOName
        End Get
        Set(ByVal Value As String)
            If _Row.SEOName <> Value Then _Row.SEOName = Value
        End Set
    End Property


    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property RentanixURL() As String
        Get
            ' Falls back to a fixed address when no web domain row carries this country code.
            If MyDomain Is Nothing Then Return "http://www.deskspace.example"
            Return MyDomain.RentanixURL
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Private ReadOnly Property MyDomain() As WebDomain
        Get
            Dim aRow As ContentDataSet.tblWebDomainRow
            ' Searches the global language data, not this row's dataset, and builds a new
            ' WebDomain from the first row with this country code on every call.
            For Each aRow In Globals.MyLanguage.tblWebDomain.Rows
                If aRow.CountryCode = Me.CountryCode Then
                    Return New WebDomain(aRow)
                End If
            Next
            Return Nothing
        End Get
    End Property


    Public Property OfficeContactNumber() As String
        Get
            ' Only the first contact row counts; "==Not Found==" is returned when the country has
            ' none.
            If _Row.GettblCountryContactRows.Length > 0 Then
                Return _Row.GettblCountryContactRows(0).OfficeContact
            Else
                Return "==Not Found=="
            End If

        End Get
        Set(ByVal Value As String)
            If _Row.GettblCountryContactRows.Length > 0 Then
                If _Row.GettblCountryContactRows(0).OfficeContact <> Value Then _Row.GettblCountryContactRows(0).OfficeContact = Value
                Return
            End If

            ' With no contact row yet, one is added with both numbers empty, so afterwards
            ' VirtualContactNumber reads empty instead of "==Not Found==".
            Dim aRow As LocationDataSet.tblCountryContactRow = AddNewContactRow()
            aRow.OfficeContact = Value
        End Set
    End Property

    Public Property VirtualContactNumber() As String
        Get
            If _Row.GettblCountryContactRows.Length > 0 Then
                Return _Row.GettblCountryContactRows(0).VirtualContact
            Else
                Return "==Not Found=="
            End If

        End Get
        Set(ByVal Value As String)
            If _Row.GettblCountryContactRows.Length > 0 Then
                If _Row.GettblCountryContactRows(0).VirtualContact <> Value Then _Row.GettblCountryContactRows(0).VirtualContact = Value
                Return
            End If

            ' Same rule as OfficeContactNumber: the new contact row leaves OfficeContact empty.
            Dim aRow As LocationDataSet.tblCountryContactRow = AddNewContactRow()
            aRow.VirtualContact = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property LanguageCode() As LanguageCode
        Get
            Return _Lang
        End Get
        Set(ByVal Value As LanguageCode)
            ' Caches are cleared only on a real change, because cached City objects were built
            ' with the previous language.
            If (_Lang <> Value) Then
                _Lang = Value
                Me.ResetLanguage()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Clears every derived cache, so the next read of Cities, Locations, MyOfficeLocations or
    ''' DefaultCity rebuilds it with the current language and domain.
    ''' </summary>
    Private Sub ResetLanguage()
        _DefaultCity = Nothing
        _LocationList = Nothing
        _MyOfficeLoc = Nothing
        _MyCityList = Nothing
    End Sub

    Public Property DomainCode() As Int32
        Get
            Return _DomainCode
        End Get
        Set(ByVal Value As Int32)
            ' Unlike LanguageCode, clears the caches even when the value is unchanged.
            _DomainCode = Value
            Me.ResetLanguage()
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property AltTag() As String
        Get
            Dim aRow As LocationDataSet.tblCountryContentRow
            For Each aRow In _Row.GettblCountryContentRows
                If Me.LanguageCode = CType(aRow.LanguageCode, LanguageCode) Then
                    ' A null alt tag gives an empty string, while a missing content row for the
                    ' language gives "==Not Found==".
                    If aRow.IsAltTagNull Then Return String.Empty
                    Return aRow.AltTag
                End If
            Next
            Return "==Not Found=="
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property LinkDescription() As String
        Get
            Dim aRow As LocationDataSet.tblCountryContentRow
            For Each aRow In _Row.GettblCountryContentRows
                If Me.LanguageCode = CType(aRow.LanguageCode, LanguageCode) Then
                    Return aRow.LinkDescription
                End If
            Next
            Return "==Not Found=="
        End Get
    End Property


    ''' <summary>
    ''' First content row in the current language, or Nothing; the content setters use it to choose
    ''' between updating a row and adding one.
    ''' </summary>
    Private ReadOnly Property MyContentRow() As LocationDataSet.tblCountryContentRow
        Get
            Dim aRow As LocationDataSet.tblCountryContentRow
            For Each aRow In _Row.GettblCountryContentRows
                If Me.LanguageCode = CType(aRow.LanguageCode, LanguageCode) Then
                    Return aRow
                End If
            Next
            Return Nothing
        End Get
    End Property

    Public Property CountryName() As String
        Get
            Dim aRow As LocationDataSet.tblCountryContentRow
            For Each aRow In _Row.GettblCountryContentRows
                If Me.LanguageCode = CType(aRow.LanguageCode, LanguageCode) Then
                    Return aRow.CountryName
                End If
            Next
            Return "==Not Found=="
        End Get
        Set(ByVal Value As String)
            Dim aNewContent As LocationDataSet.tblCountryContentRow

            If MyContentRow Is Nothing Then
                ' AddNewContentRow creates the row for the current language with empty text
                ' fields, so only this field ends up set.
                aNewContent = AddNewContentRow()
                aNewContent.CountryName = Value
            ElseIf MyContentRow.CountryName <> Value Then
                MyContentRow.CountryName = Value
            End If
        End Set
    End Property


    <System.ComponentModel.Browsable(False)> _
    Public Property PageTitle() As String
        Get
            Dim aRow As LocationDataSet.tblCountryContentRow
            For Each aRow In _Row.GettblCountryContentRows
                If aRow.LanguageCode = Me.LanguageCode Then
                    Return aRow.PageTitle
                End If
            Next
            Return "==Not Found=="
        End Get
        Set(ByVal Value As String)
            Dim aNewContent As LocationDataSet.tblCountryContentRow

            If MyContentRow Is Nothing Then
                aNewContent = AddNewContentRow()
                aNewContent.PageTitle = Value
            ElseIf MyContentRow.PageTitle <> Value Then
                MyContentRow.PageTitle = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property TitleTag() As String
        Get
            Dim aRow As LocationDataSet.tblCountryContentRow
            For Each aRow In _Row.GettblCountryContentRows
                If aRow.LanguageCode = Me.LanguageCode Then
                    Return aRow.TitleTag
                End If
            Next
            Return "==Not Found=="
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property Content() As String
        Get
            ' Uses MyContentRow, unlike the other getters that loop over the content rows
            ' themselves.
            If MyContentRow Is Nothing Then
                Return "==Not Found=="
            Else
                Return MyContentRow.Content
            End If

        End Get
        Set(ByVal Value As String)
            Dim aNewContent As LocationDataSet.tblCountryContentRow

            If MyContentRow Is Nothing Then
                aNewContent = AddNewContentRow()
                aNewContent.Content = Value
            ElseIf MyContentRow.Content <> Value Then
                MyContentRow.Content = Value
            End If
        End Set
    End Property


    <System.ComponentModel.Browsable(False)> _
    Public Property MetaKeywords() As String
        Get
            Dim aRow As LocationDataSet.tblCountryContentRow
            For Each aRow In _Row.GettblCountryContentRows
                If aRow.LanguageCode = Me.LanguageCode Then
                    Return aRow.MetaKeywords
                End If
            Next
            Return "==Not Found=="
        End Get
        Set(ByVal Value As String)
            Dim aNewContent As LocationDataSet.tblCountryContentRow

            If MyContentRow Is Nothing Then
                aNewContent = AddNewContentRow()
                aNewContent.MetaKeywords = Value
            ElseIf MyContentRow.MetaKeywords <> Value Then
                MyContentRow.MetaKeywords = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property MetaContent() As String
        Get
            Dim aRow As LocationDataSet.tblCountryContentRow
            For Each aRow In _Row.GettblCountryContentRows
                If aRow.LanguageCode = Me.LanguageCode Then
                    Return aRow.MetaContent
                End If
            Next
            Return "==Not Found=="
        End Get
        Set(ByVal Value As String)
            Dim aNewContent As LocationDataSet.tblCountryContentRow

            If MyContentRow Is Nothing Then
                aNewContent = AddNewContentRow()
                aNewContent.MetaContent = Value
            ElseIf MyContentRow.MetaContent <> Value Then
                MyContentRow.MetaContent = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Property GoogleURL() As String
        Get
            ' A null column reads as an empty string.
            If _Row.IsGoogleURLNull Then
                Return String.Empty
            Else
                Return _Row.GoogleURL
            End If

        End Get
        Set(ByVal Value As String)
            ' Skips the write only when a non-null value already equals the new one; a null column
            ' is always written.
            If Not _Row.IsGoogleURLNull AndAlso _Row.GoogleURL = Value Then Return
            _Row.GoogleURL = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property CountryImageFile() As String
        Get
            ' Built from the country code only, e.g. code "GB" gives "/CONTENTS/COUNTRY/GB.jpg".
            Return "/CONTENTS/COUNTRY/" & _Row.CountryCode & ".jpg"
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Cities() As ArrayList
        Get
            If (_MyCityList Is Nothing) Then Me.LoadCityList()
            Return _MyCityList
        End Get
    End Property

    Public Function GetAllCities(ByVal SelectedCity As City) As ArrayList
        If _MyCityList Is Nothing Then Call LoadCityList()
        ' Marks each cached city selected exactly when its code equals the chosen one; passing
        ' Nothing leaves the earlier flags, and the flags stay on the shared cached list.
        If Not SelectedCity Is Nothing Then
            Dim aCity As City
            For Each aCity In _MyCityList
                aCity.Selected = aCity.CityCode = SelectedCity.CityCode
            Next
        End If
        Return _MyCityList
    End Function

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property DefaultCity() As City
        Get
            If Not _DefaultCity Is Nothing Then Return _DefaultCity
            ' A single city is the default whatever its IsDefault flag; otherwise each row flagged
            ' default overwrites the previous one, so the last flagged row wins. The City built
            ' here is separate from the instances in Cities.
            If _Row.GettblCityRows.Length = 1 Then
                _DefaultCity = New City(_Row.GettblCityRows(0), Me.LanguageCode, Me.DomainCode)
            Else
                Dim aRow As LocationDataSet.tblCityRow
                For Each aRow In _Row.GettblCityRows
                    If aRow.IsDefault Then _DefaultCity = New City(aRow, Me.LanguageCode, Me.DomainCode)
                Next
            End If
            Return _DefaultCity
        End Get
    End Property

    ''' <summary>
    ''' Each City gets the current language and domain; the list is sorted by the cities' own
    ''' comparison, so Cities and the lists built from it follow that order.
    ''' </summary>
    Private Sub LoadCityList()
        _MyCityList = New ArrayList
        Dim aRow As LocationDataSet.tblCityRow
        For Each aRow In _Row.GettblCityRows
            _MyCityList.Add(New City(aRow, Me.LanguageCode, Me.DomainCode))
        Next
        _MyCityList.Sort()
    End Sub

    Public Function GetCityLinkList() As ArrayList
        Dim Result As New ArrayList
        Dim aCity As City
        ' Concatenates each city's domain link list in city order; the result is rebuilt on every
        ' call.
        For Each aCity In Me.Cities
            Result.AddRange(aCity.GetCityOnDomainList())
        Next
        Return Result
    End Function

    ''' <summary>
    ''' Cached flat list of every location of every city, in city order; cleared by ResetLanguage.
    ''' </summary>
    Private _LocationList As ArrayList
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Locations() As ArrayList
        Get
            If _LocationList Is Nothing Then
                _LocationList = New ArrayList

                Dim aCity As City
                For Each aCity In Me.Cities
                    Dim aLocation As Location
                    For Each aLocation In aCity.Locations
                        _LocationList.Add(aLocation)
                    Next
                Next
            End If

            Return _LocationList
        End Get
    End Property

    Private ReadOnly Property MyLocationData() As LocationDataSet
        Get
            ' The typed dataset that owns this country row; new contact, content and order rows
            ' are added there.
            Return CType(_Row.Table.DataSet, LocationDataSet)
        End Get
    End Property

    Public Property MyIndex() As String
        Get
            Dim aRow As LocationDataSet.tblCountryOrderByDomainRow
            ' A per-domain order row for the current domain takes precedence; next comes the
            ' per-language order row, and otherwise an empty string.
            For Each aRow In _Row.GettblCountryOrderByDomainRows
                If aRow.CountryCode = Me.CountryCode And Me.DomainCode = aRow.DomainCode Then
                    ' Two-digit padding keeps string order numeric, e.g. 3 gives "03" and 10 gives
                    ' "10".
                    Return Format(aRow.Idx, "00")
                End If
            Next

            If Not MyIndexRow Is Nothing Then
                Return Format(MyIndexRow.idx, "00")
            End If
            Return String.Empty
        End Get
        Set(ByVal Value As String)
            ' Value must convert to a 16-bit integer, e.g. "03" stores 3.
            Dim aFind As Boolean = False
            Dim aDomainRow As LocationDataSet.tblCountryOrderByDomainRow
            ' Checks whether this country already has an order row for the current domain; only
            ' then is the per-domain order written.
            For Each aDomainRow In _Row.GettblCountryOrderByDomainRows
                If Me.DomainCode = aDomainRow.DomainCode Then
                    aFind = True
                    Exit For
                End If
            Next

            If aFind Then
                For Each aDomainRow In _Row.GettblCountryOrderByDomainRows
                    If (aDomainRow.CountryCode = Me.CountryCode And Me.DomainCode = aDomainRow.DomainCode) Then
                        aDomainRow.Idx = CType(Value, Int16)
                        Return
                    End If
                Next
                Me.MyLocationData.tblCountryOrderByDomain.AddtblCountryOrderByDomainRow(_Row, CType(Me.DomainCode, System.Int16), CType(Value, System.Int16))
            Else
                ' With no row for the current domain, the per-language order is updated, or a
                ' per-language order row is added for the current language.
                If Not Me.MyIndexRow Is Nothing Then
                    Me.MyIndexRow.idx = CType(Value, Int16)
                    Return
                End If
                Me.MyLocationData.tblCountryOrder.AddtblCountryOrderRow(_Row, CType(Me.LanguageCode, Int16), CType(Value, System.Int16))
            End If
        End Set
    End Property

    ''' <summary>
    ''' First per-language order row for the current language, or Nothing.
    ''' </summary>
    Private ReadOnly Property MyIndexRow() As LocationDataSet.tblCountryOrderRow
        Get
            Dim aRow As LocationDataSet.tblCountryOrderRow
            For Each aRow In _Row.GettblCountryOrderRows
                If aRow.CountryCode = Me.CountryCode And Me.LanguageCode = CType(aRow.LanguageCode, LanguageCode) Then
                    Return aRow
                End If
            Next
            Return Nothing

        End Get
    End Property

    ''' <summary>
    ''' Only code in this library can create a Country; the language and domain given here apply to
    ''' everything built from it.
    ''' </summary>
    Friend Sub New(ByVal aRow As LocationDataSet.tblCountryRow, ByVal Lang As LanguageCode, ByVal DomainCode As Integer)
        _Row = aRow
        _Lang = Lang
        _DomainCode = DomainCode
    End Sub

    Public Function GetAllCountryContents(ByVal Language As Language) As DataView
        ' The view is read-only and filtered to this country and to the given language, not to the
        ' country's own current language.
        Dim Result As New DataView(Me.MyLocationData.tblCountryContent)
        Result.AllowDelete = False : Result.AllowEdit = False : Result.AllowNew = False
        Result.RowFilter = "CountryCode='" & Me.CountryCode & "' AND LanguageCode=" & CStr(Language.LanguageCode)
        Return Result
    End Function


    Public Function GetAllCityContents(ByVal Language As Language) As DataView
        Dim CityFilter As String = String.Empty
        ' Codes come from the cached Cities list, so a city added to the table after loading is
        ' left out until the caches reset.
        If Cities.Count > 0 Then
            CityFilter = "CityCode in ("
            Dim aCity As City
            For Each aCity In Cities
                CityFilter &= "'" & aCity.CityCode & "', "
            Next
            ' Drops the trailing ", " and closes the list, e.g. cities A and B give "CityCode in
            ' ('A', 'B') AND LanguageCode=1". With no cities the filter is never true, so no rows
            ' match.
            CityFilter = Microsoft.VisualBasic.Left(CityFilter, CityFilter.Length - 2) & ") AND "
        Else
            CityFilter = "1=0 AND "
        End If
        Dim Result As New DataView(Me.MyLocationData.tblCityContent)
        Result.AllowDelete = False : Result.AllowEdit = False : Result.AllowNew = False
        Result.RowFilter = CityFilter & "LanguageCode=" & CStr(Language.LanguageCode)
        Return Result
    End Function

    ''' <summary>
    ''' Filled the same way as Locations, but kept as its own list and cache.
    ''' </summary>
    Private _MyOfficeLoc As ArrayList
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property MyOfficeLocations() As ArrayList
        Get
            If _MyOfficeLoc Is Nothing Then
                _MyOfficeLoc = New ArrayList()

                Dim aCity As City
                For Each aCity In Me.Cities
                    Dim aLocation As Location
                    For Each aLocation In aCity.Locations
                        _MyOfficeLoc.Add(aLocation)
                    Next
                Next
            End If

            Return _MyOfficeLoc
        End Get
    End Property


    Public Function GetAllLocationContents(ByVal Language As Language, ByVal DomainCode As Int32) As DataView
        Dim LocationFilter As String = String.Empty
        ' The count check uses Locations, while the codes are gathered by walking Cities again, in
        ' the same order.
        If Me.Locations.Count > 0 Then
            LocationFilter = "LocationCode in ("
            Dim aCity As City
            For Each aCity In Cities
                Dim aLocation As Location
                For Each aLocation In aCity.Locations
                    LocationFilter &= "'" & aLocation.LocationCode & "', "
                Next
            Next
            ' Drops the trailing ", " as in GetAllCityContents; the domain filter uses the
            ' DomainCode argument, not the country's own domain.
            LocationFilter = Microsoft.VisualBasic.Left(LocationFilter, LocationFilter.Length - 2) & ") AND "
        Else
            LocationFilter = "1=0 AND "
        End If
        Dim Result As New DataView(Me.MyLocationData.tblLocationContent)
        Result.AllowDelete = False : Result.AllowEdit = False : Result.AllowNew = False
        Result.RowFilter = LocationFilter & "LanguageCode=" & CStr(Language.LanguageCode) & " AND DomainCode=" & DomainCode
        Return Result
    End Function

    Private Function AddNewContactRow() As LocationDataSet.tblCountryContactRow
        Dim anewRow As LocationDataSet.tblCountryContactRow
        ' Both numbers are set to empty before the row is added to the table; once added it
        ' appears among this country's contact rows.
        anewRow = MyLocationData.tblCountryContact.NewtblCountryContactRow
        anewRow.CountryCode = Me.CountryCode
        anewRow.OfficeContact = String.Empty
        anewRow.VirtualContact = String.Empty
        MyLocationData.tblCountryContact.Rows.Add(anewRow)
        Return anewRow
    End Function

    Private Function AddNewContentRow() As LocationDataSet.tblCountryContentRow
        Dim anewRow As LocationDataSet.tblCountryContentRow
        ' Creates the row for the current language with empty text fields; fields not set here
        ' keep the column defaults.
        anewRow = MyLocationData.tblCountryContent.NewtblCountryContentRow
        anewRow.Content = String.Empty
        anewRow.CountryCode = Me.CountryCode
        anewRow.CountryName = String.Empty
        anewRow.LanguageCode = CType(Me.LanguageCode, Int16)
        anewRow.MetaKeywords = String.Empty
        anewRow.MetaContent = String.Empty
        anewRow.PageTitle = String.Empty
        MyLocationData.tblCountryContent.Rows.Add(anewRow)
        Return anewRow
    End Function

    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is Country Then
            Dim aCountry As Country = CType(obj, Country)
            ' Ascending by MyIndex; a country with no order row has an empty index and sorts
            ' before "00", and non-Country objects compare as equal.
            Return String.Compare(Me.MyIndex, aCountry.MyIndex)
        End If
        Return 0
    End Function

End Class
