Option Strict Off
Option Explicit On

Partial Public Class LocationDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' This rebinds the typed table and relation fields to the objects currently held in the base
    ''' collections. It must run again whenever those collections may have changed underneath the
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables are looked up by name. A missing table yields Nothing, which the check below
        ' skips. A table of that name that is not a tblLocationDataTable makes the CType throw.
        Me.tabletblLocation = CType(MyBase.Tables("tblLocation"),tblLocationDataTable)
        ' With initTable False, only the table fields are rebound, and each table's own column
        ' fields are left as they were.
        If (initTable = true) Then
            ' The Nothing check matters when the set was filled from a schema or a stream that
            ' lacks this table. The field then stays Nothing, and any code that reads it must
            ' allow for that.
            If (Not (Me.tabletblLocation) Is Nothing) Then
                ' This rebinds the table's own column fields to the columns it now holds. That
                ' keeps column properties such as LocationCodeColumn valid after the table's
                ' column collection has been replaced or reloaded.
                Me.tabletblLocation.InitVars
            End If
        End If
        ' tblCity sits in the middle of the hierarchy. It is a child of tblCountry through
        ' CountryCode, and it is the parent of tblLocation, tblCityContent and tblCityOnDomain
        ' through CityCode.
        Me.tabletblCity = CType(MyBase.Tables("tblCity"),tblCityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCity) Is Nothing) Then
                Me.tabletblCity.InitVars
            End If
        End If
        Me.tabletblCityContent = CType(MyBase.Tables("tblCityContent"),tblCityContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCityContent) Is Nothing) Then
                Me.tabletblCityContent.InitVars
            End If
        End If
        ' Like tblCountryContact, tblCountryOrder, tblCountryOnDomain and tblCountryOrderByDomain,
        ' this table is a child of tblCountry only, joined on CountryCode.
        Me.tabletblCountryContent = CType(MyBase.Tables("tblCountryContent"),tblCountryContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountryContent) Is Nothing) Then
                Me.tabletblCountryContent.InitVars
            End If
        End If
        Me.tabletblCountryContact = CType(MyBase.Tables("tblCountryContact"),tblCountryContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountryContact) Is Nothing) Then
                Me.tabletblCountryContact.InitVars
            End If
        End If
        ' tblCountry is the parent in six of the relations looked up below and the child in none,
        ' so every country-level table is reached from a tblCountry row.
        Me.tabletblCountry = CType(MyBase.Tables("tblCountry"),tblCountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountry) Is Nothing) Then
                Me.tabletblCountry.InitVars
            End If
        End If
        ' tblLocationAreaInfo has a single child, tblLocationAreaInfoContent. It is joined on
        ' AreaInfoTypeID rather than on a location, city or country code.
        Me.tabletblLocationAreaInfo = CType(MyBase.Tables("tblLocationAreaInfo"),tblLocationAreaInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationAreaInfo) Is Nothing) Then
                Me.tabletblLocationAreaInfo.InitVars
            End If
        End If
        Me.tabletblLocationContent = CType(MyBase.Tables("tblLocationContent"),tblLocationContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationContent) Is Nothing) Then
                Me.tabletblLocationContent.InitVars
            End If
        End If
        Me.tabletblLocationAreaInfoContent = CType(MyBase.Tables("tblLocationAreaInfoContent"),tblLocationAreaInfoContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationAreaInfoContent) Is Nothing) Then
                Me.tabletblLocationAreaInfoContent.InitVars
            End If
        End If
        Me.tabletblLocationFacility = CType(MyBase.Tables("tblLocationFacility"),tblLocationFacilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationFacility) Is Nothing) Then
                Me.tabletblLocationFacility.InitVars
            End If
        End If
        Me.tabletblLocationFacilityContent = CType(MyBase.Tables("tblLocationFacilityContent"),tblLocationFacilityContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationFacilityContent) Is Nothing) Then
                Me.tabletblLocationFacilityContent.InitVars
            End If
        End If
        ' tblLocationTransport is a child in two relations: under tblTransport by TransportID and
        ' under tblLocation by LocationCode. It is also the parent of tblLocationTransportContent
        ' through both columns together.
        Me.tabletblLocationTransport = CType(MyBase.Tables("tblLocationTransport"),tblLocationTransportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationTransport) Is Nothing) Then
                Me.tabletblLocationTransport.InitVars
            End If
        End If
        ' tblTransport is the parent of tblLocationTransport only, joined on TransportID.
        Me.tabletblTransport = CType(MyBase.Tables("tblTransport"),tblTransportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTransport) Is Nothing) Then
                Me.tabletblTransport.InitVars
            End If
        End If
        ' The only parent link of tblLocationTransportContent uses the two-column key, so it has
        ' no direct relation to tblLocation.
        Me.tabletblLocationTransportContent = CType(MyBase.Tables("tblLocationTransportContent"),tblLocationTransportContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationTransportContent) Is Nothing) Then
                Me.tabletblLocationTransportContent.InitVars
            End If
        End If
        Me.tabletblCountryOrder = CType(MyBase.Tables("tblCountryOrder"),tblCountryOrderDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountryOrder) Is Nothing) Then
                Me.tabletblCountryOrder.InitVars
            End If
        End If
        ' The two view tables appear in no relation. No GetChildRows or GetParentRow call reaches
        ' their rows, so those rows are read from the tables directly.
        Me.tableview_VirtualPrimarySite = CType(MyBase.Tables("view_VirtualPrimarySite"),view_VirtualPrimarySiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_VirtualPrimarySite) Is Nothing) Then
                Me.tableview_VirtualPrimarySite.InitVars
            End If
        End If
        Me.tableview_Currency = CType(MyBase.Tables("view_Currency"),view_CurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_Currency) Is Nothing) Then
                Me.tableview_Currency.InitVars
            End If
        End If
        ' The three domain tables each hang under one level of the hierarchy, by that level's code
        ' column: tblLocationOnDomain under location, tblCountryOnDomain under country, and
        ' tblCityOnDomain under city.
        Me.tabletblLocationOnDomain = CType(MyBase.Tables("tblLocationOnDomain"),tblLocationOnDomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLocationOnDomain) Is Nothing) Then
                Me.tabletblLocationOnDomain.InitVars
            End If
        End If
        Me.tabletblCountryOnDomain = CType(MyBase.Tables("tblCountryOnDomain"),tblCountryOnDomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountryOnDomain) Is Nothing) Then
                Me.tabletblCountryOnDomain.InitVars
            End If
        End If
        Me.tabletblCityOnDomain = CType(MyBase.Tables("tblCityOnDomain"),tblCityOnDomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCityOnDomain) Is Nothing) Then
                Me.tabletblCityOnDomain.InitVars
            End If
        End If
        ' The order of the table lookups among themselves does not matter, because each one reads
        ' only its own name from the collection.
        Me.tabletblCountryOrderByDomain = CType(MyBase.Tables("tblCountryOrderByDomain"),tblCountryOrderByDomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCountryOrderByDomain) Is Nothing) Then
                Me.tabletblCountryOrderByDomain.InitVars
            End If
        End If
        ' Relations are looked up only after every table field is set. A relation name missing
        ' from the collection leaves its field Nothing rather than throwing.
        Me.relationtblCity_tblLocation = Me.Relations("tblCity_tblLocation")
        ' Each name looked up here must match the name given to the DataRelation constructor in
        ' InitClass. If a relation were renamed there, its field here would be left Nothing.
        Me.relationtblCity_tblCityContent = Me.Relations("tblCity_tblCityContent")
        ' A country row follows this link to its cities. Together with tblCity_tblLocation, it
        ' gives a two-step path from a country to its locations.
        Me.relationtblCountry_tblCity = Me.Relations("tblCountry_tblCity")
        Me.relationtblCountry_tblCountryContent = Me.Relations("tblCountry_tblCountryContent")
        Me.relationtblCountry_tblCountryContact = Me.Relations("tblCountry_tblCountryContact")
        Me.relationtblLocation_tblLocationContent = Me.Relations("tblLocation_tblLocationContent")
        Me.relationtblLocationAreaInfo_tblLocationAreaInfoContent = Me.Relations("tblLocationAreaInfo_tblLocationAreaInfoContent")
        Me.relationtblLocation_tblLocationAreaInfoContent = Me.Relations("tblLocation_tblLocationAreaInfoContent")
        Me.relationtblLocation_tblLocationFacilityContent = Me.Relations("tblLocation_tblLocationFacilityContent")
        Me.relationtblTransport_tblLocationTransport = Me.Relations("tblTransport_tblLocationTransport")
        Me.relationtblLocationTransport_tblLocationTransportContent = Me.Relations("tblLocationTransport_tblLocationTransportContent")
        Me.relationtblLocationFacility_tblLocationFacilityContent = Me.Relations("tblLocationFacility_tblLocationFacilityContent")
        Me.relationtblLocation_tblLocationTransportContent = Me.Relations("tblLocation_tblLocationTransportContent")
        Me.relationtblCountry_tblCountryOrder = Me.Relations("tblCountry_tblCountryOrder")
        Me.relationtblLocation_tblLocationOnDomain = Me.Relations("tblLocation_tblLocationOnDomain")
        Me.relationtblCountry_tblCountryOnDomain = Me.Relations("tblCountry_tblCountryOnDomain")
        Me.relationtblCity_tblCityOnDomain = Me.Relations("tblCity_tblCityOnDomain")
        ' After this line each relation field is either the relation now held in Relations or
        ' Nothing. None keeps a relation that has been removed from the collection.
        Me.relationtblCountry_tblCountryOrderByDomain = Me.Relations("tblCountry_tblCountryOrderByDomain")
    End Sub
    
    ''' <summary>
    ''' This builds the schema for a new, empty set: the DataSet settings first, then the tables,
    ''' then the relations that join their columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML, and the name
        ' of the top element in its schema.
        Me.DataSetName = "LocationDataSet"
        ' With an empty Prefix, elements are written without a namespace prefix, in the default
        ' namespace set on the next line.
        Me.Prefix = ""
        ' GetTypedDataSetSchema reads this value back, so the wildcard it returns accepts only
        ' elements in this namespace. Changing it here changes both the written XML and that
        ' schema.
        Me.Namespace = "http://tempuri.org/LocationDataSet.xsd"
        ' This applies to the constraints the tables themselves define. The relations below add
        ' none.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized copies carry the full schema, so the receiving side
        ' rebuilds the same tables and relations from the stream.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' All tables are added before any relation is built. Relations.Add throws when a
        ' relation's columns belong to a table that is not in this DataSet.
        Me.tabletblLocation = New tblLocationDataTable()
        ' After Tables.Add, the field and the collection entry are the same object, which InitVars
        ' later finds again by name. Adding a second table whose name is already in the collection
        ' throws.
        MyBase.Tables.Add(Me.tabletblLocation)
        Me.tabletblCity = New tblCityDataTable()
        MyBase.Tables.Add(Me.tabletblCity)
        Me.tabletblCityContent = New tblCityContentDataTable()
        MyBase.Tables.Add(Me.tabletblCityContent)
        Me.tabletblCountryContent = New tblCountryContentDataTable()
        MyBase.Tables.Add(Me.tabletblCountryContent)
        Me.tabletblCountryContact = New tblCountryContactDataTable()
        MyBase.Tables.Add(Me.tabletblCountryContact)
        Me.tabletblCountry = New tblCountryDataTable()
        MyBase.Tables.Add(Me.tabletblCountry)
        Me.tabletblLocationAreaInfo = New tblLocationAreaInfoDataTable()
        MyBase.Tables.Add(Me.tabletblLocationAreaInfo)
        Me.tabletblLocationContent = New tblLocationContentDataTable()
        MyBase.Tables.Add(Me.tabletblLocationContent)
        Me.tabletblLocationAreaInfoContent = New tblLocationAreaInfoContentDataTable()
        MyBase.Tables.Add(Me.tabletblLocationAreaInfoContent)
        Me.tabletblLocationFacility = New tblLocationFacilityDataTable()
        MyBase.Tables.Add(Me.tabletblLocationFacility)
        Me.tabletblLocationFacilityContent = New tblLocationFacilityContentDataTable()
        MyBase.Tables.Add(Me.tabletblLocationFacilityContent)
        Me.tabletblLocationTransport = New tblLocationTransportDataTable()
        MyBase.Tables.Add(Me.tabletblLocationTransport)
        Me.tabletblTransport = New tblTransportDataTable()
        MyBase.Tables.Add(Me.tabletblTransport)
        Me.tabletblLocationTransportContent = New tblLocationTransportContentDataTable()
        MyBase.Tables.Add(Me.tabletblLocationTransportContent)
        Me.tabletblCountryOrder = New tblCountryOrderDataTable()
        MyBase.Tables.Add(Me.tabletblCountryOrder)
        Me.tableview_VirtualPrimarySite = New view_VirtualPrimarySiteDataTable()
        ' The two view tables are added like the others, but no relation below uses them.
        MyBase.Tables.Add(Me.tableview_VirtualPrimarySite)
        Me.tableview_Currency = New view_CurrencyDataTable()
        MyBase.Tables.Add(Me.tableview_Currency)
        Me.tabletblLocationOnDomain = New tblLocationOnDomainDataTable()
        MyBase.Tables.Add(Me.tabletblLocationOnDomain)
        Me.tabletblCountryOnDomain = New tblCountryOnDomainDataTable()
        MyBase.Tables.Add(Me.tabletblCountryOnDomain)
        Me.tabletblCityOnDomain = New tblCityOnDomainDataTable()
        MyBase.Tables.Add(Me.tabletblCityOnDomain)
        Me.tabletblCountryOrderByDomain = New tblCountryOrderByDomainDataTable()
        ' At this point the collection holds 21 tables, the same set whose names InitVars looks
        ' up.
        MyBase.Tables.Add(Me.tabletblCountryOrderByDomain)
        ' Every relation here passes false for createConstraints. No unique or foreign-key
        ' constraint is added, so child rows whose code has no parent row are accepted and
        ' deleting a parent leaves its children in place. EnforceConstraints therefore does not
        ' check these links.
        Me.relationtblCity_tblLocation = New Global.System.Data.DataRelation("tblCity_tblLocation", New Global.System.Data.DataColumn() {Me.tabletblCity.CityCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocation.CityCodeColumn}, false)
        ' A tblCity row is the parent of every tblLocation row with the same CityCode value. A
        ' location row whose CityCode matches no city row gets Nothing from GetParentRow, and the
        ' set still accepts that row.
        Me.Relations.Add(Me.relationtblCity_tblLocation)
        Me.relationtblCity_tblCityContent = New Global.System.Data.DataRelation("tblCity_tblCityContent", New Global.System.Data.DataColumn() {Me.tabletblCity.CityCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCityContent.CityCodeColumn}, false)
        ' Relations.Add also lists the relation in the parent table's ChildRelations and the child
        ' table's ParentRelations. It throws if a relation with the same name is already in the
        ' collection.
        Me.Relations.Add(Me.relationtblCity_tblCityContent)
        ' The DataRelation constructor requires parent and child columns of the same data type.
        ' CountryCode must therefore have one type in both tblCountry and tblCity, or this line
        ' throws.
        Me.relationtblCountry_tblCity = New Global.System.Data.DataRelation("tblCountry_tblCity", New Global.System.Data.DataColumn() {Me.tabletblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCity.CountryCodeColumn}, false)
        Me.Relations.Add(Me.relationtblCountry_tblCity)
        Me.relationtblCountry_tblCountryContent = New Global.System.Data.DataRelation("tblCountry_tblCountryContent", New Global.System.Data.DataColumn() {Me.tabletblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryContent.CountryCodeColumn}, false)
        Me.Relations.Add(Me.relationtblCountry_tblCountryContent)
        Me.relationtblCountry_tblCountryContact = New Global.System.Data.DataRelation("tblCountry_tblCountryContact", New Global.System.Data.DataColumn() {Me.tabletblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryContact.CountryCodeColumn}, false)
        Me.Relations.Add(Me.relationtblCountry_tblCountryContact)
        ' tblLocation.LocationCode is the parent column in this relation and in four more. It keys
        ' content, area-info content, facility content, transport and domain rows.
        Me.relationtblLocation_tblLocationContent = New Global.System.Data.DataRelation("tblLocation_tblLocationContent", New Global.System.Data.DataColumn() {Me.tabletblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationContent.LocationCodeColumn}, false)
        Me.Relations.Add(Me.relationtblLocation_tblLocationContent)
        ' Area-info content rows hang off the area-info table by AreaInfoTypeID and off
        ' tblLocation by LocationCode, so each such row can have two parents.
        Me.relationtblLocationAreaInfo_tblLocationAreaInfoContent = New Global.System.Data.DataRelation("tblLocationAreaInfo_tblLocationAreaInfoContent", New Global.System.Data.DataColumn() {Me.tabletblLocationAreaInfo.AreaInfoTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationAreaInfoContent.AreaInfoTypeIDColumn}, false)
        Me.Relations.Add(Me.relationtblLocationAreaInfo_tblLocationAreaInfoContent)
        Me.relationtblLocation_tblLocationAreaInfoContent = New Global.System.Data.DataRelation("tblLocation_tblLocationAreaInfoContent", New Global.System.Data.DataColumn() {Me.tabletblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationAreaInfoContent.LocationCodeColumn}, false)
        Me.Relations.Add(Me.relationtblLocation_tblLocationAreaInfoContent)
        Me.relationtblLocation_tblLocationFacilityContent = New Global.System.Data.DataRelation("tblLocation_tblLocationFacilityContent", New Global.System.Data.DataColumn() {Me.tabletblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationFacilityContent.LocationCodeColumn}, false)
        Me.Relations.Add(Me.relationtblLocation_tblLocationFacilityContent)
        ' This relation is one of two parents of tblLocationTransport. The other is tblLocation,
        ' joined by LocationCode in the relation built further down.
        Me.relationtblTransport_tblLocationTransport = New Global.System.Data.DataRelation("tblTransport_tblLocationTransport", New Global.System.Data.DataColumn() {Me.tabletblTransport.TransportIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationTransport.TransportIDColumn}, false)
        Me.Relations.Add(Me.relationtblTransport_tblLocationTransport)
        ' This relation pairs two columns, LocationCode then TransportID, on each side. Both
        ' arrays must keep the same order and length, so a child row links only when both values
        ' match its parent's.
        Me.relationtblLocationTransport_tblLocationTransportContent = New Global.System.Data.DataRelation("tblLocationTransport_tblLocationTransportContent", New Global.System.Data.DataColumn() {Me.tabletblLocationTransport.LocationCodeColumn, Me.tabletblLocationTransport.TransportIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationTransportContent.LocationCodeColumn, Me.tabletblLocationTransportContent.TransportIDColumn}, false)
        ' Worked example: a parent row with LocationCode L and TransportID 2 links to a content
        ' row holding L and 2. It does not link to a content row holding L and 3, even though
        ' LocationCode alone would match.
        Me.Relations.Add(Me.relationtblLocationTransport_tblLocationTransportContent)
        ' Facility content rows have two parents in the same way: the facility table by
        ' FacilityTypeID and tblLocation by LocationCode.
        Me.relationtblLocationFacility_tblLocationFacilityContent = New Global.System.Data.DataRelation("tblLocationFacility_tblLocationFacilityContent", New Global.System.Data.DataColumn() {Me.tabletblLocationFacility.FacilityTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationFacilityContent.FacilityTypeIDColumn}, false)
        Me.Relations.Add(Me.relationtblLocationFacility_tblLocationFacilityContent)
        ' The child column here is tblLocationTransport.LocationCode, so child rows fetched
        ' through this relation are tblLocationTransport rows.
        Me.relationtblLocation_tblLocationTransportContent = New Global.System.Data.DataRelation("tblLocation_tblLocationTransportContent", New Global.System.Data.DataColumn() {Me.tabletblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationTransport.LocationCodeColumn}, false)
        Me.Relations.Add(Me.relationtblLocation_tblLocationTransportContent)
        ' tblCountryOrder and tblCountryOrderByDomain both hang off tblCountry by CountryCode. No
        ' relation joins them to each other, so getting from one to the other goes through a
        ' country row.
        Me.relationtblCountry_tblCountryOrder = New Global.System.Data.DataRelation("tblCountry_tblCountryOrder", New Global.System.Data.DataColumn() {Me.tabletblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryOrder.CountryCodeColumn}, false)
        Me.Relations.Add(Me.relationtblCountry_tblCountryOrder)
        ' The domain links run from each level's code column to the same column in its domain
        ' table. This one uses LocationCode, and the next two use CountryCode and CityCode.
        Me.relationtblLocation_tblLocationOnDomain = New Global.System.Data.DataRelation("tblLocation_tblLocationOnDomain", New Global.System.Data.DataColumn() {Me.tabletblLocation.LocationCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblLocationOnDomain.LocationCodeColumn}, false)
        Me.Relations.Add(Me.relationtblLocation_tblLocationOnDomain)
        Me.relationtblCountry_tblCountryOnDomain = New Global.System.Data.DataRelation("tblCountry_tblCountryOnDomain", New Global.System.Data.DataColumn() {Me.tabletblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryOnDomain.CountryCodeColumn}, false)
        Me.Relations.Add(Me.relationtblCountry_tblCountryOnDomain)
        Me.relationtblCity_tblCityOnDomain = New Global.System.Data.DataRelation("tblCity_tblCityOnDomain", New Global.System.Data.DataColumn() {Me.tabletblCity.CityCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCityOnDomain.CityCodeColumn}, false)
        Me.Relations.Add(Me.relationtblCity_tblCityOnDomain)
        Me.relationtblCountry_tblCountryOrderByDomain = New Global.System.Data.DataRelation("tblCountry_tblCountryOrderByDomain", New Global.System.Data.DataColumn() {Me.tabletblCountry.CountryCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblCountryOrderByDomain.CountryCodeColumn}, false)
        ' At this point 18 relations exist, none of them creating a constraint. InitVars looks up
        ' each of them by the same name.
        Me.Relations.Add(Me.relationtblCountry_tblCountryOrderByDomain)
    End Sub
    
    ''' <summary>
    ''' Each ShouldSerialize function returns False, so the table property is not written out on its
    ''' own. Table contents travel with the DataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocation() As Boolean
        ' Designer serialization pairs this method with its property by the name pattern
        ' ShouldSerialize plus the exact property name. Renaming one without the other breaks that
        ' pairing.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCityContent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCountryContent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCountryContact() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCountry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocationAreaInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocationContent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocationAreaInfoContent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocationFacility() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocationFacilityContent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocationTransport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTransport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocationTransportContent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCountryOrder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_VirtualPrimarySite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_Currency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLocationOnDomain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCountryOnDomain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCityOnDomain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCountryOrderByDomain() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The signature matches CollectionChangeEventHandler, the delegate type of the
    ''' CollectionChanged events raised by the Tables and Relations collections.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals rebind the fields, so a field never keeps pointing at a table or relation
        ' that has left the collections. Additions are not handled here.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' This calls the parameterless InitVars overload, not the Boolean one above.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' The method is Shared because a schema-provider method is called without an instance. It
    ''' receives the caller's schema set and returns the type that describes this set's XML. A
    ''' Nothing xs makes the Add call below throw.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A whole new LocationDataSet is built on each call just to read its schema, so this is
        ' not cheap to call repeatedly.
        Dim ds As LocationDataSet = New LocationDataSet()
        ' The complex type starts with no content. Its only content is the sequence assigned to it
        ' further down.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        ' The sequence will hold one item, the wildcard element added below.
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The complete DataSet schema goes into the caller's set. The type returned below only
        ' points at it.
        xs.Add(ds.GetSchemaSerializable)
        ' The returned type holds a single wildcard element limited to this DataSet's namespace,
        ' so the data is described by the schema added above.
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The namespace is read from the instance rather than written out again, so it always
        ' equals the value assigned in InitClass.
        any1.Namespace = ds.Namespace
        ' With one wildcard as its only item, the sequence accepts any element from that
        ' namespace, checked against the schema added to xs.
        sequence.Items.Add(any1)
        ' Until the particle is assigned, the returned type would describe empty content.
        type.Particle = sequence
        ' Callers use the returned type for the set's element, while the real table and column
        ' definitions sit in the schema already added to xs.
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblLocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' This constructor creates a new empty table with its name and columns in place, ready to
        ''' be added to a LocationDataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The base constructor gives a table with no name and no columns. The lines below
            ' supply both.
            MyBase.New
            ' The name is set before InitClass so that the columns are built on a table that
            ' already has its final name.
            Me.TableName = "tblLocation"
            ' BeginInit and EndInit bracket column setup, so the table's initialisation work is
            ' deferred until all columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Only the name and a few settings are copied from the source table. Its columns and rows
        ''' are not. The source table must belong to a DataSet, because its DataSet settings are
        ''' read below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The name must stay "tblLocation" for InitVars on the set to find this table by name.
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where they differ from the
            ' source's DataSet, so otherwise this table takes them from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Example: the source DataSet has CaseSensitive False and the source table True.
                ' The values differ, so this table gets True. If both were False, nothing would be
                ' copied.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Example: a table with locale en-US in a set with fr-FR differs and is copied.
                ' Two separate culture objects that share the same name count as equal.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' Namespace follows the same rule: it is copied only when the source table
                ' overrides its set's namespace.
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            ' MinimumCapacity sets how many rows the table reserves room for in advance, so the
            ' copy reserves as many as the source.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' This is the deserialization constructor, used when a serialized table is rebuilt from a
        ''' stream.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and rows, but it knows nothing of this
            ' class's column fields.
            MyBase.New(info, context)
            ' InitVars then binds the column fields to the columns just restored. Without it, the
            ' column properties would return Nothing after deserialization.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its field. The field is Nothing until InitClass or InitVars
        ''' has set it. LocationCode is the parent column of five relations in the set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEONameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEOName
            End Get
        End Property
        
        ''' <summary>
        ''' CityCode is the child column of tblCity_tblLocation, so this column is what ties a
        ''' location row to its city row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryPrefix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VerticalPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerticalPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HorizontalPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorizontalPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnlargementSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnlargementSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MappingTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMappingType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactVOPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactVOPhone
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from property grids, while code can still read it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked deleted until AcceptChanges removes them, so
                ' Count can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The default property lets a row be read as table(i) and returns it already typed as
        ''' tblLocationRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblLocationRow
            Get
                ' Example: with Count 3, indexes 0 to 2 are valid. An index of 3 throws from the
                ' Rows collection before the cast is reached.
                Return CType(Me.Rows(index),tblLocationRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a tblLocation row changes.
        ''' </summary>
        Public Event tblLocationRowChanging As tblLocationRowChangeEventHandler
        
    End Class
    
End Class
