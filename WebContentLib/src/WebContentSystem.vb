' Keeps a client-side cache of typed datasets fetched from MyWebService and edits it. Each dataset
' property creates its set on first read, fills it with Merge and calls AcceptChanges so it starts
' with no pending changes. List properties such as Countries or TabList wrap those rows in objects
' and cache the result. Add methods append rows to the cached tables: some call SaveChanges at
' once, others leave the rows pending. SaveChanges later sends each loaded set's GetChanges to the
' server, and Get methods return read-only DataViews or wrap one matching row. The constructor
' reads the service address and default domain from app settings and loads the all-domain content
' set. Setting CurrentDomain swaps in one domain's content, and Refresh drops most caches and
' reloads the default domain.
Imports WebContentDBLib
Imports System.Collections.Generic

Public Class WebContentSystem
    ''' <summary>
    ''' Read from the DefaultDomainCode app setting in New and again in Refresh.
    ''' LoadDefaultWebDomain picks the tblWebDomain row with this code as the current domain.
    ''' </summary>
    Dim _DefaultDomainCode As Integer
    ''' <summary>
    ''' Backing field for CurrentDomain, set by LoadDefaultWebDomain or the CurrentDomain setter and
    ''' cleared by Refresh. Members that read CurrentDomain.DomainCode need it to be non-Nothing.
    ''' </summary>
    Dim _WebDomain As WebDomain
    ''' <summary>
    ''' Cached WebDomain wrappers built from MyContents.tblWebDomain on the first read of
    ''' WebDomainList. Refresh clears this cache; the CurrentDomain setter and AddWebDomain do not.
    ''' </summary>
    Dim _DomainList As ArrayList
    ''' <summary>
    ''' Content set shared by the page, tab, module, news, meta keyword, language and domain
    ''' members. After New or Refresh it holds the all-domain set from GetAllContentDataSet; the
    ''' CurrentDomain setter replaces it with one domain's set.
    ''' </summary>
    Private _MyContents As ContentDataSet
    ''' <summary>
    ''' Version history cache, loaded only when MyDataVersionData is first read. Commit and Rollback
    ''' update it only if it already exists, and SaveChanges never sends it to the server.
    ''' </summary>
    Private _MyDataVersionData As DataVersionDataSet
    ''' <summary>
    ''' CMS set shared by MyCMSData and MyOTIISCMSUserData. Refresh does not clear it, so CMS rows,
    ''' including pending edits to menus, users and security data, survive a refresh.
    ''' </summary>
    Private _MyCMSData As CMSDataSet

    '#Region "Properties"
    Private ReadOnly Property DefaultDomainCode() As Integer
        Get
            Return Me._DefaultDomainCode
        End Get
    End Property
    ''' <summary>
    ''' The current WebDomain that this System will be sending Content Datasets for all items
    ''' So all words that you read as 'All' refer to All language content and all tables for your current Webdomain. 
    ''' </summary>
    ''' <value>Webdomain object</value>
    ''' <returns>None</returns>
    ''' <remarks>Accepts any valid Webdomain</remarks>
    Public Property CurrentDomain() As WebDomain
        Get
            Return Me._WebDomain
        End Get
        Set(ByVal Value As WebDomain)
            ' Setting a domain throws away the current content set, including any unsaved content
            ' edits. It then fetches that domain's content and accepts it, so HasChanges starts
            ' false. Lists already built from MyContents, such as WebDomainList, LanguageList,
            ' PageTemplateList, TabList and ModuleList, are not cleared and keep wrapping rows of
            ' the old set.
            Me._WebDomain = Value
            Me._MyContents = New ContentDataSet
            Me._MyContents.Merge(MyWebService.GetContentDataSet(Value.DomainCode))
            Me._MyContents.AcceptChanges()
            'Query and return the default Webdomain datasets
        End Set
    End Property
    Public ReadOnly Property WebDomainList() As ArrayList
        Get
            ' Built once. Domain rows added afterwards through AddWebDomain do not appear here
            ' until Refresh clears the cache.
            If Me._DomainList Is Nothing Then
                Me._DomainList = New ArrayList
                For Each dr As ContentDataSet.tblWebDomainRow In Me.MyContents.tblWebDomain.Rows()
                    Me._DomainList.Add(New WebDomain(dr))
                Next
            End If
            Return Me._DomainList
        End Get
    End Property
    ''' <summary>
    ''' Contains ALL content datasets for your curent webdomain.
    ''' </summary>
    ''' <value>Contains a reference to the ContentDataSet you have selected</value>
    ''' <returns>None</returns>
    ''' <remarks>
    ''' </remarks>
    Friend ReadOnly Property MyContents() As ContentDataSet
        Get
            ' Fallback load for the current domain. It reads CurrentDomain.DomainCode, so a
            ' current domain must be set before this branch can succeed.
            If Me._MyContents Is Nothing Then
                Me._MyContents = New ContentDataSet
                Me._MyContents.Merge(MyWebService.GetContentDataSet(Me.CurrentDomain.DomainCode))
                Me._MyContents.AcceptChanges()
            End If
            Return Me._MyContents
        End Get
    End Property
    'Commit Content data
    Public Sub CommitContentData(ByVal DomainCode As Integer, ByVal Comment As String)
        MyWebService.CommitContentData(DomainCode, Comment)
        If Me._MyDataVersionData Is Nothing Then Exit Sub

        Dim ds As DataSet = MyWebService.GetDataVersionDataSet()
        ' Merge with preserveChanges False lets the server's values replace cached values for rows
        ' matched by key and adds new ones. This lets the new version show up in
        ' GetAllDataVersionList.
        Me._MyDataVersionData.Merge(ds, False)

    End Sub
    'Rollback Content Data
    Public Sub RollbackContentData(ByVal DomainCode As Integer, ByVal VersionNo As Integer)

        ' The server rolls the domain back before the local cache is touched, so a service failure
        ' leaves the cached version list unchanged.
        MyWebService.RollbackContentData(DomainCode, VersionNo)

        ' With no cached list there is nothing to trim; a later read of MyDataVersionData fetches
        ' the list after the rollback.
        If _MyDataVersionData Is Nothing Then Exit Sub

        ' Picks every cached version row of this domain, then marks those newer than the target as
        ' deleted. For versions 1 to 5 and VersionNo 3, rows 4 and 5 are deleted. They stay in the
        ' table in Deleted state, which the default row state of a DataView hides.
        Dim drs() As DataRow = Me._MyDataVersionData.tblDataVersion.Select("DomainCode=" & DomainCode)
        Dim dr As DataVersionDataSet.tblDataVersionRow
        For i As Integer = 0 To drs.Length - 1
            dr = drs(i)
            If dr.VersionNo > VersionNo Then
                dr.Delete()
            End If
        Next

    End Sub
    'Load Data Version Data
    Private ReadOnly Property MyDataVersionData() As DataVersionDataSet
        Get
            If Me._MyDataVersionData Is Nothing Then
                ' Lazy load on first read; LoadMyDataVersion keeps its own Nothing check as well.
                Call LoadMyDataVersion()
            End If
            Return Me._MyDataVersionData
        End Get
    End Property
    ''' <summary>
    ''' Creates the set if missing and merges the server's version list into it. Unlike the other
    ''' loaders it does not call AcceptChanges afterwards.
    ''' </summary>
    Private Sub LoadMyDataVersion()
        If Me._MyDataVersionData Is Nothing Then Me._MyDataVersionData = New DataVersionDataSet

        Dim ds As DataSet = MyWebService.GetDataVersionDataSet()

        Me._MyDataVersionData.Merge(ds, False)
    End Sub
    Public Function GetAllDataVersionList(ByVal DateFilter As DateTime, ByVal DomainCode As Integer) As DataView

        Dim view As DataView
        ' Read-only view of one domain's versions. The descending VersionNo sort puts the newest
        ' version first. Rows that RollbackContentData marked deleted are left out by the view's
        ' default row state filter.
        view = New DataView(Me.MyDataVersionData.tblDataVersion)
        view.AllowNew = False
        view.AllowDelete = False
        view.AllowEdit = False
        view.Sort = "VersionNo Desc"
        view.RowFilter = "DomainCode = " & DomainCode
        Return view

    End Function
    ''' <summary>
    ''' Outputs date string inst formatable for SQL queries. For example:
    ''' '2001-10-25 10:51:33.541'
    ''' </summary>
    ''' <returns>
    ''' 'yyyy-mm-dd hh:mm:ss.ms'
    ''' </returns>
    ''' <remarks>
    ''' variable="'" & ParseDate(Date.Now) & "'"
    ''' </remarks>
    Friend Function ParseDate(ByVal val As DateTime) As String

        'multiple '
        '2001-10-25 10:51:33.541
        'yyyymmdd hh:mm:ss.mss'
        val = val.Date
        ' val was cut to its date part just above, so the time fields always come out as zeros. An
        ' input of 25 Oct 2001 10:51:33.541 gives '2001-10-25 00:00:00.000', with the single
        ' quotes included in the result. Month, day and time parts are zero-padded through
        ' AddZero, and the year is written as it is.
        Return "'" & Year(val) & "-" & AddZero(CStr(Month(val)), 2) & "-" & AddZero(CStr(Microsoft.VisualBasic.DateAndTime.Day(val)), 2) & " " & AddZero(CStr(Hour(val)), 2) & ":" & AddZero(CStr(Minute(val)), 2) & ":" & AddZero(CStr(Second(val)), 2) & "." & AddZero(CStr(val.Millisecond), 3) & "'"
    End Function
    
    Friend Function AddZero(ByVal str As String, Optional ByVal DestLength As Integer = 2) As String
        Dim c As Char = "0"
        ' Left-pads with '0' up to DestLength and never shortens the string. For example, '7'
        ' gives '07', and '123' with length 2 stays '123'. ParseDate uses length 2 for date and
        ' time parts and 3 for milliseconds.
        Return str.PadLeft(DestLength, c)
    End Function

    Friend ReadOnly Property MyCMSData() As CMSDataSet
        Get
            ' Created on first read with the full CMS tables, unless MyOTIISCMSUserData created
            ' the shared set first. In that case the Nothing check here is false and no CMS tables
            ' are fetched, so read this property first when the full tables are needed.
            If Me._MyCMSData Is Nothing Then
                Me._MyCMSData = New CMSDataSet
                Me._MyCMSData.Merge(MyWebService.GetCMSDataSet)
                Me._MyCMSData.AcceptChanges()
            End If
            Return Me._MyCMSData
        End Get
    End Property

    Friend ReadOnly Property MyOTIISCMSUserData() As CMSDataSet
        Get
            ' Shares the MyCMSData backing field, so whichever of the two properties runs first
            ' creates the set.
            If Me._MyCMSData Is Nothing Then
                Me._MyCMSData = New CMSDataSet
            End If
            Me._MyCMSData.Merge(MyWebService.GetOTIISCMSUserDataSet)
            ' Unlike MyCMSData, this fetches and merges on every read, into the same dataset that
            ' MyCMSData caches. Only the merged user rows are accepted: unsaved CMS edits stay
            ' pending for SaveChanges.
            Me._MyCMSData.view_OTIISCMSUser.AcceptChanges()

            Return Me._MyCMSData
        End Get
    End Property

    Private _MyLocationData As LocationDataSet
    ''' <summary>
    ''' Same load pattern as the other dataset properties: created on first read, merged from the
    ''' service and accepted so that no change is pending. Refresh disposes and clears it.
    ''' </summary>
    Friend ReadOnly Property MyLocationData() As LocationDataSet
        Get
            If Me._MyLocationData Is Nothing Then
                Me._MyLocationData = New LocationDataSet
                Me._MyLocationData.Merge(MyWebService.GetLocationDataSet)
                Me._MyLocationData.AcceptChanges()
            End If
            Return Me._MyLocationData
        End Get
    End Property
    Private _MyCorporateGovData As CorporateGovDataSet
    Friend ReadOnly Property MyCorporateGovData() As CorporateGovDataSet
        Get
            ' Corporate governance files load on first read and are cleared by Refresh. Add
            ' methods leave their rows pending here until SaveChanges.
            If Me._MyCorporateGovData Is Nothing Then
                Me._MyCorporateGovData = New CorporateGovDataSet
                Me._MyCorporateGovData.Merge(MyWebService.GetCorporateGovDataSet)
                Me._MyCorporateGovData.AcceptChanges()
            End If
            Return Me._MyCorporateGovData
        End Get
    End Property
    Private _CountryList As ArrayList
    ''' <summary>
    ''' This ArrayList will produce a list of Country objects for your current webdomain
    ''' </summary>
    ''' <value>Gets an arraylist of Country objects for your current selected web domain</value>
    ''' <returns>Country objects generated from ALL countries stored against your webdomain</returns>
    ''' <remarks>
    ''' Note that any changes you make to each country object will need to be reflected in your dataset using the method GetCountryDataSet. You can commit your changes using the method SaveChanges
    ''' Country would be a child of Webdomain.
    ''' This function will fail if the selected webdomain is missing from your Countries UI or if the Countries UI has NOT been initialised. In otherwords, this arrayList
    ''' will ONLY work if you have created webdomain records for your product.
    ''' </remarks>
    Public ReadOnly Property Countries() As ArrayList
        Get
            ' Built once from every country row. Each row is wrapped with English as the language
            ' and the current domain code, so CurrentDomain must be set. The list is then sorted
            ' using Country's own comparison.
            If Me._CountryList Is Nothing Then
                Me._CountryList = New ArrayList
                For Each dr As LocationDataSet.tblCountryRow In Me.MyLocationData.tblCountry.Rows()
                    Me._CountryList.Add(New Country(dr, LanguageCode.ENG, CurrentDomain.DomainCode))
                Next
                Me._CountryList.Sort()
            End If
            Return Me._CountryList
        End Get
    End Property
    Private _LanguageList As ArrayList
    Public ReadOnly Property LanguageList() As ArrayList
        Get
            If Me._LanguageList Is Nothing Then
                Me._LanguageList = New ArrayList
                ' Built from the language rows of whichever content set is loaded when the list is
                ' first read, and kept until Refresh.
                For Each dr As ContentDataSet.tblLanguageRow In Me.MyContents.tblLanguage.Rows()
                    Me._LanguageList.Add(New Language(dr))
                Next
            End If
            Return Me._LanguageList
        End Get
    End Property
    Private _FacilityTypeList As ArrayList
    Public ReadOnly Property FacilityTypeList() As ArrayList
        Get
            If Me._FacilityTypeList Is Nothing Then
                Me._FacilityTypeList = New ArrayList
                ' Wraps the location facility rows once; Refresh clears the cache.
                For Each dr As LocationDataSet.tblLocationFacilityRow In Me.MyLocationData.tblLocationFacility.Rows()
                    Me._FacilityTypeList.Add(New FacilityType(dr))
                Next
            End If
            Return Me._FacilityTypeList
        End Get
    End Property
    Private _TransportList As ArrayList
    Public ReadOnly Property TransportList() As ArrayList
        Get
            ' Refresh does not clear this cache. After a refresh it keeps wrapping rows of the
            ' location set that Refresh discarded.
            If Me._TransportList Is Nothing Then
                Me._TransportList = New ArrayList
                For Each dr As LocationDataSet.tblTransportRow In Me.MyLocationData.tblTransport.Rows()
                    Me._TransportList.Add(New Transport(dr))
                Next
            End If
            Return Me._TransportList
        End Get
    End Property
    Private _Menu1List As ArrayList
    Public ReadOnly Property Menu1List() As ArrayList
        Get
            ' Rebuilt on every read, so new or deleted menu rows in the CMS set show up at once.
            ' The field only holds the last result.
            Me._Menu1List = New ArrayList
            For Each dr As CMSDataSet.tblMenuList1Row In Me.MyCMSData.tblMenuList1.Rows()
                Me._Menu1List.Add(New MenuList1(dr))
            Next

            Return Me._Menu1List
        End Get
    End Property
    Private _Menu2List As ArrayList
    ''' <summary>
    ''' Default property, so for an instance named sys, sys(3) means sys.Menu2List(3). It is rebuilt
    ''' on every read from the second-level menu rows under that first-level ID.
    ''' </summary>
    Default Public ReadOnly Property Menu2List(ByVal Menu1ID As Integer) As ArrayList
        Get
            Me._Menu2List = New ArrayList
            Dim dr As CMSDataSet.tblMenuList2Row
            ' For Menu1ID 3 the filter is "MenuList1ID =3". Select skips rows marked deleted.
            Dim drs() As DataRow = Me.MyCMSData.tblMenuList2.Select("MenuList1ID =" & Menu1ID)
            For i As Integer = 0 To drs.Length - 1
                dr = drs(i)
                Me._Menu2List.Add(New MenuList2(dr))
            Next
            Return Me._Menu2List
        End Get
    End Property
    Private _Menu3List As ArrayList
    Public ReadOnly Property Menu3List(ByVal Menu1ID As Integer, ByVal Menu2ID As Integer) As ArrayList
        Get
            Me._Menu3List = New ArrayList
            Dim dr As CMSDataSet.tblMenuList3Row
            ' Both keys must match. For Menu1ID 3 and Menu2ID 8 the filter is "MenuList1ID =3 AND
            ' MenuList2ID=8".
            Dim drs() As DataRow = Me.MyCMSData.tblMenuList3.Select("MenuList1ID =" & Menu1ID & " AND MenuList2ID=" & Menu2ID)
            For i As Integer = 0 To drs.Length - 1
                dr = drs(i)
                Me._Menu3List.Add(New MenuList3(dr))
            Next
            Return Me._Menu3List
        End Get
    End Property
    Private _ModuleList As ArrayList
    Public ReadOnly Property ModuleList() As ArrayList
        Get
            ' Built once from the module rows. Refresh does not clear this cache, and modules
            ' added later are not reflected here.
            If Me._ModuleList Is Nothing Then
                Me._ModuleList = New ArrayList
                For Each dr As ContentDataSet.tblModuleRow In Me.MyContents.tblModule.Rows()
                    Me._ModuleList.Add(New ModuleTemplate(dr))
                Next
            End If
            Return Me._ModuleList
        End Get
    End Property
    ''' <summary>
    ''' This Arraylist contains a list of ALL master PageTemplate and their content that have 
    ''' been set Up for your product. Use the CMS data structor to view the data contained in the array and get the 
    ''' correct data for actual deployment on your website.
    ''' </summary>
    ''' <value> Gets an arraylist of pages that have been set up in your website</value>
    ''' <returns> Does not expect data to be passed to it.</returns>
    ''' <remarks> The Page Template is the ONLY dataset that you can access for products that have NOT specified a WebDomainCode. Most other datasets will instead 
    ''' show you ALL items AND their content but that will content that have not been set up for any WebDomainCode. All others will filter for your current webdomain and show the 
    ''' correct content.</remarks>
    ''' <example>
    ''' Dim MyArrayList as Dim MyArrayList as ArrayList=MyContents.PageTemplateList
    '''		For Each Row in MyArrayList
    '''			MyPageTemplateName(i)=Row.PageName
    '''	Next row
    ''' </example>
    Private _PageList As ArrayList
    Public ReadOnly Property PageTemplateList() As ArrayList
        Get
            ' Built once from every page row, without filtering by domain. Refresh clears it.
            If Me._PageList Is Nothing Then
                Me._PageList = New ArrayList
                For Each dr As ContentDataSet.tblPageRow In Me.MyContents.tblPage.Rows()
                    Me._PageList.Add(New PageTemplate(dr))
                Next
            End If
            Return Me._PageList
        End Get
    End Property
    Public Function GetAllPageContents(ByVal Language As Language, ByVal MyDomain As WebDomain) As DataView

        Dim view As DataView
        view = New DataView(Me.MyContents.tblPageContent)
        view.AllowNew = False
        view.AllowEdit = False
        view.AllowDelete = False
        ' Unlike the one-argument overload, the domain comes from the caller rather than
        ' CurrentDomain. For language code 1 and domain 2 the filter is "LanguageCode=1 AND
        ' DomainCode=2".
        view.RowFilter = "LanguageCode=" & Language.LanguageCode & " AND DomainCode=" & MyDomain.DomainCode
        Return view
    End Function
    Public Function GetAllTab(ByVal PageTemplate As PageTemplate) As DataView

        Dim view As DataView
        view = New DataView(Me.MyContents.tblTab)
        view.AllowNew = False
        view.AllowEdit = False
        view.AllowDelete = False
        ' With no page given the view shows the tabs of every page.
        If Not PageTemplate Is Nothing Then
            view.RowFilter = "PageID =" & PageTemplate.PageID
        End If
        Return view
    End Function
    Private _TabList As ArrayList
    Public ReadOnly Property TabList() As ArrayList
        Get
            ' Built once from all tab rows. AddTab saves new tabs, but this cache is not rebuilt,
            ' and Refresh does not clear it.
            If Me._TabList Is Nothing Then
                Me._TabList = New ArrayList
                For Each dr As ContentDataSet.tblTabRow In Me.MyContents.tblTab.Rows()
                    Me._TabList.Add(New Tab(dr))
                Next
            End If
            Return Me._TabList
        End Get
    End Property
    Public ReadOnly Property TabListByPage(ByVal PageTemplate As PageTemplate) As ArrayList
        Get
            Dim PageTabList As New ArrayList
            Dim dr As ContentDataSet.tblTabRow
            ' Rebuilt on every call. PageTemplate must not be Nothing, because its PageID is read
            ' to build the filter.
            Dim drs() As DataRow = Me.MyContents.tblTab.Select("PageID =" & PageTemplate.PageID)
            For i As Integer = 0 To drs.Length - 1
                dr = drs(i)
                PageTabList.Add(New Tab(dr))
            Next
            Return PageTabList
        End Get
    End Property
    ''' <summary>
    ''' Product version read by MyProductData when it loads. In Visual Basic both Nothing and ""
    ''' compare equal to String.Empty, so either one loads the unversioned product set.
    ''' </summary>
    Public Property VersionNo As String
    Private _MyProducts As ProductDataSet
    Friend ReadOnly Property MyProductData() As ProductDataSet
        Get
            If Me._MyProducts Is Nothing Then
                Me._MyProducts = New ProductDataSet
                ' A non-empty VersionNo fetches that version's product data; otherwise the default
                ' product set is loaded.
                If VersionNo <> String.Empty Then
                    Me._MyProducts.Merge(MyWebService.GetProductDataSetByVersion(VersionNo))
                Else
                    Me._MyProducts.Merge(MyWebService.GetProductDataSet)
                End If
                Me._MyProducts.AcceptChanges()
            End If
            Return Me._MyProducts
        End Get
    End Property
    Private _Productlist As ArrayList
    Public ReadOnly Property ProductList() As ArrayList
        Get
            ' GetAllProductContents drops _MyProducts when switching version, but not this list.
            ' The list therefore keeps wrapping rows of the earlier set until Refresh.
            If Me._Productlist Is Nothing Then
                Me._Productlist = New ArrayList
                For Each dr As ProductDataSet.tblVirtualProductRow In Me.MyProductData.tblVirtualProduct.Rows()
                    Me._Productlist.Add(New VirtualProduct(dr))
                Next
            End If
            Return Me._Productlist
        End Get
    End Property
    Private _SecurityGroupList As ArrayList
    Public ReadOnly Property SecurityGroupList() As ArrayList
        Get
            ' Built once from the security group rows. Neither AddSecurityGroup nor Refresh clears
            ' it, so new groups are missing from this list.
            If Me._SecurityGroupList Is Nothing Then
                Me._SecurityGroupList = New ArrayList
                For Each dr As CMSDataSet.tblSecurityGroupRow In Me.MyCMSData.tblSecurityGroup.Rows()
                    Me._SecurityGroupList.Add(New SecurityGroup(dr))
                Next
            End If
            Return Me._SecurityGroupList
        End Get
    End Property
    Private _MySmartOfficeData As SmartOfficeDataSet
    Friend ReadOnly Property MySmartOfficeData() As SmartOfficeDataSet
        Get
            ' Smart office data loads on first read; Refresh clears it together with
            ' SmartOfficeList.
            If Me._MySmartOfficeData Is Nothing Then
                Me._MySmartOfficeData = New SmartOfficeDataSet
                Me._MySmartOfficeData.Merge(MyWebService.GetSmartOfficeDataSet)
                Me._MySmartOfficeData.AcceptChanges()
            End If
            Return Me._MySmartOfficeData
        End Get
    End Property
    Private _SmartOfficeList As ArrayList
    Public ReadOnly Property SmartOfficeList() As ArrayList
        Get
            ' Built once; AddSmartOffice calls Refresh, which clears this list so it is rebuilt on
            ' the next read.
            If Me._SmartOfficeList Is Nothing Then
                Me._SmartOfficeList = New ArrayList
                For Each dr As SmartOfficeDataSet.tblSmartOfficeRow In Me.MySmartOfficeData.tblSmartOffice.Rows()
                    Me._SmartOfficeList.Add(New SmartOffice(dr))
                Next
            End If
            Return Me._SmartOfficeList
        End Get
    End Property
    Private _MyBusinessServiceData As BusinessServiceDataSet
    Friend ReadOnly Property MyBusinessServiceData() As BusinessServiceDataSet
        Get
            ' Business service data loads on first read; Refresh clears it together with
            ' BusinessServiceList.
            If Me._MyBusinessServiceData Is Nothing Then
                Me._MyBusinessServiceData = New BusinessServiceDataSet
                Me._MyBusinessServiceData.Merge(MyWebService.GetBusinessServiceDataSet)
                Me._MyBusinessServiceData.AcceptChanges()
            End If
            Return Me._MyBusinessServiceData
        End Get
    End Property
    Private _BusinessServiceList As ArrayList
    Public ReadOnly Property BusinessServiceList() As ArrayList
        Get
            ' Built once. AddBusinessService does not clear it, so a new service appears here only
            ' after Refresh.
            If Me._BusinessServiceList Is Nothing Then
                Me._BusinessServiceList = New ArrayList
                For Each dr As BusinessServiceDataSet.tblBusinessServiceRow In Me.MyBusinessServiceData.tblBusinessService.Rows()
                    Me._BusinessServiceList.Add(New BusinessService(dr))
                Next
            End If
            Return Me._BusinessServiceList
        End Get
    End Property
    ''' <summary>
    ''' Page IDs reported by PageWithoutFooter. PageFooterOnDomainList leaves these pages out.
    ''' </summary>
    Dim _PageId() As Integer = {2, 3, 4, 6, 10, 11, 16, 18}
    Private _PageWithoutFooter As ArrayList
    Friend ReadOnly Property PageWithoutFooter() As ArrayList
        Get
            ' Filled once by copying each ID from _PageId, so every entry is a boxed Integer.
            If Me._PageWithoutFooter Is Nothing Then
                Me._PageWithoutFooter = New ArrayList
                For i As Integer = 0 To Me._PageId.Length - 1

                    Me._PageWithoutFooter.Add(Me._PageId(i))
                Next
            End If
            Return Me._PageWithoutFooter
        End Get
    End Property
    Private _PageFooterOnDomainList As ArrayList
    Public ReadOnly Property PageFooterOnDomainList() As ArrayList
        Get
            If Me._PageFooterOnDomainList Is Nothing Then
                Me._PageFooterOnDomainList = New ArrayList

                For Each dr As ContentDataSet.tblPageRow In Me.MyContents.tblPage.Rows()
                    ' PageID is converted with CInt so the lookup compares boxed Integers.
                    ' ArrayList.Contains uses Equals, which does not treat values of different
                    ' numeric types as equal. With the IDs above, page 5 is listed and page 4 is
                    ' skipped.
                    If Not Me.PageWithoutFooter.Contains(CInt(dr.PageID)) Then
                        Me._PageFooterOnDomainList.Add(New PageTemplate(dr))
                    End If
                Next
            End If
            Return Me._PageFooterOnDomainList
        End Get
    End Property
    Private _LanguageOnDomainList As ArrayList
    Public ReadOnly Property LanguageOnDomain(ByVal WebDomain As WebDomain) As ArrayList
        Get
            ' Rebuilt on every read from the domain link rows of the given domain. The WebDomain
            ' argument must not be Nothing.
            Me._LanguageOnDomainList = New ArrayList
            Dim dr As ContentDataSet.tblWebDomainLinkRow
            Dim drs() As DataRow = Me.MyContents.tblWebDomainLink.Select("DomainCode =" & WebDomain.DomainCode)
            For i As Integer = 0 To drs.Length - 1
                dr = drs(i)
                Me._LanguageOnDomainList.Add(New LanguageOnDomain(dr))
            Next
            Return Me._LanguageOnDomainList
        End Get
    End Property
    ''' <summary>
    ''' Main Initialiser for all datasets, for the default webdomain code set in the configuration
    ''' </summary>
    Public Sub New()

        ' The web service address comes from the WebContentWebServiceURL app setting. It is stored
        ' in Globals before LoadDefaultWebDomain makes the first service call.
        Globals.WebServiceURL = System.Configuration.ConfigurationManager.AppSettings("WebContentWebServiceURL")

        ' CInt converts the setting text. A value that is not a valid number throws here and stops
        ' construction.
        Me._DefaultDomainCode = CInt(System.Configuration.ConfigurationManager.AppSettings("DefaultDomainCode"))

        ' Must run after _DefaultDomainCode is set, since the domain lookup compares against it.
        Me.LoadDefaultWebDomain()

    End Sub

    ''' <summary>
    ''' Loads the content of every domain into _MyContents and picks the row whose code matches
    ''' DefaultDomainCode as CurrentDomain. If no row matches, _WebDomain stays Nothing, as New and
    ''' Refresh leave it. Members that read CurrentDomain.DomainCode then fail.
    ''' </summary>
    Private Sub LoadDefaultWebDomain()
        'Load all domains for the webservice - that is the default engine 
        'Default webservice returns all domains and setting for webservice purposes only.
        Me._MyContents = New ContentDataSet
        Me._MyContents.Merge(MyWebService.GetAllContentDataSet())
        Me._MyContents.AcceptChanges()

        'find me the default domain code specificed in the webservice  
        'use this to load the appropriate smartoffice dat aset.
        For Each dr As ContentDataSet.tblWebDomainRow In Me.MyContents.tblWebDomain.Rows()
            ' The first row with the configured code wins, and the scan stops there.
            If dr.DomainCode = Me.DefaultDomainCode Then
                Me._WebDomain = New WebDomain(dr)
                Return
            End If
        Next
    End Sub
#Region "BusinessService"
    'Business Service
    Public Sub AddBusinessService(ByVal Idx As Integer, ByVal ServiceName As String, ByVal ImageFileName As String)

        ' BSProductID is not assigned here. Idx comes from the caller. The row is saved at once,
        ' and SaveChanges also sends every other pending edit in every loaded dataset.
        Dim drLocation As BusinessServiceDataSet.tblBusinessServiceRow = Me.MyBusinessServiceData.tblBusinessService.NewtblBusinessServiceRow

        drLocation.Idx = Idx
        drLocation.ServiceName = ServiceName
        drLocation.ImageFileName = ImageFileName
        Me.MyBusinessServiceData.tblBusinessService.Rows.Add(drLocation)

        Call Me.SaveChanges()

    End Sub

    ''' <summary>
    ''' Expects a grid item that is a DataRowView over a business service row; any other object
    ''' returns Nothing. It then looks up the cached row with the same BSProductID and wraps the
    ''' first match. It returns Nothing if that row is no longer among the current rows.
    ''' </summary>
    Public Function GetBusinessService(ByVal RowInGrid As Object) As BusinessService
        If Not TypeOf RowInGrid Is DataRowView Then
            Return Nothing
        End If
        If Not TypeOf DirectCast(RowInGrid, DataRowView).Row Is BusinessServiceDataSet.tblBusinessServiceRow Then
            Return Nothing
        End If
        Dim drLocation As BusinessServiceDataSet.tblBusinessServiceRow = DirectCast(DirectCast(RowInGrid, DataRowView).Row, BusinessServiceDataSet.tblBusinessServiceRow)
        Dim drO As BusinessServiceDataSet.tblBusinessServiceRow
        ' An empty filter selects every current row; rows marked deleted are not included.
        Dim drs() As DataRow = Me.MyBusinessServiceData.tblBusinessService.Select("")
        For i As Integer = 0 To drs.Length - 1
            drO = drs(i)
            If drO.BSProductID = drLocation.BSProductID Then
                Return New BusinessService(drO)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns one more than the highest BSProductID, not Idx. Rows with IDs 3 and 7 give 8, and an
    ''' empty table gives 1.
    ''' </summary>
    Public Function GetNextBSIndex() As Integer
        Dim nextIdx As Integer = 0
        Dim dro As BusinessServiceDataSet.tblBusinessServiceRow
        Dim drs() As DataRow = Me.MyBusinessServiceData.tblBusinessService.Select()
        For i As Integer = 0 To drs.Length - 1
            dro = DirectCast(drs(i), BusinessServiceDataSet.tblBusinessServiceRow)
            If dro.BSProductID > nextIdx Then
                nextIdx = dro.BSProductID
            End If
        Next
        Return nextIdx + 1
    End Function

    Public Function GetAllBusinessService() As DataView
        Dim view As DataView
        ' Read-only, unfiltered view over every current business service row.
        view = New DataView(Me.MyBusinessServiceData.tblBusinessService)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        Return view
    End Function
    'Business Service Content

    Public Sub AddBusinessServiceContent(ByVal BService As BusinessService, ByVal Language As Language, ByVal Title As String, ByVal Content As String, ByVal ImageAltTag As String, ByVal WebDomain As WebDomain)
        ' Only one content row is allowed per product, language and domain; a second add with the
        ' same three keys throws. The new row stays pending until SaveChanges.
        Dim BServiceContent As BusinessServiceContent = Me.GetBusinessServiceContent(BService, Language, WebDomain)
        If BServiceContent Is Nothing Then

            Dim drBServiceContent As BusinessServiceDataSet.tblBusinessServiceContentRow = Me.MyBusinessServiceData.tblBusinessServiceContent.NewtblBusinessServiceContentRow
            drBServiceContent.BSProductID = BService.BSProductID
            drBServiceContent.LanguageCode = Language.LanguageCode
            drBServiceContent.Title = Title
            drBServiceContent.Content = Content
            drBServiceContent.ImageAltTag = ImageAltTag
            drBServiceContent.DomainCode = WebDomain.DomainCode

            Me.MyBusinessServiceData.tblBusinessServiceContent.Rows.Add(drBServiceContent)

        Else
            Throw New System.Exception("This Business Service Content record has already existed")
        End If

    End Sub

    ''' <summary>
    ''' Linear scan over the content rows. It wraps the first row matching product, language and
    ''' domain, or returns Nothing.
    ''' </summary>
    Public Function GetBusinessServiceContent(ByVal BService As BusinessService, ByVal Language As Language, ByVal WebDomain As WebDomain) As BusinessServiceContent

        Dim drBServiceContent As BusinessServiceDataSet.tblBusinessServiceContentRow
        For Each drBServiceContent In Me.MyBusinessServiceData.tblBusinessServiceContent.Rows()
            If drBServiceContent.BSProductID = BService.BSProductID And _
            drBServiceContent.LanguageCode = Language.LanguageCode And _
            drBServiceContent.DomainCode = WebDomain.DomainCode Then
                Return New BusinessServiceContent(drBServiceContent)
            End If
        Next
        Return Nothing

    End Function

    'Get All BusinessServiceContents
    Public Function GetAllBusinessServiceContents(ByVal Language As Language, ByVal WebDomain As WebDomain) As DataView
        Dim view As DataView
        view = New DataView(Me.MyBusinessServiceData.tblBusinessServiceContent)
        view.AllowDelete = False
        ' Editing is allowed so a bound grid can change rows in place. Those edits stay in the
        ' dataset and go to the server with the next SaveChanges.
        view.AllowEdit = True
        view.AllowNew = False
        view.RowFilter = "LanguageCode=" & Language.LanguageCode & "AND DomainCode=" & WebDomain.DomainCode
        Return view
    End Function

#End Region

#Region "Corporate Governance"

    Public Sub AddCorporateGovFile(ByVal ContentType As CorpGovContentType, ByVal FileName As String, ByVal LinkText As String, ByVal IsHTML As Boolean)
        ' The new file takes the next idx within its ContentType, from GetLastIndex. Existing idx
        ' 1, 2 and 4 give 5, and rows of other types do not count. The row stays pending until
        ' SaveChanges.
        Dim corpGovFile As CorporateGovFile = Me.GetCorporateGovFile(ContentType, Me.GetLastIndex(ContentType))
        If corpGovFile Is Nothing Then

            Dim dr As CorporateGovDataSet.tblCorporateGovFileRow = Me.MyCorporateGovData.tblCorporateGovFile.NewtblCorporateGovFileRow
            dr.ContentType = ContentType
            dr.Description = LinkText
            dr.Filename = FileName
            dr.IsHTML = IsHTML
            dr.idx = Me.GetLastIndex(ContentType)
            Me.MyCorporateGovData.tblCorporateGovFile.Rows.Add(dr)

        Else
            Throw New System.Exception("This Corporate Governance File record has already existed.")
        End If
    End Sub
    ''' <summary>
    ''' Matches on ContentType and idx together and wraps the first hit, or returns Nothing.
    ''' </summary>
    Public Function GetCorporateGovFile(ByVal ContentType As CorpGovContentType, ByVal idx As Integer) As CorporateGovFile
        Dim dr As CorporateGovDataSet.tblCorporateGovFileRow
        For Each dr In Me.MyCorporateGovData.tblCorporateGovFile.Rows()
            If dr.ContentType = ContentType And dr.idx = idx Then
                Return New CorporateGovFile(dr)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Despite its name, returns the highest idx of the content type plus one. A type with no files
    ''' gives 1.
    ''' </summary>
    Private Function GetLastIndex(ByVal ContentType As CorpGovContentType) As Integer
        Dim lastIdx As Integer = 0
        Dim dr As CorporateGovDataSet.tblCorporateGovFileRow
        Dim drs() As DataRow = Me.MyCorporateGovData.tblCorporateGovFile.Select("ContentType=" & ContentType)
        For i As Integer = 0 To drs.Length - 1
            dr = drs(i)
            If dr.idx > lastIdx Then
                lastIdx = dr.idx
            End If
        Next
        Return lastIdx + 1
    End Function

    ''' <summary>
    ''' Grid overload. It checks that the item is a DataRowView over a file row, then finds the
    ''' cached row with the same ContentType and idx.
    ''' </summary>
    Public Function GetCorporateGovFile(ByVal RowInGrid As Object) As CorporateGovFile
        If Not TypeOf RowInGrid Is DataRowView Then
            Return Nothing
        End If
        If Not TypeOf DirectCast(RowInGrid, DataRowView).Row Is CorporateGovDataSet.tblCorporateGovFileRow Then
            Return Nothing
        End If
        Dim drCorpGovFile As CorporateGovDataSet.tblCorporateGovFileRow = DirectCast(DirectCast(RowInGrid, DataRowView).Row, CorporateGovDataSet.tblCorporateGovFileRow)
        Dim drO As CorporateGovDataSet.tblCorporateGovFileRow
        Dim drs() As DataRow = Me.MyCorporateGovData.tblCorporateGovFile.Select("")
        For i As Integer = 0 To drs.Length - 1
            drO = drs(i)
            If drO.ContentType = drCorpGovFile.ContentType AndAlso _
            drO.idx = drCorpGovFile.idx Then
                Return New CorporateGovFile(drO)
            End If
        Next
        Return Nothing
    End Function

    Public Function GetAllCorporateGovFiles() As DataView
        Dim view As DataView
        view = New DataView(Me.MyCorporateGovData.tblCorporateGovFile)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' Sorting by ContentType, then Idx, groups files by type in index order. Every overload
        ' below uses the same sort.
        view.Sort = "ContentType, Idx"
        Return view
    End Function
    Public Function GetAllCorporateGovFiles(ByVal ContentType As CorpGovContentType) As DataView
        Dim view As DataView
        view = New DataView(Me.MyCorporateGovData.tblCorporateGovFile)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        view.Sort = "ContentType, Idx"
        view.RowFilter = "ContentType=" & ContentType
        Return view
    End Function
    Public Function GetAllCorporateGovFiles(ByVal Criteria As String) As DataView
        Dim view As DataView
        view = New DataView(Me.MyCorporateGovData.tblCorporateGovFile)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        view.Sort = "ContentType, Idx"
        ' Prefix search on Description. Single quotes are doubled so the literal stays intact:
        ' it's becomes Description Like 'it''s%'.
        view.RowFilter = "Description Like '" & Replace(Criteria, "'", "''") & "%'"
        Return view
    End Function

    Public Function GetAllCorporateGovFiles(ByVal Criteria As String, ByVal ContentType As CorpGovContentType) As DataView
        Dim view As DataView
        view = New DataView(Me.MyCorporateGovData.tblCorporateGovFile)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        view.Sort = "ContentType, Idx"
        ' Combines the type filter with the same Description prefix search as the one-argument
        ' overload.
        view.RowFilter = "ContentType=" & ContentType & " AND " & "Description Like '" & Replace(Criteria, "'", "''") & "%'"
        Return view
    End Function
#End Region

#Region "Location and Country"
    Public Function GetCountry(ByVal CountryCode As String) As Country
        Dim dr As LocationDataSet.tblCountryRow
        For Each dr In Me.MyLocationData.tblCountry.Rows()
            ' Matching ignores case and surrounding spaces, so ' gb ' finds 'GB'. The country is
            ' wrapped with English and the current domain code.
            If dr.CountryCode.Trim.ToUpper = CountryCode.Trim.ToUpper Then
                Return New Country(dr, LanguageCode.ENG, Me.CurrentDomain.DomainCode)
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes a DataRow instead of a code. Rows that are not country rows return Nothing; otherwise
    ''' the cached country with the same code is wrapped.
    ''' </summary>
    Public Function GetCountry(ByVal RowInGrid As DataRow) As Country
        If Not TypeOf RowInGrid Is LocationDataSet.tblCountryRow Then
            Return Nothing
        End If
        Dim dr As LocationDataSet.tblCountryRow
        For Each dr In Me.MyLocationData.tblCountry.Rows()
            If dr.CountryCode.Trim.ToUpper = DirectCast(RowInGrid, LocationDataSet.tblCountryRow).CountryCode Then
                Return New Country(dr, LanguageCode.ENG, Me.CurrentDomain.DomainCode)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllCountryContents(ByVal Language As Language) As DataView
        Dim view As DataView
        view = New DataView(Me.MyLocationData.tblCountryContent)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' Content of every country in one language, not filtered by domain.
        view.RowFilter = "LanguageCode=" & Language.LanguageCode
        Return view
    End Function
    Public Function GetCountryOrderByDomainList(ByVal Domain As WebDomain) As DataView
        Dim view As DataView
        view = New DataView(Me.MyLocationData.tblCountryOrderByDomain)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' Country ordering rows for the given domain only.
        view.RowFilter = "DomainCode=" & Domain.DomainCode
        Return view
    End Function
#End Region 'Countries
#Region "Fix Keyword"
    Public Sub AddFixedMetaData(ByVal WebDomain As WebDomain, ByVal Name As String, ByVal Content As String)
        ' No duplicate check: each call adds a new row for the domain. The row stays pending until
        ' SaveChanges.
        Dim drFixKeyword As ContentDataSet.tblMetaFixKeywordRow = Me.MyContents.tblMetaFixKeyword.NewtblMetaFixKeywordRow
        drFixKeyword.Name = Name
        drFixKeyword.Content = Content
        drFixKeyword.DomainCode = WebDomain.DomainCode
        Me.MyContents.tblMetaFixKeyword.Rows.Add(drFixKeyword)
    End Sub
    Public Function GetAllFixedMetaData(ByVal WebDomain As WebDomain) As DataView
        Dim view As DataView
        view = New DataView(Me.MyContents.tblMetaFixKeyword)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        view.RowFilter = "DomainCode = " & WebDomain.DomainCode
        Return view
    End Function
#End Region

#Region "Language"
    Public Function GetAllLanguage() As DataView
        Dim view As DataView
        view = New DataView(Me.MyContents.tblLanguage)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        Return view
    End Function
#End Region

#Region "Location"
    Public Sub AddLocationContent(ByVal Location As Location, ByVal Language As Language, ByVal AboutLocation As String, ByVal AddressLine1 As String, ByVal AddressLine2 As String, ByVal AddressLine3 As String, ByVal MetaKeyword As String, ByVal MetaContent As String, ByVal PageTitle As String, ByVal H1Header As String, ByVal AltTag As String, ByVal HeaderDescription As String, ByVal Domain As WebDomain)
        ' Only one content row is allowed per location, language and domain; a second add throws.
        ' LocationName is copied from the Location object rather than passed in. The row stays
        ' pending until SaveChanges.
        Dim LocationContent As LocationContent = Me.GetLocationContent(Location, Language, Domain.DomainCode)
        If LocationContent Is Nothing Then

            Dim drLocationContent As LocationDataSet.tblLocationContentRow = Me.MyLocationData.tblLocationContent.NewtblLocationContentRow
            drLocationContent.LocationCode = Location.LocationCode
            drLocationContent.LanguageCode = Language.LanguageCode
            drLocationContent.LocationName = Location.LocationName
            drLocationContent.AboutLocation = AboutLocation
            drLocationContent.Addr1 = AddressLine1
            drLocationContent.Addr2 = AddressLine2
            drLocationContent.Addr3 = AddressLine3
            drLocationContent.MetaKeywords = MetaKeyword
            drLocationContent.MetaContents = MetaContent
            drLocationContent.PageTitle = PageTitle
            drLocationContent.HeaderDescription = HeaderDescription
            drLocationContent.AltTag = AltTag
            drLocationContent.Header = H1Header
            drLocationContent.DomainCode = Domain.DomainCode
            Me.MyLocationData.tblLocationContent.Rows.Add(drLocationContent)

        Else
            Throw New System.Exception("This Location Content record has already existed.")
        End If
    End Sub
    ''' <summary>
    ''' Linear scan matching location code, language and domain code; it returns the first hit
    ''' wrapped, or Nothing.
    ''' </summary>
    Public Function GetLocationContent(ByVal Location As Location, ByVal Language As Language, ByVal DomainCode As Integer) As LocationContent

        Dim drLocationContent As LocationDataSet.tblLocationContentRow
        For Each drLocationContent In Me.MyLocationData.tblLocationContent.Rows()
            If drLocationContent.LocationCode = Location.LocationCode And _
            drLocationContent.LanguageCode = Language.LanguageCode And _
            DomainCode = drLocationContent.DomainCode Then
                Return New LocationContent(drLocationContent)
            End If
        Next
        Return Nothing

    End Function

    Public Function GetLocation(ByVal LocationCode As String) As Location
        Dim drLocation As LocationDataSet.tblLocationRow
        For Each drLocation In Me.MyLocationData.tblLocation.Rows()
            ' Same trimmed, case-insensitive code match as GetCountry. The location is wrapped
            ' with English and the literal domain code 1, not CurrentDomain.
            If drLocation.LocationCode.Trim.ToUpper = LocationCode.Trim.ToUpper Then
                Return New Location(drLocation, LanguageCode.ENG, 1)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "Menu1"
    ' Menu -----------------------------------------

    Public Function GetMenu1(ByVal Menu1ID As Integer) As MenuList1
        Dim dr As CMSDataSet.tblMenuList1Row
        ' The loop body returns on its first pass, so the result is the first matching menu row,
        ' or Nothing when none match.
        Dim drs() As DataRow = Me.MyCMSData.tblMenuList1.Select("MenuList1ID =" & Menu1ID)
        Dim i As Integer = 0
        While i < drs.Length
            dr = drs(i)
            Return New MenuList1(dr)
        End While
        Return Nothing
    End Function
#End Region

#Region "SecurityGroup"
    ' SecurityGroup -----------------------------------------

#End Region

#Region "SecurityMatrix1"
    ' SecurityMatrix1 -----------------------------------------

    Public Function GetSecurityMatrix1(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer) As SecurityMatrix1
        Dim dr As CMSDataSet.tblSecurityMatrix1Row
        ' First row for this group and menu pair, or Nothing. AddSecurityMatrix1 and
        ' RemoveSecurityMatrix1 use it to test whether the pair exists.
        Dim drs() As DataRow = Me.MyCMSData.tblSecurityMatrix1.Select("SecurityGroupID =" & SecurityGroupID & " AND MenuList1ID =" & MenuList1ID)
        Dim i As Integer = 0
        While i < drs.Length
            dr = drs(i)
            Return New SecurityMatrix1(dr)
        End While
        Return Nothing
    End Function
#End Region

#Region "SecurityMatrix2"
    ' SecurityMatrix2 -----------------------------------------

    Public Function GetSecurityMatrix2(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer) As SecurityMatrix2
        Dim dr As CMSDataSet.tblSecurityMatrix2Row
        ' Same first-match pattern as GetSecurityMatrix1, with the second-level menu ID added to
        ' the filter.
        Dim drs() As DataRow = Me.MyCMSData.tblSecurityMatrix2.Select( _
            "SecurityGroupID =" & SecurityGroupID & _
            " AND MenuList1ID =" & MenuList1ID & _
            " AND MenuList2ID =" & MenuList2ID)
        Dim i As Integer = 0
        While i < drs.Length
            dr = drs(i)
            Return New SecurityMatrix2(dr)
        End While
        Return Nothing
    End Function
#End Region

#Region "SecurityMatrix3"
    ' SecurityMatrix3 -----------------------------------------

    Public Function GetSecurityMatrix3(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer, ByVal MenuList3ID As Integer) As SecurityMatrix3
        Dim dr As CMSDataSet.tblSecurityMatrix3Row
        ' Same first-match pattern again, keyed on the group and all three menu levels.
        Dim drs() As DataRow = Me.MyCMSData.tblSecurityMatrix3.Select( _
            "SecurityGroupID =" & SecurityGroupID & _
            " AND MenuList1ID =" & MenuList1ID & _
            " AND MenuList2ID =" & MenuList2ID & _
            " AND MenuList3ID =" & MenuList3ID)
        Dim i As Integer = 0
        While i < drs.Length
            dr = drs(i)
            Return New SecurityMatrix3(dr)
        End While
        Return Nothing
    End Function
    Public Sub AddSecurityMatrix1(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer)
        ' Does nothing if the pair already exists, so repeated calls leave one row. The new row
        ' stays pending until SaveChanges.
        If Me.GetSecurityMatrix1(SecurityGroupID, MenuList1ID) Is Nothing Then
            Dim dr As CMSDataSet.tblSecurityMatrix1Row
            dr = Me.MyCMSData.tblSecurityMatrix1.NewtblSecurityMatrix1Row
            dr.SecurityGroupID = SecurityGroupID
            dr.MenuList1ID = MenuList1ID
            Me.MyCMSData.tblSecurityMatrix1.Rows.Add(dr)
        Else
            Return
        End If
    End Sub
    Public Sub AddSecurityMatrix2(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer)
        ' Adds the row only when no row with these three keys exists; otherwise it returns without
        ' change.
        If Me.GetSecurityMatrix2(SecurityGroupID, MenuList1ID, MenuList2ID) Is Nothing Then
            Dim dr As CMSDataSet.tblSecurityMatrix2Row
            dr = Me.MyCMSData.tblSecurityMatrix2.NewtblSecurityMatrix2Row
            dr.SecurityGroupID = SecurityGroupID
            dr.MenuList1ID = MenuList1ID
            dr.MenuList2ID = MenuList2ID
            Me.MyCMSData.tblSecurityMatrix2.Rows.Add(dr)
        Else
            Return
        End If
    End Sub
    Public Sub AddSecurityMatrix3(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer, ByVal MenuList3ID As Integer)
        ' Adds the row only when no row with these four keys exists; otherwise it returns without
        ' change.
        If Me.GetSecurityMatrix3(SecurityGroupID, MenuList1ID, MenuList2ID, MenuList3ID) Is Nothing Then
            Dim dr As CMSDataSet.tblSecurityMatrix3Row
            dr = Me.MyCMSData.tblSecurityMatrix3.NewtblSecurityMatrix3Row
            dr.SecurityGroupID = SecurityGroupID
            dr.MenuList1ID = MenuList1ID
            dr.MenuList2ID = MenuList2ID
            dr.MenuList3ID = MenuList3ID
            Me.MyCMSData.tblSecurityMatrix3.Rows.Add(dr)
        Else
            Return
        End If
    End Sub
#End Region

#Region "SecurityMatrix1"
    ' SecurityMatrix1 -----------------------------------------

    Public Sub RemoveSecurityMatrix1(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer)
        ' Does nothing when no row exists. Otherwise it marks every row with this group and menu
        ' as deleted, and SaveChanges sends the deletes.
        If Me.GetSecurityMatrix1(SecurityGroupID, MenuList1ID) Is Nothing Then
            Exit Sub
        End If
        Dim dr As CMSDataSet.tblSecurityMatrix1Row
        Dim drs() As DataRow = Me.MyCMSData.tblSecurityMatrix1.Select("SecurityGroupID =" & SecurityGroupID & " AND MenuList1ID =" & MenuList1ID)
        For i As Integer = 0 To drs.Length - 1
            dr = drs(i)
            dr.Delete()
        Next
    End Sub
#End Region

#Region "SecurityMatrix2"
    ' SecurityMatrix2 -----------------------------------------

    Public Sub RemoveSecurityMatrix2(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer)
        ' Same as RemoveSecurityMatrix1, keyed on three IDs.
        If Me.GetSecurityMatrix2(SecurityGroupID, MenuList1ID, MenuList2ID) Is Nothing Then
            Exit Sub
        End If
        Dim dr As CMSDataSet.tblSecurityMatrix2Row
        Dim drs() As DataRow = Me.MyCMSData.tblSecurityMatrix2.Select( _
            "SecurityGroupID =" & SecurityGroupID & _
            " AND MenuList1ID =" & MenuList1ID & _
            " AND MenuList2ID =" & MenuList2ID)
        For i As Integer = 0 To drs.Length - 1
            dr = drs(i)
            dr.Delete()
        Next
    End Sub
#End Region

#Region "SecurityMatrix3"
    ' SecurityMatrix3 -----------------------------------------

    Public Sub RemoveSecurityMatrix3(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer, ByVal MenuList3ID As Integer)
        ' Same as RemoveSecurityMatrix1, keyed on four IDs.
        If Me.GetSecurityMatrix3(SecurityGroupID, MenuList1ID, MenuList2ID, MenuList3ID) Is Nothing Then
            Exit Sub
        End If
        Dim dr As CMSDataSet.tblSecurityMatrix3Row
        Dim drs() As DataRow = Me.MyCMSData.tblSecurityMatrix3.Select( _
            "SecurityGroupID =" & SecurityGroupID & _
            " AND MenuList1ID =" & MenuList1ID & _
            " AND MenuList2ID =" & MenuList2ID & _
            " AND MenuList3ID =" & MenuList3ID)
        For i As Integer = 0 To drs.Length - 1
            dr = drs(i)
            dr.Delete()
        Next
    End Sub
#End Region
#Region "Module (Template)"
    'Module (Template)
    Public Sub AddModule(ByVal ModuleName As String, ByVal Description As String)
        ' ModuleID is not assigned here. The row is saved at once through SaveChanges, along with
        ' every other pending edit.
        Dim drModule As ContentDataSet.tblModuleRow = Me.MyContents.tblModule.NewtblModuleRow
        drModule.ModuleName = ModuleName
        drModule.Description = Description
        Me.MyContents.tblModule.Rows.Add(drModule)
        Call Me.SaveChanges()
    End Sub
    ''' <summary>
    ''' Returns the highest ModuleID as it is, without adding one, and 0 when there are no modules.
    ''' </summary>
    Public Function GetLastModuleID() As Integer
        Dim ID As Integer = 0
        Dim dr As ContentDataSet.tblModuleRow
        Dim drs() As DataRow = Me.MyContents.tblModule.Select()
        For i As Integer = 0 To drs.Length - 1
            dr = DirectCast(drs(i), ContentDataSet.tblModuleRow)
            If dr.ModuleID > ID Then
                ID = dr.ModuleID
            End If
        Next
        Return ID
    End Function
    Public Function GetAllModule() As DataView
        Dim view As DataView
        view = New DataView(Me.MyContents.tblModule)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        Return view
    End Function
    Public Sub AddModuleOnDomain(ByVal ModuleID As Integer, ByVal DomainCode As Integer)
        ' Adds the link only if no row for this module and domain exists, so repeated calls have
        ' no effect. The row stays pending until SaveChanges.
        Dim drModuleOnDomain As ContentDataSet.tblModuleOnDomainRow = Me.GetModuleOnDomain(ModuleID, DomainCode)
        If drModuleOnDomain Is Nothing Then
            drModuleOnDomain = Me.MyContents.tblModuleOnDomain.NewtblModuleOnDomainRow
            drModuleOnDomain.ModuleID = ModuleID
            drModuleOnDomain.DomainCode = DomainCode
            Me.MyContents.tblModuleOnDomain.Rows.Add(drModuleOnDomain)
        End If
    End Sub
    ''' <summary>
    ''' Scans all link rows and returns the first one with this module and domain, or Nothing.
    ''' </summary>
    Private Function GetModuleOnDomain(ByVal ModuleID As Integer, ByVal DomainCode As Integer) As ContentDataSet.tblModuleOnDomainRow
        Dim drModuleOnDomain As ContentDataSet.tblModuleOnDomainRow
        For Each drModuleOnDomain In Me.MyContents.tblModuleOnDomain.Rows()
            If drModuleOnDomain.ModuleID = ModuleID And _
            DomainCode = drModuleOnDomain.DomainCode Then
                Return drModuleOnDomain
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllModuleOnDomain(Optional ByVal ModuleID As Integer = 0, Optional ByVal DomainCode As Integer = 0) As DataView
        Dim view As DataView
        view = New DataView(Me.MyContents.tblModuleOnDomain)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' A zero argument means no filter on that column. ModuleID 3 with DomainCode 0 filters
        ' "ModuleID = 3"; both zero return the unfiltered view.
        If Not ModuleID = 0 And Not DomainCode = 0 Then
            view.RowFilter = "ModuleID = " & ModuleID & " AND DomainCode =" & DomainCode
        ElseIf Not ModuleID = 0 And DomainCode = 0 Then
            view.RowFilter = "ModuleID = " & ModuleID
        ElseIf DomainCode <> 0 And ModuleID = 0 Then
            view.RowFilter = "DomainCode =" & DomainCode
        Else : Return view
        End If
        Return view
    End Function
#End Region
#Region "Module Item"
    'Module Item
    Public Sub AddModuleItem(ByVal ModuleTemplate As ModuleTemplate, ByVal Description As String)
        ' Any failure inside is reported as the "already existed" exception, whether it comes from
        ' adding the row, from SaveChanges or from Refresh. The original exception is not
        ' attached.
        Try
            Dim drModItem As ContentDataSet.tblModuleItemRow = Me.MyContents.tblModuleItem.NewtblModuleItemRow
            drModItem.ModuleID = ModuleTemplate.ModuleID
            ' Item IDs are numbered per module, through GetNextModuleItemID.
            drModItem.ModuleItemID = Me.GetNextModuleItemID(ModuleTemplate)
            drModItem.Description = Description
            Me.MyContents.tblModuleItem.Rows.Add(drModItem)
            Call Me.SaveChanges()
            ' Refresh reloads the all-domain content and resets CurrentDomain to the default
            ' domain. A domain chosen through CurrentDomain must therefore be set again
            ' afterwards.
            Refresh()
        Catch ex As Exception
            Throw New System.Exception("The Module Item record has already existed")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the highest item ID within the module plus one. Items 1, 2 and 5 of module 4 give 6,
    ''' and a module with no items gives 1.
    ''' </summary>
    Private Function GetNextModuleItemID(ByVal ModuleTemplate As ModuleTemplate) As Integer
        Dim nextID As Integer = 0
        Dim dr As ContentDataSet.tblModuleItemRow
        Dim drs() As DataRow = Me.MyContents.tblModuleItem.Select("ModuleID =" & ModuleTemplate.ModuleID)
        For i As Integer = 0 To drs.Length - 1
            dr = DirectCast(drs(i), ContentDataSet.tblModuleItemRow)
            If dr.ModuleItemID > nextID Then
                nextID = dr.ModuleItemID
            End If
        Next
        Return nextID + 1
    End Function
    Public Function GetAllModuleItem(Optional ByVal ModuleTemplate As ModuleTemplate = Nothing) As DataView

        Dim view As DataView
        view = New DataView(Me.MyContents.tblModuleItem)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' Without a template the view lists the items of every module.
        If Not ModuleTemplate Is Nothing Then
            view.RowFilter = "ModuleID=" & ModuleTemplate.ModuleID
        End If
        Return view

    End Function
#End Region
#Region "Module Content"
    'Module Content
    Public Sub AddModuleContent(ByVal ModuleItem As ModuleItem, ByVal Language As Language, ByVal WebDomain As WebDomain, ByVal Content As String)
        ' Only one content row is allowed per module item, language and domain; a second add
        ' throws. The row stays pending until SaveChanges.
        Dim drModContent As ContentDataSet.tblModuleContentRow = Me.GetModuleContent(ModuleItem.ModuleID, ModuleItem.ModuleItemID, Language.LanguageCode, WebDomain.DomainCode)
        If drModContent Is Nothing Then

            drModContent = Me.MyContents.tblModuleContent.NewtblModuleContentRow
            drModContent.Content = Content
            drModContent.DomainCode = WebDomain.DomainCode
            drModContent.LanguageCode = Language.LanguageCode
            drModContent.ModuleID = ModuleItem.ModuleID
            drModContent.ModuleItemID = ModuleItem.ModuleItemID
            Me.MyContents.tblModuleContent.Rows.Add(drModContent)

        Else
            Throw New System.Exception("This Module Content record has already existed")
        End If
    End Sub

    ''' <summary>
    ''' Returns the raw row, not a wrapper, so AddModuleContent can use it only to test whether the
    ''' keys exist.
    ''' </summary>
    Private Function GetModuleContent(ByVal ModuleID As Integer, ByVal ModuleItemID As Integer, ByVal LanguageCode As LanguageCode, ByVal DomainCode As Integer) As ContentDataSet.tblModuleContentRow
        Dim drModContent As ContentDataSet.tblModuleContentRow
        For Each drModContent In Me.MyContents.tblModuleContent.Rows()
            If drModContent.ModuleID = ModuleID And _
            ModuleItemID = drModContent.ModuleItemID And _
            drModContent.LanguageCode = LanguageCode And _
            drModContent.DomainCode = DomainCode Then
                Return drModContent
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllModuleContents(ByVal WebDomain As WebDomain, _
    Optional ByVal Language As Language = Nothing, _
    Optional ByVal ModuleTemplate As ModuleTemplate = Nothing, _
    Optional ByVal ModuleItem As ModuleItem = Nothing, _
    Optional ByVal SearchCriteria As String = "") As ModuleContentView

        Dim view As ModuleContentView
        view = New ModuleContentView(Me.MyContents)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False

        ' The filter starts with the domain and adds an AND clause for each argument given. For
        ' domain 2, a template with ModuleID 7 and the default SearchCriteria it becomes
        ' "DomainCode = 2 AND ModuleID =7 AND Content LIKE '%%'".
        Dim rowFilter As String = "DomainCode = " & WebDomain.DomainCode

        If Not Language Is Nothing Then
            rowFilter &= " AND LanguageCode =" & Language.LanguageCode
        End If

        If Not ModuleTemplate Is Nothing Then
            rowFilter &= " AND ModuleID =" & ModuleTemplate.ModuleID
        End If

        If Not ModuleItem Is Nothing Then
            rowFilter &= " AND ModuleItemID =" & ModuleItem.ModuleItemID
        End If

        ' Only Nothing skips the search clause. The default empty string still adds LIKE '%%',
        ' which matches any Content text. Quotes are doubled as in the other search filters.
        If Not SearchCriteria Is Nothing Then
            rowFilter &= " AND Content LIKE '%" & Replace(SearchCriteria, "'", "''") & "%'"
        End If
        view.RowFilter = rowFilter
        Return view

    End Function

    Public Function GetAllModuleContents(ByVal Language As Language, ByVal WebDomain As WebDomain) As ModuleContentView

        Dim view As ModuleContentView
        view = New ModuleContentView(Me.MyContents)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' Sets no RowFilter; filtering by domain and language is left to the view's own WebDomain
        ' and Language properties.
        view.WebDomain = WebDomain
        view.Language = Language
        Return view

    End Function
#End Region
#Region "News"
    'News
    Public Sub AddNews(ByVal Domain As WebDomain, ByVal language As Language, ByVal NewsTitle As String, ByVal NewsName As String, ByVal NewsDesc As String, ByVal GreyBoxDesc As String, ByVal status As Boolean, ByVal idx As Short)
        Dim dr As ContentDataSet.tblNewsRow
        ' No duplicate check, and idx comes from the caller, for example from GetNextNewsIndex.
        ' The row stays pending until SaveChanges.
        dr = Me.MyContents.tblNews.NewtblNewsRow
        dr.DomainCode = Domain.DomainCode
        dr.LanguageCode = language.LanguageCode
        dr.NewsTitle = NewsTitle
        dr.NewsName = NewsName
        dr.NewsDescription = NewsDesc
        dr.GreyBoxDescription = GreyBoxDesc
        dr.Status = status
        dr.Idx = idx
        Me.MyContents.tblNews.Rows.Add(dr)
    End Sub
    Public Function GetAllNews(ByVal Language As Language, ByVal WebDomain As WebDomain) As DataView
        Dim view As DataView
        view = New DataView(Me.MyContents.tblNews)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' News of one language on one domain, for example "LanguageCode =1 AND DomainCode =2".
        view.RowFilter = "LanguageCode =" & Language.LanguageCode & " AND DomainCode =" & WebDomain.DomainCode
        Return view
    End Function
    ''' <summary>
    ''' Returns the highest Idx among news of this domain and language, plus one. Idx 1 to 4 give 5,
    ''' and none gives 1.
    ''' </summary>
    Public Function GetNextNewsIndex(ByVal DomainCode As Integer, ByVal LanguageCode As Integer) As Integer
        Dim nextIdx As Integer = 0
        Dim dr As ContentDataSet.tblNewsRow
        Dim drs() As DataRow = Me.MyContents.tblNews.Select("DomainCode=" & DomainCode & " AND LanguageCode=" & LanguageCode)
        For i As Integer = 0 To drs.Length - 1
            dr = drs(i)
            If dr.Idx > nextIdx Then
                nextIdx = dr.Idx
            End If
        Next
        Return nextIdx + 1
    End Function
#End Region
#Region "PageTemplate"
    '-------PageTemplate------------
    Public Sub AddPage(ByVal PageName As String, ByVal Description As String)

        ' PageID is not assigned here; the page is saved at once through SaveChanges.
        Dim drPage As ContentDataSet.tblPageRow = Me.MyContents.tblPage.NewtblPageRow
        drPage.PageName = PageName
        drPage.Description = Description
        Me.MyContents.tblPage.Rows.Add(drPage)
        Call Me.SaveChanges()

    End Sub
    Public Function GetAllPages() As DataView

        Dim view As DataView
        ' Read-only view of every page row, whatever the domain.
        view = New DataView(Me.MyContents.tblPage)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        Return view

    End Function
#End Region
#Region "Page Content"
    'PageContents
    Public Sub AddPageContent(ByVal PageTemplate As PageTemplate, ByVal Language As Language, ByVal WebDomain As WebDomain, ByVal Description As String, ByVal PageTitle As String, ByVal MetaKeywords As String, ByVal MetaContent As String, ByVal HeaderDescription As String, ByVal LinkDescription As String, ByVal SEOName As String, ByVal PostbackURL As String, ByVal FooterDescription As String)

        ' Only one content row is allowed per page, language and domain; a second add throws. The
        ' row stays pending until SaveChanges.
        Dim PageContent As PageContent = Me.GetPageContent(PageTemplate, Language, WebDomain)
        If PageContent Is Nothing Then
            Dim drPageContent As ContentDataSet.tblPageContentRow = Me.MyContents.tblPageContent.NewtblPageContentRow
            drPageContent.PageID = PageTemplate.PageID
            drPageContent.LanguageCode = Language.LanguageCode
            drPageContent.DomainCode = WebDomain.DomainCode
            drPageContent.Description = Description
            drPageContent.PageTitle = PageTitle
            drPageContent.MetaKeywords = MetaKeywords
            drPageContent.MetaContent = MetaContent
            drPageContent.HeaderDescription = HeaderDescription
            drPageContent.LinkDescription = LinkDescription
            drPageContent.SEOName = SEOName
            drPageContent.PostbackURL = PostbackURL
            drPageContent.FooterDescription = FooterDescription
            Me.MyContents.tblPageContent.Rows.Add(drPageContent)
        Else
            Throw New System.Exception("The Page Content record has already existed")
        End If

    End Sub

    ''' <summary>
    ''' Wraps the first content row matching page, language and domain, or returns Nothing.
    ''' </summary>
    Public Function GetPageContent(ByVal PageTemplate As PageTemplate, ByVal Language As Language, ByVal WebDomain As WebDomain) As PageContent
        Dim drPageContent As ContentDataSet.tblPageContentRow
        For Each drPageContent In Me.MyContents.tblPageContent.Rows()
            If drPageContent.PageID = PageTemplate.PageID And _
            drPageContent.LanguageCode = Language.LanguageCode And _
            drPageContent.DomainCode = WebDomain.DomainCode Then
                Return New PageContent(drPageContent)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllPageContents(ByVal Language As Language) As DataView

        Dim view As DataView
        view = New DataView(Me.MyContents.tblPageContent)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' The domain comes from CurrentDomain, which must be set. The two-argument overload takes
        ' the domain explicitly.
        view.RowFilter = "LanguageCode=" & Language.LanguageCode & " AND DomainCode=" & Me.CurrentDomain.DomainCode
        Return view
    End Function
#End Region
#Region "City And Country On Domain Ordering"
    Public Function GetCityOnDomainList(ByVal Domain As WebDomain, ByVal language As Language) As DataView
        Dim view As DataView
        view = New DataView(Me.MyLocationData.tblCityOnDomain)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' City ordering rows for one language on one domain.
        view.RowFilter = "LanguageCode=" & language.LanguageCode & " AND DomainCode=" & Domain.DomainCode
        Return view
    End Function
    Public Function GetCountryOnDomainList(ByVal Domain As WebDomain, ByVal language As Language) As DataView
        Dim view As DataView
        view = New DataView(Me.MyLocationData.tblCountryOnDomain)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' Country rows for one language on one domain.
        view.RowFilter = "LanguageCode=" & language.LanguageCode & " AND DomainCode=" & Domain.DomainCode
        Return view
    End Function
    Public Function GetLocationOnDomainList(Optional ByVal Domain As WebDomain = Nothing) As DataView
        Dim view As DataView
        view = New DataView(Me.MyLocationData.tblLocationOnDomain)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' With no domain given, the view covers every domain's location links.
        If Not Domain Is Nothing Then
            view.RowFilter = "DomainCode=" & Domain.DomainCode
        End If
        Return view
    End Function
#End Region
#Region "Page Footer On Domain"

    Public Sub AddFooterOnDomainContent(ByVal Page As PageTemplate, ByVal WebDomain As WebDomain, ByVal LinkURL As String, ByVal LinkDesciption As String, ByVal LinkTag As String)

        ' Only one footer row is allowed per page and domain; a second add throws. The row stays
        ' pending until SaveChanges.
        Dim FooterOnDomain As ContentDataSet.tblPageFooterOnDomainRow = Me.GetFooterOnDomainContent(Page, WebDomain)
        If FooterOnDomain Is Nothing Then
            FooterOnDomain = Me.MyContents.tblPageFooterOnDomain.NewtblPageFooterOnDomainRow
            FooterOnDomain.PageID = Page.PageID
            FooterOnDomain.DomainCode = WebDomain.DomainCode
            FooterOnDomain.LinkDescription = LinkDesciption
            FooterOnDomain.LinkTag = LinkTag
            FooterOnDomain.LinkURL = LinkURL
            ' Idx is counted per page across all domains. If page 5 already has footer rows with
            ' Idx 1 and 2 on two domains, a third domain gets 3.
            FooterOnDomain.Idx = Me.GetNextFooterOnDomainIndex(Page)
            Me.MyContents.tblPageFooterOnDomain.Rows.Add(FooterOnDomain)

        Else
            Throw New System.Exception("This Page Footer On Domain Content record has already existed")
        End If

    End Sub

    ''' <summary>
    ''' Scans all footer rows and returns the raw row for this page and domain, or Nothing.
    ''' </summary>
    Private Function GetFooterOnDomainContent(ByVal Page As PageTemplate, ByVal WebDomain As WebDomain) As ContentDataSet.tblPageFooterOnDomainRow
        Dim FooterOnDomain As ContentDataSet.tblPageFooterOnDomainRow
        For Each FooterOnDomain In Me.MyContents.tblPageFooterOnDomain.Rows()
            If FooterOnDomain.PageID = Page.PageID And _
            FooterOnDomain.DomainCode = WebDomain.DomainCode Then
                Return FooterOnDomain
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the highest footer Idx of the page plus one. A page with no footer rows gives 1.
    ''' </summary>
    Public Function GetNextFooterOnDomainIndex(ByVal Page As PageTemplate) As Integer
        Dim nextIdx As Integer = 0
        Dim FooterOnDomain As ContentDataSet.tblPageFooterOnDomainRow
        Dim drs() As DataRow = Me.MyContents.tblPageFooterOnDomain.Select("PageID=" & Page.PageID)
        For i As Integer = 0 To drs.Length - 1
            FooterOnDomain = DirectCast(drs(i), ContentDataSet.tblPageFooterOnDomainRow)
            If FooterOnDomain.Idx > nextIdx Then
                nextIdx = FooterOnDomain.Idx
            End If
        Next
        Return nextIdx + 1
    End Function
    Public Function GetFooterOnDomainContent(ByVal PageID As Integer) As DataView
        Dim view As DataView
        view = New DataView(Me.MyContents.tblPageFooterOnDomain)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' Footer rows of one page on every domain.
        view.RowFilter = "PageID=" & PageID
        Return view
    End Function

    Public Sub RemoveFooterOnDomainContent(ByVal PageID As Integer, ByVal DomainCode As Integer)
        'Using the appropriate main dataset and the appropriate table build a query to remove the appropriate content record.
        'It removes only one record from this table as it is ONLY called by RemoveContentRecord method within 
        'the content UI
        Dim dr As ContentDataSet.tblPageFooterOnDomainRow
        For Each dr In Me.MyContents.tblPageFooterOnDomain.Select()
            If dr.PageID = PageID And dr.DomainCode = DomainCode Then
                ' Delete marks the row, so SaveChanges sends the delete to the server. Select
                ' leaves out rows already marked, whose values can no longer be read.
                dr.Delete()
                Exit Sub
            End If
        Next

    End Sub

#End Region
#Region "Virtual Product"
    'Virtual Product
    Public Sub AddVirtualProduct(ByVal ItemID As String, ByVal Description As String)
        Dim drProduct As ProductDataSet.tblVirtualProductRow = Me.MyProductData.tblVirtualProduct.NewtblVirtualProductRow
        ' ProductCode is one above the highest existing code. OfferExtension always starts False,
        ' and the product is saved at once.
        drProduct.ProductCode = Me.GetNextProductCode
        drProduct.ItemID = ItemID
        drProduct.Description = Description
        drProduct.OfferExtension = False
        Me.MyProductData.tblVirtualProduct.Rows.Add(drProduct)
        Call Me.SaveChanges()
    End Sub
    ''' <summary>
    ''' Reads MyProductData, so it may trigger the first product fetch. Codes 10 and 12 give 13, and
    ''' no products give 1.
    ''' </summary>
    Public Function GetNextProductCode() As Integer
        Dim ID As Integer = 0
        Dim dr As ProductDataSet.tblVirtualProductRow
        Dim drs() As DataRow = Me.MyProductData.tblVirtualProduct.Select()
        For i As Integer = 0 To drs.Length - 1
            dr = DirectCast(drs(i), ProductDataSet.tblVirtualProductRow)
            If dr.ProductCode > ID Then
                ID = dr.ProductCode
            End If
        Next
        Return ID + 1
    End Function
    Public Function GetAllProducts() As DataView
        Dim view As DataView
        view = New DataView(Me.MyProductData.tblVirtualProduct)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        Return view
    End Function
#End Region

#Region "Virtual Product Content"
    'Virtual Product Content
    Public Sub AddVirtualProductContent(ByVal Product As VirtualProduct, ByVal Language As Language, ByVal Content As String, ByVal VersionNo As String)

        ' Only one content row is allowed per product, language and version string; a second add
        ' throws. The row stays pending until SaveChanges.
        Dim drProductContent As VirtualProductContent = Me.GetVirtualProductContent(Product, Language, VersionNo)
        If drProductContent Is Nothing Then
            Dim dr As ProductDataSet.tblVirtualProductContentRow = Me.MyProductData.tblVirtualProductContent.NewtblVirtualProductContentRow
            dr.ProductCode = Product.ProductCode
            dr.LanguageCode = Language.LanguageCode
            dr.ProductName = Content
            ' An empty or Nothing VersionNo leaves the column at its default instead of storing an
            ' empty string.
            If Not String.IsNullOrEmpty(VersionNo) Then
                dr.VersionNo = VersionNo
            End If

            Me.MyProductData.tblVirtualProductContent.Rows.Add(dr)
        Else
            Throw New System.Exception("This Virtual Product Content record has already existed")
        End If

    End Sub
    Public Function GetVirtualProductContent(ByVal Product As VirtualProduct, ByVal Language As Language, ByVal VersionNo As String) As VirtualProductContent
        Dim dr As ProductDataSet.tblVirtualProductContentRow
        For Each dr In Me.MyProductData.tblVirtualProductContent.Rows()
            ' Versions are compared as strings, using the row's VersionNo converted with ToString.
            If dr.ProductCode = Product.ProductCode And Language.LanguageCode = dr.LanguageCode And _
            VersionNo = dr.VersionNo.ToString Then
                Return New VirtualProductContent(dr)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllProductContents(ByVal Language As Language, Optional ByVal VersionNo As String = "") As DataView
        ' An empty argument, or the version already in use, keeps the cached product set. Any
        ' other version drops the set and stores the new VersionNo, so the MyProductData read
        ' below fetches that version. Unsaved edits in the dropped set are not sent.
        If String.IsNullOrEmpty(VersionNo) OrElse Me.VersionNo = VersionNo Then
        Else
            _MyProducts = Nothing
            Me.VersionNo = VersionNo
        End If

        Dim view As DataView
        view = New DataView(Me.MyProductData.tblVirtualProductContent)
        view.AllowDelete = False
        ' Editing is allowed so a bound grid can change product names in place. These edits are
        ' sent by SaveChanges.
        view.AllowEdit = True
        view.AllowNew = False
        view.RowFilter = "LanguageCode=" & Language.LanguageCode
        Return view
    End Function
#End Region

#Region "SecurityGroup"
    ' SecurityGroup -----------------------------------------
    Public Sub AddSecurityGroup(ByVal Name As String, ByVal Description As String)

        Dim dr As CMSDataSet.tblSecurityGroupRow
        ' The row stays pending until SaveChanges, and SecurityGroupList does not pick it up.
        dr = Me.MyCMSData.tblSecurityGroup.NewtblSecurityGroupRow
        dr.SecurityGroupName = Name
        dr.Description = Description
        Me.MyCMSData.tblSecurityGroup.Rows.Add(dr)

    End Sub
    Public Function GetAllSecurityGroup() As DataView

        Dim view As DataView
        view = New DataView(Me.MyCMSData.tblSecurityGroup)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        Return view

    End Function
    Public Function GetSecurityGroup(ByVal SecurityGroupID As Integer) As SecurityGroup
        ' Takes the first row for the ID. If no group has that ID, indexing the empty result
        ' throws IndexOutOfRangeException.
        Return New SecurityGroup(CType(Me.MyCMSData.tblSecurityGroup.Select("SecurityGroupID =" & SecurityGroupID)(0), CMSDataSet.tblSecurityGroupRow))
    End Function
#End Region

#Region "SmartOffice"
    Public Sub AddSmartOffice(ByVal ProductName As String, ByVal ImageFileName As String, ByVal Idx As Integer)
        ' Idx comes from the caller, for example from GetNextSOIndex. The row is saved at once.
        Dim drSmartOffice As SmartOfficeDataSet.tblSmartOfficeRow = Me.MySmartOfficeData.tblSmartOffice.NewtblSmartOfficeRow
        drSmartOffice.ProductName = ProductName
        drSmartOffice.ImageFileName = ImageFileName
        drSmartOffice.Idx = Idx
        Me.MySmartOfficeData.tblSmartOffice.Rows.Add(drSmartOffice)
        Call Me.SaveChanges()
        ' Refresh also resets CurrentDomain to the default domain and reloads the content set.
        Call Me.Refresh()
    End Sub
    ''' <summary>
    ''' Returns the highest Idx across all smart office rows, plus one, and 1 for an empty table.
    ''' </summary>
    Public Function GetNextSOIndex() As Integer
        Dim nextIdx As Integer = 0
        Dim dr As SmartOfficeDataSet.tblSmartOfficeRow
        Dim drs() As DataRow = Me.MySmartOfficeData.tblSmartOffice.Select()
        For i As Integer = 0 To drs.Length - 1
            dr = DirectCast(drs(i), SmartOfficeDataSet.tblSmartOfficeRow)
            If dr.Idx > nextIdx Then
                nextIdx = dr.Idx
            End If
        Next
        Return nextIdx + 1
    End Function
    ''' <summary>
    ''' Grid overload. It accepts only a DataRowView over a smart office row, then wraps the first
    ''' cached row with the same SOProductID.
    ''' </summary>
    Public Function GetSmartOffice(ByVal RowInGrid As Object) As SmartOffice
        If Not TypeOf RowInGrid Is DataRowView Then
            Return Nothing
        End If
        If Not TypeOf DirectCast(RowInGrid, DataRowView).Row Is SmartOfficeDataSet.tblSmartOfficeRow Then
            Return Nothing
        End If
        Dim drSO As SmartOfficeDataSet.tblSmartOfficeRow = DirectCast(DirectCast(RowInGrid, DataRowView).Row, SmartOfficeDataSet.tblSmartOfficeRow)
        Dim drO As SmartOfficeDataSet.tblSmartOfficeRow
        Dim drs() As DataRow = Me.MySmartOfficeData.tblSmartOffice.Select("")
        For i As Integer = 0 To drs.Length - 1
            drO = drs(i)
            If drO.SOProductID = drSO.SOProductID Then
                Return New SmartOffice(drO)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllSmartOffice() As DataView
        Dim view As DataView
        view = New DataView(Me.MySmartOfficeData.tblSmartOffice)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        Return view
    End Function
    'SmartOfficeContent
    Public Sub AddSmartOfficeContent(ByVal SmartOffice As SmartOffice, ByVal Language As Language, _
    ByVal Title As String, ByVal Content As String, ByVal ImageAltTag As String, ByVal Domain As WebDomain)
        ' Only one content row is allowed per product, language and domain; a second add throws.
        ' The row stays pending until SaveChanges.
        Dim SmartOfficeContent As SmartOfficeContent = Me.GetSmartOfficeContent(SmartOffice, Language, Domain)
        If SmartOfficeContent Is Nothing Then
            Dim dr As SmartOfficeDataSet.tblSmartOfficeContentRow = Me.MySmartOfficeData.tblSmartOfficeContent.NewtblSmartOfficeContentRow
            dr.SOProductID = SmartOffice.SOProductID
            dr.LanguageCode = Language.LanguageCode
            dr.Title = Title
            dr.Content = Content
            dr.ImageAltTag = ImageAltTag
            dr.DomainCode = Domain.DomainCode
            Me.MySmartOfficeData.tblSmartOfficeContent.Rows.Add(dr)
        Else
            Throw New System.Exception("The Smart Office Content record has already existed")
        End If
    End Sub

    ''' <summary>
    ''' Wraps the first content row matching product, language and domain, or returns Nothing.
    ''' </summary>
    Public Function GetSmartOfficeContent(ByVal SmartOffice As SmartOffice, ByVal Language As Language, ByVal domain As WebDomain) As SmartOfficeContent

        Dim drSmartOfficeContent As SmartOfficeDataSet.tblSmartOfficeContentRow
        For Each drSmartOfficeContent In Me.MySmartOfficeData.tblSmartOfficeContent.Rows()
            If drSmartOfficeContent.SOProductID = SmartOffice.SOProductID And _
            Language.LanguageCode = drSmartOfficeContent.LanguageCode And _
            drSmartOfficeContent.DomainCode = domain.DomainCode Then
                Return New SmartOfficeContent(drSmartOfficeContent)
            End If
        Next
        Return Nothing

    End Function
    ''' <summary>
    ''' This Method is considered as Obselete since SmartOffice content depends on webdomain 
    ''' it previously depends on webdomain but now only depends on Language
    ''' </summary>
    ''' <param name="Language"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAllSmartOfficeContents(ByVal Language As Language) As DataView
        Dim view As DataView
        view = New DataView(Me.MySmartOfficeData.tblSmartOfficeContent)
        view.AllowDelete = False
        view.AllowEdit = True
        view.AllowNew = False
        ' Filters on language only, so rows of every domain appear. Edits made through the view
        ' are sent by SaveChanges.
        view.RowFilter = "LanguageCode=" & Language.LanguageCode
        Return view
    End Function
    ''' <summary>
    ''' Domain-aware overload: language and domain both filter the view, and it stays editable.
    ''' </summary>
    Public Function GetAllSmartOfficeContents(ByVal Language As Language, ByVal Domain As WebDomain) As DataView
        Dim view As DataView
        view = New DataView(Me.MySmartOfficeData.tblSmartOfficeContent)
        view.AllowDelete = False
        view.AllowEdit = True
        view.AllowNew = False
        view.RowFilter = "LanguageCode=" & Language.LanguageCode & "AND DomainCode=" & Domain.DomainCode
        Return view
    End Function
#End Region
#Region "Tab"
    '----------Menu Tab
    Public Sub AddTab(ByVal Page As PageTemplate, ByVal Description As String, ByVal LinkToPage As PageTemplate, ByVal Status As Boolean)
        ' Idx is the next number within the page. LinkToPage must not be Nothing, because its
        ' PageID becomes TabLinkToPageID. The tab is saved at once.
        Dim dr As ContentDataSet.tblTabRow = Me.MyContents.tblTab.NewtblTabRow
        dr.PageID = Page.PageID
        dr.Idx = Me.GetNextTabIndex(Page.PageID)
        dr.Description = Description
        dr.TabLinkToPageID = LinkToPage.PageID
        dr.Status = Status
        Me.MyContents.tblTab.Rows.Add(dr)
        Call Me.SaveChanges()
    End Sub
    ''' <summary>
    ''' Returns the highest tab Idx of the page plus one. Tabs 1 to 3 on a page give 4.
    ''' </summary>
    Public Function GetNextTabIndex(ByVal PageID As Integer) As Integer
        Dim nextIdx As Integer = 0
        Dim dr As ContentDataSet.tblTabRow
        Dim drs() As DataRow = Me.MyContents.tblTab.Select("PageID=" & PageID)
        For i As Integer = 0 To drs.Length - 1
            dr = DirectCast(drs(i), ContentDataSet.tblTabRow)
            If dr.Idx > nextIdx Then
                nextIdx = dr.Idx
            End If
        Next
        Return nextIdx + 1
    End Function
#End Region
#Region "Tab Content"
    'Menu Tab Content
    Public Sub AddTabContent(ByVal Tab As Tab, ByVal Language As Language, ByVal WebDomain As WebDomain, ByVal TabName As String, ByVal Content As String, ByVal ContentIncluded As Boolean, ByVal ShowTab As Boolean)

        ' Only one content row is allowed per tab, page, language and domain; a second add throws.
        ' TabImageFilePath starts empty, and the link target is copied from the Tab. The row stays
        ' pending until SaveChanges.
        Dim tabContent As TabContent = Me.GetTabContent(Tab, Language, WebDomain)
        If tabContent Is Nothing Then
            Dim dr As ContentDataSet.tblTabContentRow = Me.MyContents.tblTabContent.NewtblTabContentRow
            dr.TabID = Tab.TabID
            dr.PageID = Tab.PageID
            dr.LanguageCode = Language.LanguageCode
            dr.DomainCode = WebDomain.DomainCode
            dr.TabName = TabName
            dr.Content = Content
            dr.TabImageFilePath = String.Empty
            dr.TabLinkToPageID = Tab.TabLinkToPageID
            dr.ContentIncluded = ContentIncluded
            dr.ShowTab = ShowTab
            Me.MyContents.tblTabContent.Rows.Add(dr)
        Else
            Throw New System.Exception("The Tab Content record has already existed")
        End If

    End Sub
    ''' <summary>
    ''' All four keys must match for a row to be wrapped; otherwise the result is Nothing.
    ''' </summary>
    Public Function GetTabContent(ByVal Tab As Tab, ByVal Language As Language, ByVal WebDomain As WebDomain) As TabContent
        Dim dr As ContentDataSet.tblTabContentRow
        For Each dr In Me.MyContents.tblTabContent.Rows()
            If dr.TabID = Tab.TabID And _
               dr.PageID = Tab.PageID And _
               dr.LanguageCode = Language.LanguageCode And _
               dr.DomainCode = WebDomain.DomainCode Then
                Return New TabContent(dr)
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllTabContents(ByVal Language As Language) As DataView

        Dim view As DataView
        view = New DataView(Me.MyContents.tblTabContent)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' The domain comes from CurrentDomain, which must be set.
        view.RowFilter = "LanguageCode=" & Language.LanguageCode & " AND DomainCode=" & Me.CurrentDomain.DomainCode
        Return view
    End Function
    Public Function GetAllTabContents(ByVal Language As Language, ByVal MyDomain As WebDomain, Optional ByVal PageTemplate As PageTemplate = Nothing, Optional ByVal Tab As Tab = Nothing) As DataView

        Dim view As DataView
        view = New DataView(Me.MyContents.tblTabContent)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' The filter is chosen by which optional arguments are given. Tab is used only when a
        ' PageTemplate is also given; with no page, tab and page are both ignored.
        If PageTemplate Is Nothing Then
            view.RowFilter = "LanguageCode=" & Language.LanguageCode & " AND DomainCode=" & MyDomain.DomainCode
        ElseIf Tab Is Nothing Then
            view.RowFilter = "PageID =" & PageTemplate.PageID & "AND LanguageCode=" & Language.LanguageCode & " AND DomainCode=" & MyDomain.DomainCode
        Else
            view.RowFilter = "PageID =" & PageTemplate.PageID & "AND TabID=" & Tab.TabID & "AND LanguageCode=" & Language.LanguageCode & " AND DomainCode=" & MyDomain.DomainCode
        End If
        Return view

    End Function
#End Region

#Region "CMSUser"
    Public Sub AddCMSUser(ByVal UserName As String, ByVal SecurityGroup As SecurityGroup)
        Dim dr As CMSDataSet.tblCMSUserRow
        ' The user is saved at once, together with any other pending edits.
        dr = Me.MyCMSData.tblCMSUser.NewtblCMSUserRow
        dr.UserName = UserName
        dr.SecurityGroupID = SecurityGroup.SecurityGroupID
        Me.MyCMSData.tblCMSUser.Rows.Add(dr)
        Call Me.SaveChanges()
    End Sub
    Public Function GetAllCMSUser(Optional ByVal SecurityGroupID As Integer = 0) As DataView

        Dim view As DataView
        view = New DataView(Me.MyCMSData.tblCMSUser)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' SecurityGroupID 0 means every user.
        If Not SecurityGroupID = 0 Then
            view.RowFilter = "SecurityGroupID =" & SecurityGroupID
        End If
        Return view

    End Function
    ''' <summary>
    ''' use this to return a dataview of users who might not yet be in CMS but active in their EmailByWebID
    ''' </summary>
    ''' <param name="filter"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAllOTIISCMSUser(Optional ByVal filter As String = "") As DataView
        Dim view As DataView
        ' Each call goes through MyOTIISCMSUserData, which fetches the user view again.
        view = New DataView(Me.MyOTIISCMSUserData.view_OTIISCMSUser)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' The filter is used verbatim as a DataView expression, so the caller must quote and
        ' escape it; invalid syntax throws when RowFilter is set.
        If filter <> "" Then
            view.RowFilter = filter
        End If

        Return view
    End Function
    Public Function GetCMSUser(ByVal Username As String) As CMSUser
        Dim dr As CMSDataSet.tblCMSUserRow
        ' Quotes in the name are doubled for the filter literal. The first matching user is
        ' wrapped, or Nothing is returned.
        Dim drs() As DataRow = Me.MyCMSData.tblCMSUser.Select("UserName ='" & Replace(Username, "'", "''") & "'")
        Dim i As Integer = 0
        While i < drs.Length
            dr = drs(i)
            Return New CMSUser(dr)
        End While
        Return Nothing
    End Function
#End Region

#Region "UserOnDomain"
    Public Sub AddUserOnDomain(ByVal UserName As String, ByVal DomainCode As Integer)
        ' Adds the link only if none exists for this user and domain, so repeated calls have no
        ' effect. The row stays pending until SaveChanges.
        Dim dr As UserOnDomain = Me.GetUserOnDomain(UserName, DomainCode)
        If dr Is Nothing Then
            Dim drUserOnDomain As CMSDataSet.tblUserOnDomainRow
            drUserOnDomain = Me.MyCMSData.tblUserOnDomain.NewtblUserOnDomainRow

            drUserOnDomain.UserName = UserName
            drUserOnDomain.DomainCode = DomainCode

            Me.MyCMSData.tblUserOnDomain.Rows.Add(drUserOnDomain)
        End If
    End Sub
    Public Sub RemoveUserOnDomain(ByVal UserName As String, ByVal DomainCode As Integer)
        ' Does nothing when no link exists. Otherwise it marks every matching row as deleted.
        If Me.GetUserOnDomain(UserName, DomainCode) Is Nothing Then
            Exit Sub
        End If
        Dim drUserOnDomain As CMSDataSet.tblUserOnDomainRow
        Dim drs() As DataRow = Me.MyCMSData.tblUserOnDomain.Select("UserName = '" & Replace(UserName, "'", "''") & "' AND DomainCode = " & DomainCode)
        For i As Integer = 0 To drs.Length - 1
            drUserOnDomain = DirectCast(drs(i), CMSDataSet.tblUserOnDomainRow)
            drUserOnDomain.Delete()
        Next
    End Sub
    Public Function GetAllUserOnDomain(Optional ByVal UserName As String = "", Optional ByVal DomainCode As Integer = 0) As DataView
        Dim view As DataView
        view = New DataView(Me.MyCMSData.tblUserOnDomain)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' An empty UserName or a zero DomainCode means no filter on that column; both empty return
        ' every link.
        If Not UserName = "" And Not DomainCode = 0 Then
            view.RowFilter = "UserName = '" & Replace(UserName, "'", "''") & "' AND DomainCode =" & DomainCode
        ElseIf Not UserName = "" And DomainCode = 0 Then
            view.RowFilter = "UserName = '" & Replace(UserName, "'", "''") & "'"
        ElseIf DomainCode <> 0 And UserName = "" Then
            view.RowFilter = "DomainCode =" & DomainCode
        Else : Return view
        End If
        Return view

    End Function
    Public Function GetUserOnDomain(ByVal UserName As String, ByVal DomainCode As Integer) As UserOnDomain
        Dim drUserOnDomain As CMSDataSet.tblUserOnDomainRow
        ' Select skips rows marked deleted, so a link removed but not yet saved counts as missing
        ' and can be added again.
        For Each drUserOnDomain In Me.MyCMSData.tblUserOnDomain.Select()
            If drUserOnDomain.UserName = UserName And _
            DomainCode = drUserOnDomain.DomainCode Then
                Return New UserOnDomain(drUserOnDomain)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "WebDomain"
    '-------Web Domain
    Public Sub AddWebDomain(ByVal URL As String, ByVal Country As Country, ByVal HottdeskURL As String, ByVal GoogleAcct As String, ByVal FooterLinkText As String, ByVal Description As String, ByVal Active As Boolean, ByVal TitleTag As String, ByVal WebSiteType As WebSiteType)
        ' DomainCode is one above the highest loaded code, and IncEnquiry always starts True.
        ' HottdeskURL is stored in the RentanixURL column. The row goes into whichever content set
        ' MyContents holds and stays pending until SaveChanges.
        Dim dr As ContentDataSet.tblWebDomainRow = Me.MyContents.tblWebDomain.NewtblWebDomainRow
        dr = Me.MyContents.tblWebDomain.NewtblWebDomainRow
        dr.DomainCode = Me.GetNextWebDomainCode
        dr.URL = URL
        dr.CountryCode = Country.CountryCode
        dr.RentanixURL = HottdeskURL
        dr.IncEnquiry = True
        dr.GoogleAcct = GoogleAcct
        dr.FooterLinkText = FooterLinkText
        dr.Description = Description
        dr.Active = Active
        dr.TitleTag = TitleTag
        dr.WebSiteType = WebSiteType
        Me.MyContents.tblWebDomain.AddtblWebDomainRow(dr)
    End Sub
    ''' <summary>
    ''' Counts only the domain rows loaded in MyContents. Codes 1, 2 and 5 give 6.
    ''' </summary>
    Public Function GetNextWebDomainCode() As Integer
        Dim ID As Integer = 0
        Dim dr As ContentDataSet.tblWebDomainRow
        Dim drs() As DataRow = Me.MyContents.tblWebDomain.Select()
        For i As Integer = 0 To drs.Length - 1
            dr = DirectCast(drs(i), ContentDataSet.tblWebDomainRow)
            If dr.DomainCode > ID Then
                ID = dr.DomainCode
            End If
        Next
        Return ID + 1
    End Function

    ''' <summary>
    ''' Returns the raw domain row with this code, or Nothing.
    ''' </summary>
    Private Function GetWebDomain(ByVal DomainCode As Integer) As ContentDataSet.tblWebDomainRow
        Dim dr As ContentDataSet.tblWebDomainRow
        For Each dr In Me.MyContents.tblWebDomain.Rows()
            If dr.DomainCode = DomainCode Then
                Return dr
            End If
        Next
        Return Nothing
    End Function
    Public Function GetAllWebDomain() As DataView
        Dim view As DataView
        ' Read-only view of every loaded domain row.
        view = New DataView(Me.MyContents.tblWebDomain)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        Return view
    End Function
#End Region


#Region "LanguageOnDomain"
    Public Function GetAllLanguageOnDomain(ByVal WebDomain As WebDomain) As DataView

        Dim view As DataView
        view = New DataView(Me.MyContents.tblWebDomainLink)
        view.AllowDelete = False
        view.AllowEdit = False
        view.AllowNew = False
        ' Language links of one domain, read-only.
        view.RowFilter = "DomainCode =" & WebDomain.DomainCode

        Return view

    End Function
    Public Sub AddLanguageOnDomain(ByVal DomainCode As Integer, ByVal LanguageCode As Integer)
        ' Adds the link only if none exists for this domain and language. The row stays pending
        ' until SaveChanges.
        Dim drWebDomainLink As ContentDataSet.tblWebDomainLinkRow = Me.GetLanguageOnDomain(DomainCode, LanguageCode)
        If drWebDomainLink Is Nothing Then
            drWebDomainLink = Me.MyContents.tblWebDomainLink.NewtblWebDomainLinkRow
            drWebDomainLink.DomainCode = DomainCode
            drWebDomainLink.LanguageCode = LanguageCode
            Me.MyContents.tblWebDomainLink.Rows.Add(drWebDomainLink)
        End If
    End Sub
    ''' <summary>
    ''' Scans all link rows and returns the first one with this domain and language, or Nothing.
    ''' </summary>
    Private Function GetLanguageOnDomain(ByVal DomainCode As Integer, ByVal LanguageCode As Integer) As ContentDataSet.tblWebDomainLinkRow
        Dim drWebDomainLink As ContentDataSet.tblWebDomainLinkRow
        For Each drWebDomainLink In Me.MyContents.tblWebDomainLink.Rows()
            If drWebDomainLink.DomainCode = DomainCode And _
            drWebDomainLink.LanguageCode = LanguageCode Then
                Return drWebDomainLink
            End If
        Next
        Return Nothing
    End Function

#End Region

    ''' <summary>
    ''' Check the Operating System of the Machine
    ''' </summary>
    ''' <returns>string of the OS Name</returns>
    ''' <exception cref="System.Exception">Thrown when the OS isn't supported by CMS</exception>
    Public Function CheckOS() As String
        Try
            Dim MyDiag As New ValbeRel.Utils.SystemDiagnostic
            ' InStr gives a 1-based position, so the text must occur after the first character.
            ' 'Microsoft Windows XP' gives 11 and passes.
            If InStr(MyDiag.OsName, "Windows XP") > 1 OrElse InStr(MyDiag.OsName, "Windows Vista") > 1 Then
                Return "OS Version: " & MyDiag.OsName
            Else
                ' Every exception, including this one for an unsupported OS, reaches the caller.
                Throw New Exception(MyDiag.OsName & " is not supported by CMS")
            End If
        Catch ex1 As InvalidOperationException
            Throw ex1
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private _TargetSiteURL As String
    ''' <summary>
    ''' returns target site URL from config
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend ReadOnly Property TargetSiteURL As String
        Get
            ' Cached after the first read. A missing key leaves it Nothing, so the setting is read
            ' again next time.
            If _TargetSiteURL Is Nothing Then
                _TargetSiteURL = System.Configuration.ConfigurationManager.AppSettings("TargetSiteURL")
            End If
            Return _TargetSiteURL
        End Get
    End Property

    ''' <summary>
    ''' Checks whether internet connection exists by sending web reqeust to target site url in config
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckInternetConnection() As String
        Dim myRequest As System.Net.WebRequest
        Dim Response As System.Net.WebResponse
        ' Any failure, including an HTTP error status, which GetResponse raises as WebException,
        ' comes back as a WebException with ConnectFailure status. Its message has a support hint
        ' added.
        Try
            myRequest = System.Net.WebRequest.Create(New Uri(TargetSiteURL))
            Response = myRequest.GetResponse()
            ' Closing the response releases the connection; getting any response at all counts as
            ' success.
            Response.Close()
            Return "Internet Connection has been found-"
        Catch ex As Exception
            ' Catch other exceptions as necessary .
            Throw New Net.WebException(ex.Message & vbCrLf & "Please contact your local support team.", System.Net.WebExceptionStatus.ConnectFailure)
        Finally
            Response = Nothing
            myRequest = Nothing
        End Try
    End Function

    Public Function CheckCMSWebService() As String
        Try
            ' Reading MyWebService is the only step that can fail here. An exception becomes a
            ' WebException, and a Nothing value still returns the success text from the last line.
            If Not MyWebService Is Nothing Then
                Return "Connecting to WebService - Successfully completed - "
            End If
        Catch ex As Exception
            Throw New Net.WebException("Could not Connect to CMS Web Service." & vbCrLf & "Network issues are preventing your connection to communicate with the Server. Please try again later. " & vbCrLf & "If the problem continues to occur, contact your local support team", System.Net.WebExceptionStatus.ConnectFailure)
        End Try
        Return "Connecting to Web Service - Successfully completed - "
    End Function

    ''' <summary>
    ''' Check the amount of Memory Required for CMS
    ''' </summary>
    ''' <param name="RequiredMB">Amount required in MB</param>
    ''' <returns>String of results, whether excessive amount</returns>
    ''' <exception cref="System.InsufficientMemoryException">Not enough memory</exception>
    ''' <remarks></remarks>
    Public Function CheckMemory(ByVal RequiredMB As Decimal) As String
        Dim MyDiag As New ValbeRel.Utils.SystemDiagnostic
        ' Creates a new SystemDiagnostic and passes the required megabytes to its memory check.
        Return MyDiag.CheckMemory(RequiredMB)
    End Function

    ''' <summary>
    ''' Check the amount of Hard Disk Space Required for CMS
    ''' </summary>
    ''' <param name="RequiredSpace">Amount required in MB</param>
    ''' <returns>String of results, whether excessive amount</returns>
    ''' <remarks></remarks>
    Public Function CheckFreeDiskSpace(ByVal RequiredSpace As Decimal) As String
        Dim MyDiag As New ValbeRel.Utils.SystemDiagnostic
        ' Creates a new SystemDiagnostic and passes the required megabytes to its free disk space
        ' check.
        Return MyDiag.CheckFreeDiskSpace(RequiredSpace)
    End Function

    ''' <summary>
    ''' Check the screen resolution set on the users computer
    ''' </summary>
    ''' <param name="Width">Width Required</param>
    ''' <param name="Height">Height Required</param>
    ''' <returns>String of results, whether screen is large enough</returns>
    ''' <remarks></remarks>
    Public Function CheckResolution(ByVal Width As Integer, ByVal Height As Integer) As String
        Dim MyDiag As New ValbeRel.Utils.SystemDiagnostic
        ' Creates a new SystemDiagnostic and passes the required width and height to its
        ' resolution check.
        Return MyDiag.CheckResolution(Width, Height)
    End Function

    Public Function CheckVersion(ByVal StartUpPath As String) As String
        ' Fetched before the Try, so a failure to read the server version reaches the caller
        ' directly.
        Dim CMSServerVersion As String = GetCurrentCMSVersionOnServer()
        Try
            ' Reads the file version of WebContentWINUI.exe in StartUpPath. Any difference from
            ' the server version throws, whether the local copy is older or newer.
            Dim vi As System.Diagnostics.FileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(StartUpPath + "\WebContentWINUI.exe")

            'This checking shouldn't be uppercasing. because usually like RC
            If vi.FileVersion.ToUpper <> CMSServerVersion.ToUpper Then
                Throw New Exception("Newer version of CMS is now available. Current Version:" & vi.FileVersion & " Requrired Version : " & CMSServerVersion & "-")
            End If
            Return "Detected Version is up to date: " & vi.FileVersion & " -OK -"
        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Private _CMSUpdateURL As String
    Private ReadOnly Property CMSUpdateURL As String
        Get
            Try

                ' Cached config value. It is joined directly with "VersionInfo.xml", so it must
                ' end with a slash.
                If _CMSUpdateURL Is Nothing Then
                    _CMSUpdateURL = System.Configuration.ConfigurationManager.AppSettings("CMSUpdateURL")
                End If

                Return _CMSUpdateURL
            Catch ex As Exception
                Throw ex
            End Try

        End Get
    End Property

    ''' <summary>
    ''' Sent as network credentials by GetCurrentCMSVersionOnServer.
    ''' </summary>
    Private Const User_Name As String = "<update-user>"
    Private Const User_Auth As String = "<update-password>"

    ''' <summary>
    ''' Downloads VersionInfo.xml from CMSUpdateURL and loads it into a DataSet by schema inference.
    ''' It returns the Current_Version value of the first row in the first table.
    ''' </summary>
    Friend Function GetCurrentCMSVersionOnServer() As String

        Try

            ' Create a new Request to the mentioned URL.
            Dim myReq As System.Net.HttpWebRequest
            ' The result is assigned to an HttpWebRequest, so the URL must use http or https;
            ' another scheme gives a different request type and the assignment fails.
            myReq = System.Net.WebRequest.Create(CMSUpdateURL + "VersionInfo.xml")

            myReq.Credentials = New System.Net.NetworkCredential(User_Name, User_Auth)
            ' Proxy is set to Nothing, so the request connects directly without a proxy.
            myReq.Proxy = Nothing
            Dim myResponse As System.Net.HttpWebResponse = myReq.GetResponse()

            ' Get a stream object associated with the response object
            Dim myStreamReader As System.IO.StreamReader = New System.IO.StreamReader(myResponse.GetResponseStream, System.Text.Encoding.GetEncoding("utf-8"))

            Dim CharactersRead As Integer
            ' Declared with upper bound 10240, so the buffer holds 10241 characters, of which each
            ' Read fills at most 10240.
            Dim ReadBuffer(10240) As Char
            Dim FinalString As String
            CharactersRead = myStreamReader.Read(ReadBuffer, 0, 10240)
            ' Only the characters from the first Read form the document. The second Read's result
            ' is not used, so the whole XML must arrive in that first read.
            FinalString = New String(ReadBuffer, 0, CharactersRead)
            CharactersRead = myStreamReader.Read(ReadBuffer, 0, 10240)
            myStreamReader.Close()

            ' Release the response object resources.
            myResponse.Close()

            ' Release the stream resource implicitly.
            Dim XmlDataset As New DataSet()
            Dim stream As New System.IO.StringReader(FinalString)
            Dim xmlReader As New Xml.XmlTextReader(stream)
            ' DTDs are refused and no resolver is set, so a document with a DOCTYPE makes ReadXml
            ' throw an XmlException.
            xmlReader.DtdProcessing = Xml.DtdProcessing.Prohibit
            xmlReader.XmlResolver = Nothing
            ' InferSchema builds the tables from the element structure of the document.
            XmlDataset.ReadXml(xmlReader, Data.XmlReadMode.InferSchema)

            ' A document without a table, a row or a Current_Version column throws here. The value
            ' is converted from Object to String on return.
            Return XmlDataset.Tables(0).Rows(0)("Current_Version")

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Public Function Login(ByVal username As String, ByVal pw As String) As Boolean
        ' An empty name or password returns False without calling the service. Or evaluates both
        ' sides, so either argument being Nothing throws.
        If username.Length = 0 Or pw.Length = 0 Then
            Return False
        Else
            Try
                ' The password is encrypted with ValbeRel.Encryption.MELDATIXEncryption.Encrypt
                ' before it is sent; the service's answer is the result.
                Return MyWebService.Login(username, ValbeRel.Encryption.MELDATIXEncryption.Encrypt(pw))
            Catch ex As Exception
                Throw ex
            End Try
        End If
    End Function

    Public Function CheckContentExist(ByVal toDomain As Integer, ByVal toLanguage As Integer) As Boolean
        ' Asks the service directly; nothing cached locally is read.
        Return MyWebService.CheckContentExist(toDomain, toLanguage)
    End Function

    Public Function CopyDomainContent(ByVal fromDomain As Integer, ByVal toDomain As Integer, ByVal fromLanguage As Integer, ByVal toLanguage As Integer) As Boolean
        ' The copy happens on the server. The local datasets are not reloaded, so the copied
        ' content shows only after Refresh or a new domain selection.
        Return MyWebService.CopyContentToDomain(fromDomain, toDomain, fromLanguage, toLanguage)
    End Function

    Public Sub Refresh()
        ' Clears the cached lists and datasets that are reloaded lazily. _MyCMSData,
        ' _MyDataVersionData, TransportList, ModuleList, TabList, SecurityGroupList and
        ' PageFooterOnDomainList are not cleared, and nor is VersionNo. Unsaved edits in the
        ' cleared datasets are lost.
        Me._CountryList = Nothing
        Me._DomainList = Nothing
        Me._FacilityTypeList = Nothing
        Me._LanguageList = Nothing
        ' Disposed through the property before the field is cleared; an unloaded set is fetched
        ' first, because the property loads on read.
        Me.MyContents.Dispose()
        Me._MyContents = Nothing
        Me.MyLocationData.Dispose()
        Me._MyLocationData = Nothing
        Me._MyProducts = Nothing
        Me._PageList = Nothing
        Me._Productlist = Nothing
        ' Cleared so that LoadDefaultWebDomain sets the default domain again. A domain chosen
        ' earlier through CurrentDomain does not survive.
        Me._WebDomain = Nothing
        Me._MyCorporateGovData = Nothing
        Me._MySmartOfficeData = Nothing
        Me._SmartOfficeList = Nothing
        Me._MyBusinessServiceData = Nothing
        Me._BusinessServiceList = Nothing

        Me._DefaultDomainCode = CInt(System.Configuration.ConfigurationManager.AppSettings("DefaultDomainCode"))
        ' Reloads the all-domain content set and picks the default domain, as New does.
        Me.LoadDefaultWebDomain()
    End Sub

    ''' <summary>
    ''' Sends each loaded dataset's pending rows in a fixed order: location, CMS, product, content,
    ''' corporate governance, smart office, business service. Each set is accepted right after its
    ''' own call, so if a later call throws, the earlier sets are already accepted and the rest stay
    ''' pending.
    ''' </summary>
    Public Sub SaveChanges()
        ' Checking the backing field first keeps an unloaded set from being fetched just to find
        ' it has no changes.
        If Not Me._MyLocationData Is Nothing AndAlso Me.MyLocationData.HasChanges Then
            ' GetChanges sends only the added, modified and deleted rows. AcceptChanges then marks
            ' them unchanged and removes deleted rows locally, so they are not sent twice.
            MyWebService.SaveChanges(Me.MyLocationData.GetChanges)
            Me.MyLocationData.AcceptChanges()
        End If
        If Not Me._MyCMSData Is Nothing AndAlso Me.MyCMSData.HasChanges Then
            MyWebService.SaveChanges(Me.MyCMSData.GetChanges)
            Me.MyCMSData.AcceptChanges()
        End If
        If Not Me._MyProducts Is Nothing AndAlso Me.MyProductData.HasChanges Then
            MyWebService.SaveChanges(Me.MyProductData.GetChanges)
            Me.MyProductData.AcceptChanges()
        End If
        If Not Me._MyContents Is Nothing AndAlso Me.MyContents.HasChanges Then
            MyWebService.SaveChanges(Me.MyContents.GetChanges)
            Me.MyContents.AcceptChanges()
        End If
        If Not Me._MyCorporateGovData Is Nothing AndAlso Me.MyCorporateGovData.HasChanges Then
            MyWebService.SaveChanges(Me.MyCorporateGovData.GetChanges)
            Me.MyCorporateGovData.AcceptChanges()
        End If
        If Not Me._MySmartOfficeData Is Nothing AndAlso Me.MySmartOfficeData.HasChanges Then
            MyWebService.SaveChanges(Me.MySmartOfficeData.GetChanges)
            Me.MySmartOfficeData.AcceptChanges()
        End If
        If Not Me._MyBusinessServiceData Is Nothing AndAlso Me.MyBusinessServiceData.HasChanges Then
            MyWebService.SaveChanges(Me.MyBusinessServiceData.GetChanges)
            Me.MyBusinessServiceData.AcceptChanges()
        End If
    End Sub

    Public Function HasChanges() As Boolean
        ' Goes through the properties, so every set not yet loaded is fetched from the service
        ' first. A newly fetched set reports no changes.
        If Me.MyLocationData.HasChanges Then Return True
        If Me.MyContents.HasChanges Then Return True
        If Me.MyCMSData.HasChanges Then Return True
        If Me.MyProductData.HasChanges Then Return True
        If Me.MyCorporateGovData.HasChanges Then Return True
        If Me.MySmartOfficeData.HasChanges Then Return True
        If Me.MyBusinessServiceData.HasChanges Then Return True
        Return False
    End Function

End Class
