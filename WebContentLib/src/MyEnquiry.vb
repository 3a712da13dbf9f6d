' Builds one enquiry as typed rows in a private EnquiryDataSet and sends it to the web service.
' The constructor adds the tblEnquiry row that most properties read and write directly. Each
' chosen location or service adds a child row keyed by that row's RefNo and is also kept in an
' in-memory list. An optional tblMyInterest row is created on first use. SaveEnquiry replaces the
' whole dataset with the one the service returns, rebinds the enquiry and interest rows, then asks
' the service to email the enquiry.
Imports WebContentDBLib

Public Class MyEnquiry
    ''' <summary>
    ''' The tblEnquiry row behind most properties; set in the constructor and replaced by
    ''' SaveEnquiry with the last enquiry row the service returns.
    ''' </summary>
    Private _Row As EnquiryDataSet.tblEnquiryRow
    ''' <summary>
    ''' Reached through MyEnquiryDataSet, which creates it on demand; SaveEnquiry swaps in a new
    ''' instance.
    ''' </summary>
    Dim _ds As EnquiryDataSet
    Private _Country As Country
    Private _City As City
    Private _Comments As String
    Private _ContactMethod As ContactMethod
    ''' <summary>
    ''' Cached tblMyInterest row, created lazily by MyInterestRow; SaveEnquiry clears it and rebinds
    ''' it to a returned row when one matches.
    ''' </summary>
    Private _MyInterestRow As EnquiryDataSet.tblMyInterestRow
    Private _MyLocation As Location
    Private _EnquiryType As EnquiryType
    Private _MyLocationList As ArrayList
    Private _MyServiceList As ArrayList
    Private _DomainCode As Integer

    ''' <summary>
    ''' Creates the dataset on first use and passes each new instance to SetAutoNumberIDs before any
    ''' row is added. SaveEnquiry repeats the same step when it builds a replacement.
    ''' </summary>
    Private ReadOnly Property MyEnquiryDataSet() As EnquiryDataSet
        Get
            If _ds Is Nothing Then
                _ds = New EnquiryDataSet
                SetAutoNumberIDs(_ds)
            End If
            Return _ds

        End Get
    End Property

    ''' <summary>
    ''' Read from the current enquiry row; every child row copies the value it has at the moment
    ''' that child is created.
    ''' </summary>
    Friend ReadOnly Property RefNo() As Integer
        Get
            Return _Row.RefNo
        End Get
    End Property

    Public Property Salutation() As String
        Get
            Return _Row.Title
        End Get
        Set(ByVal Value As String)
            _Row.Title = Value
        End Set
    End Property

    Public Property Firstname() As String
        Get
            Return _Row.Firstname
        End Get
        Set(ByVal Value As String)
            _Row.Firstname = Value
        End Set
    End Property

    Public Property Lastname() As String
        Get
            Return _Row.Lastname
        End Get
        Set(ByVal Value As String)
            _Row.Lastname = Value
        End Set
    End Property

    Public Property Email() As String
        Get
            Return _Row.Email
        End Get
        Set(ByVal Value As String)
            _Row.Email = Value
        End Set
    End Property

    Public Property Phone() As String
        Get
            Return _Row.PhoneNo
        End Get
        Set(ByVal Value As String)
            _Row.PhoneNo = Value
        End Set
    End Property

    Public Property CompanyName() As String
        Get
            Return _Row.CompanyName
        End Get
        Set(ByVal Value As String)
            _Row.CompanyName = Value
        End Set
    End Property

    Public Property Country() As Country
        Get
            Return _Country
        End Get
        Set(ByVal Value As Country)
            _Country = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting a city also overwrites Country with the city's country and stores the city code on
    ''' the row, so Value must not be Nothing. The Country setter, by contrast, changes only the
    ''' field and writes nothing to the row.
    ''' </summary>
    Public Property City() As City
        Get
            Return _City
        End Get
        Set(ByVal Value As City)
            _City = Value
            _Country = _City.Country
            _Row.CityCode = Value.CityCode
        End Set
    End Property

    ''' <summary>
    ''' PostCode, ClientCountry, ClientCity and LocationCode map a null column to an empty string on
    ''' read. Their setters write only when the column is null or holds a different value, so
    ''' assigning the current value leaves the row untouched.
    ''' </summary>
    Public Property PostCode() As String
        Get
            If _Row.IsPostCodeNull Then Return String.Empty Else Return _Row.PostCode
        End Get
        Set(ByVal Value As String)
            If _Row.IsPostCodeNull OrElse _Row.PostCode <> Value Then
                _Row.PostCode = Value
            End If
        End Set
    End Property
    Public Property ClientCountry() As String
        Get
            If _Row.IsClientCountryNull Then Return String.Empty Else Return _Row.ClientCountry
        End Get
        Set(ByVal Value As String)
            If _Row.IsClientCountryNull OrElse _Row.ClientCountry <> Value Then
                _Row.ClientCountry = Value
            End If
        End Set
    End Property
    Public Property ClientCity() As String
        Get
            If _Row.IsClientCityNull Then Return String.Empty Else Return _Row.ClientCity
        End Get
        Set(ByVal Value As String)
            If _Row.IsClientCityNull OrElse _Row.ClientCity <> Value Then
                _Row.ClientCity = Value
            End If
        End Set
    End Property
    Public Property Comments() As String
        Get
            Return _Row.Comments
        End Get
        Set(ByVal Value As String)
            _Row.Comments = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored on the row as a Short and cast back to the enum on read.
    ''' </summary>
    Public Property ContactMethod() As ContactMethod
        Get
            Return CType(_Row.ContactMethod, ContactMethod)
        End Get
        Set(ByVal Value As ContactMethod)
            _Row.ContactMethod = CType(Value, Short)
        End Set
    End Property
    Public Property LocationCode() As String
        Get
            If _Row.IsLocationCodeNull Then Return String.Empty Else Return _Row.LocationCode
        End Get
        Set(ByVal Value As String)
            If _Row.IsLocationCodeNull OrElse _Row.LocationCode <> Value Then
                _Row.LocationCode = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Reading this, including through MyInterestType's getter or setter, adds a tblMyInterest row
    ''' to the dataset if none is cached. The new row takes the current RefNo and defaults to
    ''' MyInterestType.Product.
    ''' </summary>
    Private ReadOnly Property MyInterestRow() As EnquiryDataSet.tblMyInterestRow
        Get
            If _MyInterestRow Is Nothing Then
                _MyInterestRow = MyEnquiryDataSet.tblMyInterest.NewtblMyInterestRow
                _MyInterestRow.RefNo = RefNo
                _MyInterestRow.MyInterestType = MyInterestType.Product
                MyEnquiryDataSet.tblMyInterest.Rows.Add(_MyInterestRow)
            End If
            Return _MyInterestRow
        End Get
    End Property

    Public Property Location() As Location
        Get
            Return _MyLocation
        End Get
        Set(ByVal Value As Location)
            ' Nothing is ignored rather than clearing the location. Otherwise the city and country
            ' are taken from the location through the City setter, and the interest row, created
            ' here if needed, receives the location and country codes.
            If Value Is Nothing = False Then
                Me.City = Value.City
                _MyLocation = Value
                MyInterestRow.LocationCode = Value.LocationCode
                MyInterestRow.CountryCode = Value.City.Country.CountryCode
            End If
        End Set
    End Property

    Public Property MyInterestType() As MyInterestType
        Get
            Return MyInterestRow.MyInterestType
        End Get
        Set(ByVal Value As MyInterestType)
            MyInterestRow.MyInterestType = Value
        End Set
    End Property

    ''' <summary>
    ''' Held only in the field; the row's EnquiryTypeID keeps the General value written by the
    ''' constructor.
    ''' </summary>
    Public Property EnquiryType() As EnquiryType
        Get
            Return _EnquiryType
        End Get
        Set(ByVal Value As EnquiryType)
            _EnquiryType = Value
        End Set
    End Property

    Private ReadOnly Property LanguageCode() As LanguageCode
        Get
            Return _Row.LanguageCode
        End Get
    End Property

    Private ReadOnly Property MyLocationList() As ArrayList
        Get
            If _MyLocationList Is Nothing Then
                _MyLocationList = New ArrayList
            End If
            Return _MyLocationList
        End Get
    End Property

    ''' <summary>
    ''' Returns the live list rather than a copy. Items added or removed through it directly are not
    ''' mirrored in the tblMyLocation rows, which only AddMyLocation and RemoveSelection keep in
    ''' step; MyServices behaves the same way.
    ''' </summary>
    Public ReadOnly Property MyLocations() As ArrayList
        Get
            Return MyLocationList
        End Get
    End Property
    Private ReadOnly Property MyServiceList() As ArrayList
        Get
            If _MyServiceList Is Nothing Then
                _MyServiceList = New ArrayList
            End If
            Return _MyServiceList
        End Get
    End Property

    Public ReadOnly Property MyServices() As ArrayList
        Get
            Return MyServiceList
        End Get
    End Property

    ''' <summary>
    ''' Builds a new list on each read: all locations first, then all services, each in insertion
    ''' order. Every item is cast to IMySelection as it is enumerated.
    ''' </summary>
    Public ReadOnly Property MySelections() As ArrayList
        Get
            Dim MySelectionList As New ArrayList
            Dim MySelection As IMySelection
            For Each MySelection In Me.MyLocations
                MySelectionList.Add(MySelection)
            Next
            For Each MySelection In Me.MyServices
                MySelectionList.Add(MySelection)
            Next
            Return MySelectionList
        End Get
    End Property

    Private ReadOnly Property DomainCode() As Short
        Get
            Return CType(_DomainCode, Short)
        End Get
    End Property
    ''' <summary>
    ''' Fills every string column with an empty string, stamps the creation time, sets the enquiry
    ''' type to General and stores the language as a Short, then adds the row to the dataset. Two
    ''' domain codes default to phone contact; every other domain starts with ContactMethod.Email.
    ''' </summary>
    Public Sub New(ByVal DomainCode As Integer, ByVal LanguageCode As LanguageCode)
        _DomainCode = DomainCode
        _Row = MyEnquiryDataSet.tblEnquiry.NewtblEnquiryRow
        _Row.Comments = String.Empty
        _Row.CompanyName = String.Empty
        If DomainCode = Domain.Brivitix Or DomainCode = Domain.IxraLin Then
            _Row.ContactMethod = ContactMethod.Phone
        Else : _Row.ContactMethod = ContactMethod.Email
        End If

        _Row.DomainCode = DomainCode
        _Row.Email = String.Empty
        _Row.DateCreated = Now()
        _Row.EnquiryTypeID = EnquiryType.General
        _Row.Firstname = String.Empty
        _Row.Lastname = String.Empty
        _Row.PhoneNo = String.Empty
        _Row.Title = String.Empty
        _Row.LanguageCode = CType(LanguageCode, Short)
        _Row.CityCode = String.Empty
        _Row.LocationCode = String.Empty
        MyEnquiryDataSet.tblEnquiry.Rows.Add(_Row)
    End Sub

    ''' <summary>
    ''' Locations are unique by LocationCode: a second call with a code already present does
    ''' nothing, so its PageLink is dropped. A new one gets a tblMyLocation row keyed by RefNo and
    ''' LocationCode, plus a MyLocation wrapper holding that row.
    ''' </summary>
    Public Sub AddMyLocation(ByVal Location As Location, ByVal PageLink As String)
        Dim MyLocation As MyLocation = GetMyLocation(Location.LocationCode)
        If MyLocation Is Nothing Then
            Dim Row As EnquiryDataSet.tblMyLocationRow
            Row = MyEnquiryDataSet.tblMyLocation.NewtblMyLocationRow
            Row.RefNo = RefNo
            Row.LocationCode = Location.LocationCode
            MyEnquiryDataSet.tblMyLocation.Rows.Add(Row)
            MyLocations.Add(New MyLocation(Location, PageLink, Row))
        End If
    End Sub

    ''' <summary>
    ''' Linear search of the in-memory list, returning Nothing when no entry matches.
    ''' </summary>
    Private Function GetMyLocation(ByVal LocationCode As String) As MyLocation
        Dim MyLocation As MyLocation
        For Each MyLocation In MyLocations
            If MyLocation.LocationCode = LocationCode Then
                Return MyLocation
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Same pattern as AddMyLocation for products: unique by ProductCode, with a tblMyProduct row
    ''' keyed by RefNo and ProductCode and a MyService wrapper.
    ''' </summary>
    Public Sub AddMyService(ByVal Product As Product, ByVal PageLink As String)
        Dim MyService As MyService = GetMyService(Product.ProductCode)
        If MyService Is Nothing Then
            Dim Row As EnquiryDataSet.tblMyProductRow
            Row = MyEnquiryDataSet.tblMyProduct.NewtblMyProductRow
            Row.RefNo = RefNo
            Row.ProductCode = Product.ProductCode
            MyEnquiryDataSet.tblMyProduct.Rows.Add(Row)
            MyServices.Add(New MyService(Product, PageLink, Row))
        End If
    End Sub

    Private Function GetMyService(ByVal ProductCode As ProductType) As MyService
        Dim MyService As MyService
        For Each MyService In MyServices
            If MyService.ProductCode = ProductCode Then
                Return MyService
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Dispatches on the runtime type to the matching private overload; a selection of any other
    ''' type, or Nothing, is ignored.
    ''' </summary>
    Public Sub RemoveSelection(ByVal MySelection As IMySelection)
        If TypeOf MySelection Is MyLocation Then
            RemoveSelection(CType(MySelection, MyLocation).LocationCode)
        ElseIf TypeOf MySelection Is MyService Then
            RemoveSelection(CType(MySelection, MyService).ProductCode)
        End If
    End Sub
    ''' <summary>
    ''' Counts the position by hand because For Each gives no index. The row is found through its
    ''' RefNo and ProductCode key and deleted, then the list entry is removed. Leaving at once
    ''' matters, because changing an ArrayList while it is being enumerated throws on the next step.
    ''' A code not in the list leaves everything unchanged.
    ''' </summary>
    Private Sub RemoveSelection(ByVal ProductCode As ProductType)
        Dim MyProduct As MyService
        Dim Index As Integer
        For Each MyProduct In MyServices
            If MyProduct.ProductCode = ProductCode Then
                MyEnquiryDataSet.tblMyProduct.FindByRefNoProductCode(RefNo, ProductCode).Delete()
                MyServices.RemoveAt(Index)
                Exit Sub
            End If
            Index = Index + 1
        Next
    End Sub
    ''' <summary>
    ''' Mirror of the product overload for locations, keyed by RefNo and LocationCode.
    ''' </summary>
    Private Sub RemoveSelection(ByVal LocationCode As String)
        Dim MyLocation As MyLocation
        Dim Index As Integer
        For Each MyLocation In MyLocations
            If MyLocation.LocationCode = LocationCode Then
                MyEnquiryDataSet.tblMyLocation.FindByRefNoLocationCode(RefNo, LocationCode).Delete()
                MyLocations.RemoveAt(Index)
                Exit Sub
            End If
            Index = Index + 1
        Next
    End Sub

    ''' <summary>
    ''' Failures in the save call propagate to the caller; only the email step below is guarded.
    ''' </summary>
    Public Sub SaveEnquiry(ByVal Recepient As String)
        Dim ds As DataSet = MyWebService.SaveEnquiry(Me.MyEnquiryDataSet)
        ' The returned rows are merged into a fresh dataset and accepted, so they all start out
        ' unchanged and later edits are measured against what the service returned. The location
        ' and service lists are not rebuilt, so their items keep the rows they were created with.
        _ds = Nothing
        _ds = New EnquiryDataSet
        SetAutoNumberIDs(_ds)
        _ds.Merge(ds)
        _ds.AcceptChanges()
        ' If the service returns no enquiry rows, _Row keeps pointing at the row of the discarded
        ' dataset.
        If _ds.tblEnquiry.Rows.Count > 0 Then _Row = _ds.tblEnquiry(_ds.tblEnquiry.Rows.Count - 1)
        _MyInterestRow = Nothing
        Dim InterestRow As EnquiryDataSet.tblMyInterestRow
        ' If several interest rows carry the current RefNo, the last one wins. If none does, the
        ' field stays Nothing and the next MyInterestRow read creates a fresh row.
        For Each InterestRow In _ds.tblMyInterest.Rows
            If InterestRow.RefNo = _Row.RefNo Then _MyInterestRow = InterestRow
        Next
        Try
            Dim dt As EnquiryDataSet.tblEnquiryDataTable = _ds.tblEnquiry
            Dim i As Integer = dt.Rows.Count - 1
            If i >= 0 Then
                ' Takes the first column of the last enquiry row as the reference number for the
                ' email.
                Dim enquiryRefNo As Integer = dt.Rows(i).Item(0).ToString
                MyWebService.SendEnquiryEmailTo(enquiryRefNo, Recepient)
            End If
        Catch ex As Exception
            LogFunction.WriteErrLog(ex)
        End Try

    End Sub
End Class
