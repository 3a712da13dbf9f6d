Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebContentWebService
    
    ''' <summary>
    ''' SOAP client for the website content service. Each operation comes in three public forms. One
    ''' is a blocking call that returns the result or throws. Two are ...Async overloads that return
    ''' at once and report through the matching ...Completed event. Every operation uses
    ''' document/literal wrapped messages, and the action names and namespaces in the attributes
    ''' must match what the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WebContentWebServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class WebContentWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each operation has one cached completion callback. It starts as Nothing and is filled in
        ''' on the first ...Async call for that operation.
        ''' </summary>
        Private GetDataVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for the preview version operation. It is kept apart from the plain
        ''' version callback, so pending calls to the two operations complete through different
        ''' handlers and raise different events.
        ''' </summary>
        Private GetPreviewDataVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set by GetContentDataVersionAsync on first use and passed to every later InvokeAsync for
        ''' that operation. It is the only route from the base class back to
        ''' OnGetContentDataVersionOperationCompleted.
        ''' </summary>
        Private GetContentDataVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field and the DataSet callbacks after it are never cleared once assigned. Each
        ''' delegate, and the reference it holds to this instance, lasts as long as the instance
        ''' does.
        ''' </summary>
        Private GetBusinessServiceDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves only GetBusinessServiceDataSetByDomainAsync. The unfiltered operation uses the
        ''' field above, so both can be pending at once without their completions crossing.
        ''' </summary>
        Private GetBusinessServiceDataSetByDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The field, handler, event, Invoke string and SOAP action for this operation all use the
        ''' same Preveiw spelling. A mismatch in the field or handler name fails to compile, while a
        ''' mismatch in the Invoke string or action shows up only when a call is made.
        ''' </summary>
        Private GetPreveiwBusinessServiceDataSetByDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the pricing operation, whose requests carry two strings rather than the
        ''' Integer codes most other operations send.
        ''' </summary>
        Private GetPricingDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductDataSetByVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves the operation that sends both a version number and a domain code.
        ''' GetPreveiwProductDataSetByVersion takes the same two parameters but completes through
        ''' its own field below.
        ''' </summary>
        Private GetProductDataSetByVersionAndDomainCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreveiwProductDataSetByVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetContentDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreveiwContentDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the content operation that takes no domain, unlike the content callbacks
        ''' just above, whose requests carry DomainCode.
        ''' </summary>
        Private GetAllContentDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLanguageListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCMSDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The name is used unchanged in the field, handler, event, Invoke string and action, so
        ''' all five must change together.
        ''' </summary>
        Private GetOTIISCMSUserDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLocationDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLocationDataSetByDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreveiwLocationDataSetByDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCorporateGovDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the corporate operation that filters by DomainCode. The Preveiw corporate
        ''' operation also takes DomainCode but has its own field two lines below.
        ''' </summary>
        Private GetCorporateGovDataSetByDomainCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreveiwCorporateGovDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used by the enquiry save whose completion carries a DataSet result. The email-sending
        ''' operations two and three fields below carry no result.
        ''' </summary>
        Private SaveEnquiryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveEnquiryWithEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' One of five operations in this class with no return value. Its handler raises
        ''' AsyncCompletedEventArgs instead of a result-bearing args type.
        ''' </summary>
        Private SendEnquiryEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendEnquiryEmailToOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSmartOfficeDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSmartOfficeDataSetByDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPreveiwSmartOfficeDataSetByDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the Boolean existence check. Its handler forwards the Boolean inside the
        ''' Results array and does not unbox it.
        ''' </summary>
        Private CheckContentExistOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CopyContentToDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Login. Its completion delivers only the Boolean the service returns, and no
        ''' field in this class records that outcome.
        ''' </summary>
        Private LoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The only callback whose operation returns the typed DataVersionDataSet rather than an
        ''' Integer, a Boolean or a plain DataSet.
        ''' </summary>
        Private GetDataVersionDataSetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field and the next two serve operations that return nothing. All three complete
        ''' through AsyncCompletedEventArgs.
        ''' </summary>
        Private CommitContentDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RollbackContentDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveChangesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False means this class turned default credentials on for a local endpoint and may turn
        ''' them off again when Url moves away. True means the current credential setting must be
        ''' left alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint is read from the application settings. To reach another server, change that
        ''' setting or assign Url after construction.
        ''' </summary>
        Public Sub New()
            ' MyBase.New runs before the Url assignment below. At that point no endpoint is set,
            ' so the old value is not treated as local and the setter's clearing branch cannot
            ' fire during construction.
            MyBase.New
            ' The assignment goes through the shadowed Url setter. At this point the explicit flag
            ' still holds its initial False.
            Me.Url = My.MySettings.Default.WebContentLib_WebContentWebService_WebContentWebService
            ' A local endpoint gets the process's Windows credentials automatically. The flag
            ' stays False so that a later move to a remote Url drops them again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed UseDefaultCredentials setter, which sets the flag
                ' to True. The next line sets it back to False, so the order matters: if the two
                ' lines were swapped, the flag would end True and a later move to a remote Url
                ' would keep sending the Windows identity.
                Me.UseDefaultCredentials = true
                ' Afterwards UseDefaultCredentials is True and the flag is False. That is the only
                ' state in which the Url setter may later turn credentials off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the base class's credential setting is kept and treated
                ' as deliberate. From then on, Url changes on this instance never alter it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This uses Shadows, not Overrides. Code that holds the instance through a
        ''' SoapHttpClientProtocol or WebClientProtocol reference calls the base Url and skips the
        ''' credential adjustment in this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base class, so this getter always agrees with the base
                ' Url, whichever reference type was used to set it.
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold before default credentials are switched off: the
                ' old endpoint was local, the caller has not set UseDefaultCredentials, and the
                ' new endpoint is not local. Moving from a localhost port 8080 endpoint to a
                ' remote server therefore stops sending the process's Windows identity. A value
                ' the caller set is never changed here.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly so the explicit flag stays False. Going through
                    ' the shadowed property would record the change as the caller's own choice and
                    ' freeze it.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The check above reads MyBase.Url before this assignment, so it compares the old
                ' endpoint with the new one. If this line moved above the check, the new URL would
                ' be compared with itself and the credentials would never be cleared.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same Shadows rule applies here. Only assignments made through this class's own type
        ''' record that the caller chose the credential mode.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns the base value as it stands. That includes the Url setter's direct
                ' MyBase write and assignments made through a base-class reference.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is written before the flag. Example: a caller sets True while
                ' pointing at a remote server, the flag becomes True, and a later Url change
                ' leaves True in place.
                MyBase.UseDefaultCredentials = value
                ' Nothing ever resets the flag once it is True. After any caller assignment, later
                ' Url changes leave UseDefaultCredentials exactly as the caller set it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event here has a hidden backing field named with the suffix Event, such as
        ''' GetDataVersionCompletedEvent. The matching completion handler tests that field before
        ''' raising the event.
        ''' </summary>
        Public Event GetDataVersionCompleted As GetDataVersionCompletedEventHandler
        
        ''' <summary>
        ''' Raised only by OnGetPreviewDataVersionOperationCompleted, never by the blocking
        ''' GetPreviewDataVersion, whose caller gets the value as a return value instead.
        ''' </summary>
        Public Event GetPreviewDataVersionCompleted As GetPreviewDataVersionCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached after GetContentDataVersionAsync was started still receives that
        ''' call's completion, because the backing field is tested only when the request finishes.
        ''' </summary>
        Public Event GetContentDataVersionCompleted As GetContentDataVersionCompletedEventHandler
        
        ''' <summary>
        ''' Handlers get an args object built from the raw Results array. The blocking
        ''' GetBusinessServiceDataSet does its own cast instead and raises no event.
        ''' </summary>
        Public Event GetBusinessServiceDataSetCompleted As GetBusinessServiceDataSetCompletedEventHandler
        
        Public Event GetBusinessServiceDataSetByDomainCompleted As GetBusinessServiceDataSetByDomainCompletedEventHandler
        
        ''' <summary>
        ''' Paired only with the Preveiw business-service callback. Attaching a handler here has no
        ''' effect on completions of the non-Preveiw operation.
        ''' </summary>
        Public Event GetPreveiwBusinessServiceDataSetByDomainCompleted As GetPreveiwBusinessServiceDataSetByDomainCompletedEventHandler
        
        Public Event GetPricingDataSetCompleted As GetPricingDataSetCompletedEventHandler
        
        Public Event GetProductDataSetCompleted As GetProductDataSetCompletedEventHandler
        
        Public Event GetProductDataSetByVersionCompleted As GetProductDataSetByVersionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the two-Integer product request. The handler receives the same UserState
        ''' object that was passed to the three-argument Async overload.
        ''' </summary>
        Public Event GetProductDataSetByVersionAndDomainCodeCompleted As GetProductDataSetByVersionAndDomainCodeCompletedEventHandler
        
        Public Event GetPreveiwProductDataSetByVersionCompleted As GetPreveiwProductDataSetByVersionCompletedEventHandler
        
        Public Event GetContentDataSetCompleted As GetContentDataSetCompletedEventHandler
        
        Public Event GetPreveiwContentDataSetCompleted As GetPreveiwContentDataSetCompletedEventHandler
        
        ''' <summary>
        ''' Raised for the content request that sends no domain, separately from
        ''' GetContentDataSetCompleted.
        ''' </summary>
        Public Event GetAllContentDataSetCompleted As GetAllContentDataSetCompletedEventHandler
        
        ''' <summary>
        ''' The handler type receives a result args object, even though the operation name ends in
        ''' List; the blocking form returns a DataSet.
        ''' </summary>
        Public Event GetLanguageListCompleted As GetLanguageListCompletedEventHandler
        
        Public Event GetCMSDataSetCompleted As GetCMSDataSetCompletedEventHandler
        
        Public Event GetOTIISCMSUserDataSetCompleted As GetOTIISCMSUserDataSetCompletedEventHandler
        
        Public Event GetLocationDataSetCompleted As GetLocationDataSetCompletedEventHandler
        
        Public Event GetLocationDataSetByDomainCompleted As GetLocationDataSetByDomainCompletedEventHandler
        
        Public Event GetPreveiwLocationDataSetByDomainCompleted As GetPreveiwLocationDataSetByDomainCompletedEventHandler
        
        Public Event GetCorporateGovDataSetCompleted As GetCorporateGovDataSetCompletedEventHandler
        
        Public Event GetCorporateGovDataSetByDomainCodeCompleted As GetCorporateGovDataSetByDomainCodeCompletedEventHandler
        
        Public Event GetPreveiwCorporateGovDataSetCompleted As GetPreveiwCorporateGovDataSetCompletedEventHandler
        
        ''' <summary>
        ''' Handlers get the DataSet the service sent back, not the one passed to SaveEnquiryAsync.
        ''' </summary>
        Public Event SaveEnquiryCompleted As SaveEnquiryCompletedEventHandler
        
        Public Event SaveEnquiryWithEmailCompleted As SaveEnquiryWithEmailCompletedEventHandler
        
        ''' <summary>
        ''' The handler passes a plain System.ComponentModel.AsyncCompletedEventArgs, so this
        ''' event's delegate type must accept that class as its second parameter.
        ''' </summary>
        Public Event SendEnquiryEmailCompleted As SendEnquiryEmailCompletedEventHandler
        
        Public Event SendEnquiryEmailToCompleted As SendEnquiryEmailToCompletedEventHandler
        
        Public Event GetSmartOfficeDataSetCompleted As GetSmartOfficeDataSetCompletedEventHandler
        
        Public Event GetSmartOfficeDataSetByDomainCompleted As GetSmartOfficeDataSetByDomainCompletedEventHandler
        
        Public Event GetPreveiwSmartOfficeDataSetByDomainCompleted As GetPreveiwSmartOfficeDataSetByDomainCompletedEventHandler
        
        ''' <summary>
        ''' Each completion carries its own Results array, so two pending existence checks never
        ''' share a Boolean.
        ''' </summary>
        Public Event CheckContentExistCompleted As CheckContentExistCompletedEventHandler
        
        Public Event CopyContentToDomainCompleted As CopyContentToDomainCompletedEventHandler
        
        ''' <summary>
        ''' Raised with the Boolean answer when the call succeeded, or with Error set when it
        ''' failed; the two outcomes arrive through the same event.
        ''' </summary>
        Public Event LoginCompleted As LoginCompletedEventHandler
        
        ''' <summary>
        ''' The only event whose result comes from the typed DataVersionDataSet operation.
        ''' </summary>
        Public Event GetDataVersionDataSetCompleted As GetDataVersionDataSetCompletedEventHandler
        
        Public Event CommitContentDataCompleted As CommitContentDataCompletedEventHandler
        
        Public Event RollbackContentDataCompleted As RollbackContentDataCompletedEventHandler
        
        ''' <summary>
        ''' Like the other events for operations without a result, it delivers only Error, Cancelled
        ''' and UserState.
        ''' </summary>
        Public Event SaveChangesCompleted As SaveChangesCompletedEventHandler
        
        ''' <summary>
        ''' The attribute supplies the SOAP action and the request and response namespaces for this
        ''' operation. Invoke locates this method by the name passed as its first argument, so that
        ''' string must stay equal to the method's own name if either is renamed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDataVersion(ByVal CacheType As Integer) As Integer
            ' The argument array is positional. Its order must match this method's parameter
            ' order, which is also the element order in the request body. A server fault arrives
            ' here as a SoapException and a transport failure as a WebException; both are thrown
            ' to the caller.
            Dim results() As Object = Me.Invoke("GetDataVersion", New Object() {CacheType})
            ' The first element of the results array is the operation's return value. Under Option
            ' Strict Off, CType converts it to the declared type.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. A call started this way cannot be singled out
        ''' later with CancelAsync, and its completion cannot be told apart from other such calls.
        ''' </summary>
        Public Overloads Sub GetDataVersionAsync(ByVal CacheType As Integer)
            ' Forwarding to the two-argument overload keeps the callback setup and the InvokeAsync
            ' call in one place, so a change to either reaches both public forms.
            Me.GetDataVersionAsync(CacheType, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState goes to InvokeAsync untouched and comes back as UserState in the completion
        ''' event. The class itself never reads it.
        ''' </summary>
        Public Overloads Sub GetDataVersionAsync(ByVal CacheType As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and reused for every
            ' later call on this instance. It always points at the private handler below, never at
            ' caller code.
            If (Me.GetDataVersionOperationCompleted Is Nothing) Then
                ' AddressOf Me binds the delegate to this instance, so a completion always runs
                ' the handler of the client that started the call and not that of another client
                ' instance.
                Me.GetDataVersionOperationCompleted = AddressOf Me.OnGetDataVersionOperationCompleted
            End If
            ' Returns immediately. The result arrives only through GetDataVersionCompleted.
            ' Concurrent calls on one instance should each carry their own userState object so
            ' their completions and cancellations can be told apart.
            Me.InvokeAsync("GetDataVersion", New Object() {CacheType}, Me.GetDataVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request finishes, fails or is cancelled, on the synchronization context
        ''' captured when InvokeAsync was called. In a Windows Forms application that is the UI
        ''' thread. If no handler is attached, the result and any error are dropped without notice.
        ''' </summary>
        Private Sub OnGetDataVersionOperationCompleted(ByVal arg As Object)
            ' GetDataVersionCompletedEvent is the hidden backing field that Visual Basic creates
            ' for the GetDataVersionCompleted event. It is Nothing while no handler is attached.
            If (Not (Me.GetDataVersionCompletedEvent) Is Nothing) Then
                ' Error, Cancelled and UserState are always passed on. Handlers must check Error
                ' and Cancelled before reading the result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The arguments come from invokeArgs, not from any field, so concurrent
                ' completions of this operation each carry their own values.
                RaiseEvent GetDataVersionCompleted(Me, New GetDataVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same Integer-in, Integer-out shape as GetDataVersion. The action here and the wrapper
        ''' element taken from the method name are what send the request to the preview operation
        ''' instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreviewDataVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviewDataVersion(ByVal CacheType As Integer) As Integer
            ' A single CacheType gives a one-element array. Passing the same CacheType here and to
            ' GetDataVersion calls two different operations, and nothing in this class relates
            ' their answers.
            Dim results() As Object = Me.Invoke("GetPreviewDataVersion", New Object() {CacheType})
            ' Invoke deserializes the response using this method's declared Integer return type,
            ' so results(0) already holds a boxed Integer and the conversion only unboxes it.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetPreviewDataVersionAsync(ByVal CacheType As Integer)
            Me.GetPreviewDataVersionAsync(CacheType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three steps as GetDataVersionAsync: cache the callback, pack the arguments in
        ''' signature order, start the call. Only the names differ.
        ''' </summary>
        Public Overloads Sub GetPreviewDataVersionAsync(ByVal CacheType As Integer, ByVal userState As Object)
            ' Two threads reaching this test at the same moment could each create a delegate. Both
            ' point at the same handler, so whichever assignment wins, completions behave the
            ' same.
            If (Me.GetPreviewDataVersionOperationCompleted Is Nothing) Then
                Me.GetPreviewDataVersionOperationCompleted = AddressOf Me.OnGetPreviewDataVersionOperationCompleted
            End If
            ' Because the preview field is passed here, completion reaches
            ' OnGetPreviewDataVersionOperationCompleted and raises GetPreviewDataVersionCompleted,
            ' never the plain version event.
            Me.InvokeAsync("GetPreviewDataVersion", New Object() {CacheType}, Me.GetPreviewDataVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviewDataVersionOperationCompleted(ByVal arg As Object)
            ' Testing the backing field first skips the cast and the args allocation when nobody
            ' is listening. RaiseEvent by itself would skip only the call.
            If (Not (Me.GetPreviewDataVersionCompletedEvent) Is Nothing) Then
                ' The base class hands over its completion data as Object. This cast recovers the
                ' InvokeCompletedEventArgs and throws InvalidCastException if anything else
                ' arrives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is forwarded, not results(0). Picking out and converting
                ' the version number is left to whatever reads the args object.
                RaiseEvent GetPreviewDataVersionCompleted(Me, New GetPreviewDataVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both parameters are Integer. Swapping DomainCode and DataType therefore compiles without
        ''' any warning, yet asks the service for a different version.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContentDataVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetContentDataVersion(ByVal DomainCode As Integer, ByVal DataType As Integer) As Integer
            ' Example: GetContentDataVersion(3, 7) sends 3 as DomainCode and 7 as DataType.
            ' GetContentDataVersion(7, 3) is accepted just the same and sends 7 as DomainCode and
            ' 3 as DataType.
            Dim results() As Object = Me.Invoke("GetContentDataVersion", New Object() {DomainCode, DataType})
            ' If this slot held Nothing, CType would give 0, the same value a real version 0
            ' produces.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, keeping DomainCode before DataType exactly as the
        ''' caller passed them.
        ''' </summary>
        Public Overloads Sub GetContentDataVersionAsync(ByVal DomainCode As Integer, ByVal DataType As Integer)
            Me.GetContentDataVersionAsync(DomainCode, DataType, Nothing)
        End Sub
        
        Public Overloads Sub GetContentDataVersionAsync(ByVal DomainCode As Integer, ByVal DataType As Integer, ByVal userState As Object)
            If (Me.GetContentDataVersionOperationCompleted Is Nothing) Then
                Me.GetContentDataVersionOperationCompleted = AddressOf Me.OnGetContentDataVersionOperationCompleted
            End If
            ' This array repeats the blocking method's order. Reordering the parameters means
            ' changing both arrays and all three signatures together.
            Me.InvokeAsync("GetContentDataVersion", New Object() {DomainCode, DataType}, Me.GetContentDataVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetContentDataVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetContentDataVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetContentDataVersionCompleted(Me, New GetContentDataVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No parameters go out. The returned DataSet carries its own schema, so callers find
        ''' tables and columns by the names the service sends, not by any type known here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBusinessServiceDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBusinessServiceDataSet() As System.Data.DataSet
            ' New Object(-1) {} is an empty array. The operation takes no parameters, but Invoke
            ' still requires an array.
            Dim results() As Object = Me.Invoke("GetBusinessServiceDataSet", New Object(-1) {})
            ' If the slot held Nothing, CType would return Nothing rather than throw, and the
            ' first failure would come where a caller reads Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Parameterless operations still get both Async overloads; the only difference between
        ''' them is whether a userState is supplied.
        ''' </summary>
        Public Overloads Sub GetBusinessServiceDataSetAsync()
            Me.GetBusinessServiceDataSetAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' After the first call caches the callback, each call only builds an empty argument array
        ''' and starts the request.
        ''' </summary>
        Public Overloads Sub GetBusinessServiceDataSetAsync(ByVal userState As Object)
            If (Me.GetBusinessServiceDataSetOperationCompleted Is Nothing) Then
                Me.GetBusinessServiceDataSetOperationCompleted = AddressOf Me.OnGetBusinessServiceDataSetOperationCompleted
            End If
            ' An empty array is passed here, as in the blocking form, so the request's wrapper
            ' element has no child elements.
            Me.InvokeAsync("GetBusinessServiceDataSet", New Object(-1) {}, Me.GetBusinessServiceDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBusinessServiceDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBusinessServiceDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On this path the DataSet reaches handlers only through the args object built
                ' here; the blocking form's cast is not repeated.
                RaiseEvent GetBusinessServiceDataSetCompleted(Me, New GetBusinessServiceDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter is spelled domaincode, and in wrapped literal style the request element is
        ''' named after the parameter. This operation therefore sends a domaincode element while
        ''' several others send DomainCode, and renaming the parameter would change what goes on the
        ''' wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBusinessServiceDataSetByDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBusinessServiceDataSetByDomain(ByVal domaincode As Integer) As System.Data.DataSet
            ' One Integer gives one element. The value is sent as given, with no range check on
            ' this side.
            Dim results() As Object = Me.Invoke("GetBusinessServiceDataSetByDomain", New Object() {domaincode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetBusinessServiceDataSetByDomainAsync(ByVal domaincode As Integer)
            Me.GetBusinessServiceDataSetByDomainAsync(domaincode, Nothing)
        End Sub
        
        Public Overloads Sub GetBusinessServiceDataSetByDomainAsync(ByVal domaincode As Integer, ByVal userState As Object)
            If (Me.GetBusinessServiceDataSetByDomainOperationCompleted Is Nothing) Then
                Me.GetBusinessServiceDataSetByDomainOperationCompleted = AddressOf Me.OnGetBusinessServiceDataSetByDomainOperationCompleted
            End If
            ' Packs domaincode exactly as the blocking method does, so both paths produce the same
            ' request body.
            Me.InvokeAsync("GetBusinessServiceDataSetByDomain", New Object() {domaincode}, Me.GetBusinessServiceDataSetByDomainOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBusinessServiceDataSetByDomainOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetBusinessServiceDataSetByDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBusinessServiceDataSetByDomainCompleted(Me, New GetBusinessServiceDataSetByDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same single lowercase domaincode parameter as GetBusinessServiceDataSetByDomain. The
        ''' Preveiw action and wrapper name are the only request-level differences.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreveiwBusinessServiceDataSetByDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreveiwBusinessServiceDataSetByDomain(ByVal domaincode As Integer) As System.Data.DataSet
            ' Sending the same domaincode here and to GetBusinessServiceDataSetByDomain calls two
            ' separate operations, and each call deserializes its own DataSet instance.
            Dim results() As Object = Me.Invoke("GetPreveiwBusinessServiceDataSetByDomain", New Object() {domaincode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPreveiwBusinessServiceDataSetByDomainAsync(ByVal domaincode As Integer)
            Me.GetPreveiwBusinessServiceDataSetByDomainAsync(domaincode, Nothing)
        End Sub
        
        Public Overloads Sub GetPreveiwBusinessServiceDataSetByDomainAsync(ByVal domaincode As Integer, ByVal userState As Object)
            If (Me.GetPreveiwBusinessServiceDataSetByDomainOperationCompleted Is Nothing) Then
                Me.GetPreveiwBusinessServiceDataSetByDomainOperationCompleted = AddressOf Me.OnGetPreveiwBusinessServiceDataSetByDomainOperationCompleted
            End If
            ' The Preveiw callback field is passed, so this completion raises
            ' GetPreveiwBusinessServiceDataSetByDomainCompleted and not the non-Preveiw event.
            Me.InvokeAsync("GetPreveiwBusinessServiceDataSetByDomain", New Object() {domaincode}, Me.GetPreveiwBusinessServiceDataSetByDomainOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreveiwBusinessServiceDataSetByDomainOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreveiwBusinessServiceDataSetByDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreveiwBusinessServiceDataSetByDomainCompleted(Me, New GetPreveiwBusinessServiceDataSetByDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CityCode must come before CurrencyCode in the array. Both are strings, so a swap
        ''' compiles silently and sends each value in the other's element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPricingDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPricingDataSet(ByVal CityCode As String, ByVal CurrencyCode As String) As System.Data.DataSet
            ' Both strings go into the array as given; nothing on this side trims them or changes
            ' their case before serialization.
            Dim results() As Object = Me.Invoke("GetPricingDataSet", New Object() {CityCode, CurrencyCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards both strings unchanged, with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetPricingDataSetAsync(ByVal CityCode As String, ByVal CurrencyCode As String)
            Me.GetPricingDataSetAsync(CityCode, CurrencyCode, Nothing)
        End Sub
        
        Public Overloads Sub GetPricingDataSetAsync(ByVal CityCode As String, ByVal CurrencyCode As String, ByVal userState As Object)
            If (Me.GetPricingDataSetOperationCompleted Is Nothing) Then
                Me.GetPricingDataSetOperationCompleted = AddressOf Me.OnGetPricingDataSetOperationCompleted
            End If
            ' The async array also lists CityCode then CurrencyCode, so the blocking and async
            ' paths send identical bodies.
            Me.InvokeAsync("GetPricingDataSet", New Object() {CityCode, CurrencyCode}, Me.GetPricingDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPricingDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPricingDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPricingDataSetCompleted(Me, New GetPricingDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends nothing. The product operations below narrow the request first by VersionNo, then
        ''' by VersionNo and DomainCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProductDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductDataSet() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetProductDataSet", New Object(-1) {})
            ' Each call deserializes a new DataSet, so results from two calls never share rows or
            ' tables in the client.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductDataSetAsync()
            Me.GetProductDataSetAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetProductDataSetAsync(ByVal userState As Object)
            If (Me.GetProductDataSetOperationCompleted Is Nothing) Then
                Me.GetProductDataSetOperationCompleted = AddressOf Me.OnGetProductDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetProductDataSet", New Object(-1) {}, Me.GetProductDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductDataSetCompleted(Me, New GetProductDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single VersionNo goes out and no DomainCode is sent, unlike the two product operations
        ''' that follow.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProductDataSetByVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductDataSetByVersion(ByVal VersionNo As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetProductDataSetByVersion", New Object() {VersionNo})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductDataSetByVersionAsync(ByVal VersionNo As Integer)
            Me.GetProductDataSetByVersionAsync(VersionNo, Nothing)
        End Sub
        
        Public Overloads Sub GetProductDataSetByVersionAsync(ByVal VersionNo As Integer, ByVal userState As Object)
            If (Me.GetProductDataSetByVersionOperationCompleted Is Nothing) Then
                Me.GetProductDataSetByVersionOperationCompleted = AddressOf Me.OnGetProductDataSetByVersionOperationCompleted
            End If
            ' The callback passed here belongs to this operation alone, so a pending
            ' GetProductDataSetAsync call completes separately.
            Me.InvokeAsync("GetProductDataSetByVersion", New Object() {VersionNo}, Me.GetProductDataSetByVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductDataSetByVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductDataSetByVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductDataSetByVersionCompleted(Me, New GetProductDataSetByVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' VersionNo comes before DomainCode in both the signature and the request. Both are
        ''' Integer, so the compiler cannot catch a swap.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProductDataSetByVersionAndDomainCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductDataSetByVersionAndDomainCode(ByVal VersionNo As Integer, ByVal DomainCode As Integer) As System.Data.DataSet
            ' Example: GetProductDataSetByVersionAndDomainCode(5, 2) sends VersionNo 5 and
            ' DomainCode 2. The call (2, 5) compiles the same way and sends VersionNo 2 and
            ' DomainCode 5.
            Dim results() As Object = Me.Invoke("GetProductDataSetByVersionAndDomainCode", New Object() {VersionNo, DomainCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductDataSetByVersionAndDomainCodeAsync(ByVal VersionNo As Integer, ByVal DomainCode As Integer)
            Me.GetProductDataSetByVersionAndDomainCodeAsync(VersionNo, DomainCode, Nothing)
        End Sub
        
        Public Overloads Sub GetProductDataSetByVersionAndDomainCodeAsync(ByVal VersionNo As Integer, ByVal DomainCode As Integer, ByVal userState As Object)
            If (Me.GetProductDataSetByVersionAndDomainCodeOperationCompleted Is Nothing) Then
                Me.GetProductDataSetByVersionAndDomainCodeOperationCompleted = AddressOf Me.OnGetProductDataSetByVersionAndDomainCodeOperationCompleted
            End If
            ' Keeps VersionNo before DomainCode, as the blocking call does.
            Me.InvokeAsync("GetProductDataSetByVersionAndDomainCode", New Object() {VersionNo, DomainCode}, Me.GetProductDataSetByVersionAndDomainCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductDataSetByVersionAndDomainCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductDataSetByVersionAndDomainCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductDataSetByVersionAndDomainCodeCompleted(Me, New GetProductDataSetByVersionAndDomainCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike GetProductDataSetByVersion, this variant also takes a DomainCode. The argument
        ''' order is VersionNo then DomainCode, the same as GetProductDataSetByVersionAndDomainCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreveiwProductDataSetByVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreveiwProductDataSetByVersion(ByVal VersionNo As Integer, ByVal DomainCode As Integer) As System.Data.DataSet
            ' Apart from the name and action, this request matches
            ' GetProductDataSetByVersionAndDomainCode: the same two Integers in the same order.
            Dim results() As Object = Me.Invoke("GetPreveiwProductDataSetByVersion", New Object() {VersionNo, DomainCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPreveiwProductDataSetByVersionAsync(ByVal VersionNo As Integer, ByVal DomainCode As Integer)
            Me.GetPreveiwProductDataSetByVersionAsync(VersionNo, DomainCode, Nothing)
        End Sub
        
        Public Overloads Sub GetPreveiwProductDataSetByVersionAsync(ByVal VersionNo As Integer, ByVal DomainCode As Integer, ByVal userState As Object)
            If (Me.GetPreveiwProductDataSetByVersionOperationCompleted Is Nothing) Then
                Me.GetPreveiwProductDataSetByVersionOperationCompleted = AddressOf Me.OnGetPreveiwProductDataSetByVersionOperationCompleted
            End If
            Me.InvokeAsync("GetPreveiwProductDataSetByVersion", New Object() {VersionNo, DomainCode}, Me.GetPreveiwProductDataSetByVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreveiwProductDataSetByVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreveiwProductDataSetByVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreveiwProductDataSetByVersionCompleted(Me, New GetPreveiwProductDataSetByVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DomainCode is the only filter sent. GetAllContentDataSet below sends none, and
        ''' GetPreveiwContentDataSet sends the same single Integer to a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContentDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetContentDataSet(ByVal DomainCode As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetContentDataSet", New Object() {DomainCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetContentDataSetAsync(ByVal DomainCode As Integer)
            Me.GetContentDataSetAsync(DomainCode, Nothing)
        End Sub
        
        Public Overloads Sub GetContentDataSetAsync(ByVal DomainCode As Integer, ByVal userState As Object)
            If (Me.GetContentDataSetOperationCompleted Is Nothing) Then
                Me.GetContentDataSetOperationCompleted = AddressOf Me.OnGetContentDataSetOperationCompleted
            End If
            ' The argument array is built fresh on each call, so concurrent calls with different
            ' DomainCode values do not share state.
            Me.InvokeAsync("GetContentDataSet", New Object() {DomainCode}, Me.GetContentDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetContentDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetContentDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetContentDataSetCompleted(Me, New GetContentDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreveiwContentDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreveiwContentDataSet(ByVal DomainCode As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetPreveiwContentDataSet", New Object() {DomainCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPreveiwContentDataSetAsync(ByVal DomainCode As Integer)
            Me.GetPreveiwContentDataSetAsync(DomainCode, Nothing)
        End Sub
        
        Public Overloads Sub GetPreveiwContentDataSetAsync(ByVal DomainCode As Integer, ByVal userState As Object)
            If (Me.GetPreveiwContentDataSetOperationCompleted Is Nothing) Then
                Me.GetPreveiwContentDataSetOperationCompleted = AddressOf Me.OnGetPreveiwContentDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetPreveiwContentDataSet", New Object() {DomainCode}, Me.GetPreveiwContentDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreveiwContentDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreveiwContentDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreveiwContentDataSetCompleted(Me, New GetPreveiwContentDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike GetContentDataSet, no DomainCode is sent; the request body is an empty wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllContentDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllContentDataSet() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetAllContentDataSet", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetAllContentDataSetAsync()
            Me.GetAllContentDataSetAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetAllContentDataSetAsync(ByVal userState As Object)
            If (Me.GetAllContentDataSetOperationCompleted Is Nothing) Then
                Me.GetAllContentDataSetOperationCompleted = AddressOf Me.OnGetAllContentDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetAllContentDataSet", New Object(-1) {}, Me.GetAllContentDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllContentDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllContentDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAllContentDataSetCompleted(Me, New GetAllContentDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Even though the name ends in List, the result is a DataSet, converted the same way as in
        ''' the other DataSet operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLanguageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLanguageList() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetLanguageList", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetLanguageListAsync()
            Me.GetLanguageListAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetLanguageListAsync(ByVal userState As Object)
            If (Me.GetLanguageListOperationCompleted Is Nothing) Then
                Me.GetLanguageListOperationCompleted = AddressOf Me.OnGetLanguageListOperationCompleted
            End If
            Me.InvokeAsync("GetLanguageList", New Object(-1) {}, Me.GetLanguageListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLanguageListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLanguageListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLanguageListCompleted(Me, New GetLanguageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No parameters; the whole response is read into one new DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCMSDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCMSDataSet() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetCMSDataSet", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCMSDataSetAsync()
            Me.GetCMSDataSetAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetCMSDataSetAsync(ByVal userState As Object)
            If (Me.GetCMSDataSetOperationCompleted Is Nothing) Then
                Me.GetCMSDataSetOperationCompleted = AddressOf Me.OnGetCMSDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetCMSDataSet", New Object(-1) {}, Me.GetCMSDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCMSDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCMSDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCMSDataSetCompleted(Me, New GetCMSDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The name is used unchanged in the action, the Invoke string and the method; all three
        ''' must stay identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOTIISCMSUserDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOTIISCMSUserDataSet() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetOTIISCMSUserDataSet", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetOTIISCMSUserDataSetAsync()
            Me.GetOTIISCMSUserDataSetAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetOTIISCMSUserDataSetAsync(ByVal userState As Object)
            If (Me.GetOTIISCMSUserDataSetOperationCompleted Is Nothing) Then
                Me.GetOTIISCMSUserDataSetOperationCompleted = AddressOf Me.OnGetOTIISCMSUserDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetOTIISCMSUserDataSet", New Object(-1) {}, Me.GetOTIISCMSUserDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOTIISCMSUserDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOTIISCMSUserDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOTIISCMSUserDataSetCompleted(Me, New GetOTIISCMSUserDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends no parameters, unlike the ByDomain location operations that follow.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLocationDataSet() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetLocationDataSet", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetLocationDataSetAsync()
            Me.GetLocationDataSetAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetLocationDataSetAsync(ByVal userState As Object)
            If (Me.GetLocationDataSetOperationCompleted Is Nothing) Then
                Me.GetLocationDataSetOperationCompleted = AddressOf Me.OnGetLocationDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetLocationDataSet", New Object(-1) {}, Me.GetLocationDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLocationDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLocationDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLocationDataSetCompleted(Me, New GetLocationDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the element is DomainCode in capitals, unlike the lowercase domaincode of the
        ''' BusinessService ByDomain operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationDataSetByDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLocationDataSetByDomain(ByVal DomainCode As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetLocationDataSetByDomain", New Object() {DomainCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetLocationDataSetByDomainAsync(ByVal DomainCode As Integer)
            Me.GetLocationDataSetByDomainAsync(DomainCode, Nothing)
        End Sub
        
        Public Overloads Sub GetLocationDataSetByDomainAsync(ByVal DomainCode As Integer, ByVal userState As Object)
            If (Me.GetLocationDataSetByDomainOperationCompleted Is Nothing) Then
                Me.GetLocationDataSetByDomainOperationCompleted = AddressOf Me.OnGetLocationDataSetByDomainOperationCompleted
            End If
            Me.InvokeAsync("GetLocationDataSetByDomain", New Object() {DomainCode}, Me.GetLocationDataSetByDomainOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLocationDataSetByDomainOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLocationDataSetByDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLocationDataSetByDomainCompleted(Me, New GetLocationDataSetByDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same single DomainCode as GetLocationDataSetByDomain, but sent to the Preveiw operation
        ''' with its own callback and event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreveiwLocationDataSetByDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreveiwLocationDataSetByDomain(ByVal DomainCode As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetPreveiwLocationDataSetByDomain", New Object() {DomainCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPreveiwLocationDataSetByDomainAsync(ByVal DomainCode As Integer)
            Me.GetPreveiwLocationDataSetByDomainAsync(DomainCode, Nothing)
        End Sub
        
        Public Overloads Sub GetPreveiwLocationDataSetByDomainAsync(ByVal DomainCode As Integer, ByVal userState As Object)
            If (Me.GetPreveiwLocationDataSetByDomainOperationCompleted Is Nothing) Then
                Me.GetPreveiwLocationDataSetByDomainOperationCompleted = AddressOf Me.OnGetPreveiwLocationDataSetByDomainOperationCompleted
            End If
            Me.InvokeAsync("GetPreveiwLocationDataSetByDomain", New Object() {DomainCode}, Me.GetPreveiwLocationDataSetByDomainOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreveiwLocationDataSetByDomainOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreveiwLocationDataSetByDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreveiwLocationDataSetByDomainCompleted(Me, New GetPreveiwLocationDataSetByDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No parameters; the two corporate operations below both send DomainCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCorporateGovDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCorporateGovDataSet() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetCorporateGovDataSet", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCorporateGovDataSetAsync()
            Me.GetCorporateGovDataSetAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetCorporateGovDataSetAsync(ByVal userState As Object)
            If (Me.GetCorporateGovDataSetOperationCompleted Is Nothing) Then
                Me.GetCorporateGovDataSetOperationCompleted = AddressOf Me.OnGetCorporateGovDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetCorporateGovDataSet", New Object(-1) {}, Me.GetCorporateGovDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCorporateGovDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCorporateGovDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCorporateGovDataSetCompleted(Me, New GetCorporateGovDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The name ends in ByDomainCode while the location and business-service counterparts end
        ''' in ByDomain. The Invoke string must use this exact form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCorporateGovDataSetByDomainCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCorporateGovDataSetByDomainCode(ByVal DomainCode As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetCorporateGovDataSetByDomainCode", New Object() {DomainCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCorporateGovDataSetByDomainCodeAsync(ByVal DomainCode As Integer)
            Me.GetCorporateGovDataSetByDomainCodeAsync(DomainCode, Nothing)
        End Sub
        
        Public Overloads Sub GetCorporateGovDataSetByDomainCodeAsync(ByVal DomainCode As Integer, ByVal userState As Object)
            If (Me.GetCorporateGovDataSetByDomainCodeOperationCompleted Is Nothing) Then
                Me.GetCorporateGovDataSetByDomainCodeOperationCompleted = AddressOf Me.OnGetCorporateGovDataSetByDomainCodeOperationCompleted
            End If
            Me.InvokeAsync("GetCorporateGovDataSetByDomainCode", New Object() {DomainCode}, Me.GetCorporateGovDataSetByDomainCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCorporateGovDataSetByDomainCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCorporateGovDataSetByDomainCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCorporateGovDataSetByDomainCodeCompleted(Me, New GetCorporateGovDataSetByDomainCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes DomainCode even though its name has no ByDomain suffix, unlike
        ''' GetCorporateGovDataSet, which sends no parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreveiwCorporateGovDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreveiwCorporateGovDataSet(ByVal DomainCode As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetPreveiwCorporateGovDataSet", New Object() {DomainCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPreveiwCorporateGovDataSetAsync(ByVal DomainCode As Integer)
            Me.GetPreveiwCorporateGovDataSetAsync(DomainCode, Nothing)
        End Sub
        
        Public Overloads Sub GetPreveiwCorporateGovDataSetAsync(ByVal DomainCode As Integer, ByVal userState As Object)
            If (Me.GetPreveiwCorporateGovDataSetOperationCompleted Is Nothing) Then
                Me.GetPreveiwCorporateGovDataSetOperationCompleted = AddressOf Me.OnGetPreveiwCorporateGovDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetPreveiwCorporateGovDataSet", New Object() {DomainCode}, Me.GetPreveiwCorporateGovDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreveiwCorporateGovDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreveiwCorporateGovDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreveiwCorporateGovDataSetCompleted(Me, New GetPreveiwCorporateGovDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet is serialized into the request, and the service's answer comes back as a
        ''' separate DataSet. Anything the service fills in is seen only in the returned object,
        ''' never in ds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveEnquiry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveEnquiry(ByVal ds As System.Data.DataSet) As System.Data.DataSet
            ' ds is serialized into the request together with its schema. The DataSet in
            ' results(0) is a different instance built from the response.
            Dim results() As Object = Me.Invoke("SaveEnquiry", New Object() {ds})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaveEnquiryAsync(ByVal ds As System.Data.DataSet)
            Me.SaveEnquiryAsync(ds, Nothing)
        End Sub
        
        Public Overloads Sub SaveEnquiryAsync(ByVal ds As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveEnquiryOperationCompleted Is Nothing) Then
                Me.SaveEnquiryOperationCompleted = AddressOf Me.OnSaveEnquiryOperationCompleted
            End If
            ' The array holds the ds reference, and the request may still be serialized after this
            ' method returns, so ds should be left unchanged until the completion event arrives.
            Me.InvokeAsync("SaveEnquiry", New Object() {ds}, Me.SaveEnquiryOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveEnquiryOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveEnquiryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the service's DataSet from the args object. The completion does not
                ' update the ds that was sent.
                RaiseEvent SaveEnquiryCompleted(Me, New SaveEnquiryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The DataSet goes first and the address string second. As with SaveEnquiry, only the
        ''' returned DataSet reflects what the service stored.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveEnquiryWithEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveEnquiryWithEmail(ByVal ds As System.Data.DataSet, ByVal EmailSentTo As String) As System.Data.DataSet
            ' The DataSet and String parameters have no conversion between them, so a swapped call
            ' fails to compile even with Option Strict Off.
            Dim results() As Object = Me.Invoke("SaveEnquiryWithEmail", New Object() {ds, EmailSentTo})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SaveEnquiryWithEmailAsync(ByVal ds As System.Data.DataSet, ByVal EmailSentTo As String)
            Me.SaveEnquiryWithEmailAsync(ds, EmailSentTo, Nothing)
        End Sub
        
        Public Overloads Sub SaveEnquiryWithEmailAsync(ByVal ds As System.Data.DataSet, ByVal EmailSentTo As String, ByVal userState As Object)
            If (Me.SaveEnquiryWithEmailOperationCompleted Is Nothing) Then
                Me.SaveEnquiryWithEmailOperationCompleted = AddressOf Me.OnSaveEnquiryWithEmailOperationCompleted
            End If
            ' Same ds-then-string order as the blocking form. As with SaveEnquiryAsync, ds stays
            ' referenced by the pending request.
            Me.InvokeAsync("SaveEnquiryWithEmail", New Object() {ds, EmailSentTo}, Me.SaveEnquiryWithEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveEnquiryWithEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveEnquiryWithEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveEnquiryWithEmailCompleted(Me, New SaveEnquiryWithEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' There is no return value. The caller learns of a failure only through an exception
        ''' thrown by Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEnquiryEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SendEnquiryEmail(ByVal RefNo As Integer)
            ' Invoke still returns an array. It is dropped here because a Sub operation has no
            ' return value to read.
            Me.Invoke("SendEnquiryEmail", New Object() {RefNo})
        End Sub
        
        Public Overloads Sub SendEnquiryEmailAsync(ByVal RefNo As Integer)
            Me.SendEnquiryEmailAsync(RefNo, Nothing)
        End Sub
        
        Public Overloads Sub SendEnquiryEmailAsync(ByVal RefNo As Integer, ByVal userState As Object)
            If (Me.SendEnquiryEmailOperationCompleted Is Nothing) Then
                Me.SendEnquiryEmailOperationCompleted = AddressOf Me.OnSendEnquiryEmailOperationCompleted
            End If
            ' The completion of this call raises SendEnquiryEmailCompleted with no result, only
            ' Error, Cancelled and UserState.
            Me.InvokeAsync("SendEnquiryEmail", New Object() {RefNo}, Me.SendEnquiryEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendEnquiryEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendEnquiryEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Operations without a return value raise the plain AsyncCompletedEventArgs. It
                ' carries only Error, Cancelled and UserState, with no result.
                RaiseEvent SendEnquiryEmailCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RefNo comes before Recepient. The blocking form returns nothing, so success means only
        ''' that no exception was thrown.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEnquiryEmailTo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SendEnquiryEmailTo(ByVal RefNo As Integer, ByVal Recepient As String)
            ' With Option Strict Off, a swapped call such as SendEnquiryEmailTo(someText, 12)
            ' still compiles. The string is converted to Integer at run time, and
            ' InvalidCastException is thrown if it is not numeric.
            Me.Invoke("SendEnquiryEmailTo", New Object() {RefNo, Recepient})
        End Sub
        
        Public Overloads Sub SendEnquiryEmailToAsync(ByVal RefNo As Integer, ByVal Recepient As String)
            Me.SendEnquiryEmailToAsync(RefNo, Recepient, Nothing)
        End Sub
        
        Public Overloads Sub SendEnquiryEmailToAsync(ByVal RefNo As Integer, ByVal Recepient As String, ByVal userState As Object)
            If (Me.SendEnquiryEmailToOperationCompleted Is Nothing) Then
                Me.SendEnquiryEmailToOperationCompleted = AddressOf Me.OnSendEnquiryEmailToOperationCompleted
            End If
            Me.InvokeAsync("SendEnquiryEmailTo", New Object() {RefNo, Recepient}, Me.SendEnquiryEmailToOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendEnquiryEmailToOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendEnquiryEmailToCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result is forwarded. A handler can tell success only from Error being Nothing
                ' and Cancelled being False.
                RaiseEvent SendEnquiryEmailToCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSmartOfficeDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSmartOfficeDataSet() As System.Data.DataSet
            ' No parameters; the ByDomain SmartOffice operations below add one Integer each.
            Dim results() As Object = Me.Invoke("GetSmartOfficeDataSet", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSmartOfficeDataSetAsync()
            Me.GetSmartOfficeDataSetAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetSmartOfficeDataSetAsync(ByVal userState As Object)
            If (Me.GetSmartOfficeDataSetOperationCompleted Is Nothing) Then
                Me.GetSmartOfficeDataSetOperationCompleted = AddressOf Me.OnGetSmartOfficeDataSetOperationCompleted
            End If
            Me.InvokeAsync("GetSmartOfficeDataSet", New Object(-1) {}, Me.GetSmartOfficeDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSmartOfficeDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSmartOfficeDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSmartOfficeDataSetCompleted(Me, New GetSmartOfficeDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSmartOfficeDataSetByDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSmartOfficeDataSetByDomain(ByVal domaincode As Integer) As System.Data.DataSet
            ' Sends a lowercase domaincode element, as the business-service ByDomain operations
            ' do.
            Dim results() As Object = Me.Invoke("GetSmartOfficeDataSetByDomain", New Object() {domaincode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSmartOfficeDataSetByDomainAsync(ByVal domaincode As Integer)
            Me.GetSmartOfficeDataSetByDomainAsync(domaincode, Nothing)
        End Sub
        
        Public Overloads Sub GetSmartOfficeDataSetByDomainAsync(ByVal domaincode As Integer, ByVal userState As Object)
            If (Me.GetSmartOfficeDataSetByDomainOperationCompleted Is Nothing) Then
                Me.GetSmartOfficeDataSetByDomainOperationCompleted = AddressOf Me.OnGetSmartOfficeDataSetByDomainOperationCompleted
            End If
            Me.InvokeAsync("GetSmartOfficeDataSetByDomain", New Object() {domaincode}, Me.GetSmartOfficeDataSetByDomainOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSmartOfficeDataSetByDomainOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSmartOfficeDataSetByDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSmartOfficeDataSetByDomainCompleted(Me, New GetSmartOfficeDataSetByDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreveiwSmartOfficeDataSetByDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreveiwSmartOfficeDataSetByDomain(ByVal DomainCode As Integer) As System.Data.DataSet
            ' This operation's element is DomainCode in capitals, unlike the domaincode sent by
            ' GetSmartOfficeDataSetByDomain. Each parameter name must keep its own case.
            Dim results() As Object = Me.Invoke("GetPreveiwSmartOfficeDataSetByDomain", New Object() {DomainCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPreveiwSmartOfficeDataSetByDomainAsync(ByVal DomainCode As Integer)
            Me.GetPreveiwSmartOfficeDataSetByDomainAsync(DomainCode, Nothing)
        End Sub
        
        Public Overloads Sub GetPreveiwSmartOfficeDataSetByDomainAsync(ByVal DomainCode As Integer, ByVal userState As Object)
            If (Me.GetPreveiwSmartOfficeDataSetByDomainOperationCompleted Is Nothing) Then
                Me.GetPreveiwSmartOfficeDataSetByDomainOperationCompleted = AddressOf Me.OnGetPreveiwSmartOfficeDataSetByDomainOperationCompleted
            End If
            Me.InvokeAsync("GetPreveiwSmartOfficeDataSetByDomain", New Object() {DomainCode}, Me.GetPreveiwSmartOfficeDataSetByDomainOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreveiwSmartOfficeDataSetByDomainOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreveiwSmartOfficeDataSetByDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPreveiwSmartOfficeDataSetByDomainCompleted(Me, New GetPreveiwSmartOfficeDataSetByDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckContentExist", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckContentExist(ByVal toDomain As Integer, ByVal toLanguage As Integer) As Boolean
            Dim results() As Object = Me.Invoke("CheckContentExist", New Object() {toDomain, toLanguage})
            ' If this slot held Nothing, CType would give False, the same value as a real negative
            ' answer.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CheckContentExistAsync(ByVal toDomain As Integer, ByVal toLanguage As Integer)
            Me.CheckContentExistAsync(toDomain, toLanguage, Nothing)
        End Sub
        
        Public Overloads Sub CheckContentExistAsync(ByVal toDomain As Integer, ByVal toLanguage As Integer, ByVal userState As Object)
            If (Me.CheckContentExistOperationCompleted Is Nothing) Then
                Me.CheckContentExistOperationCompleted = AddressOf Me.OnCheckContentExistOperationCompleted
            End If
            Me.InvokeAsync("CheckContentExist", New Object() {toDomain, toLanguage}, Me.CheckContentExistOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckContentExistOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckContentExistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckContentExistCompleted(Me, New CheckContentExistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CopyContentToDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CopyContentToDomain(ByVal fromDomain As Integer, ByVal toDomain As Integer, ByVal fromLanguage As Integer, ByVal toLanguage As Integer) As Boolean
            Dim results() As Object = Me.Invoke("CopyContentToDomain", New Object() {fromDomain, toDomain, fromLanguage, toLanguage})
            ' The Boolean is returned as is. An exception from Invoke is not turned into False, so
            ' a failed call and a False answer stay distinct.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CopyContentToDomainAsync(ByVal fromDomain As Integer, ByVal toDomain As Integer, ByVal fromLanguage As Integer, ByVal toLanguage As Integer)
            Me.CopyContentToDomainAsync(fromDomain, toDomain, fromLanguage, toLanguage, Nothing)
        End Sub
        
        Public Overloads Sub CopyContentToDomainAsync(ByVal fromDomain As Integer, ByVal toDomain As Integer, ByVal fromLanguage As Integer, ByVal toLanguage As Integer, ByVal userState As Object)
            If (Me.CopyContentToDomainOperationCompleted Is Nothing) Then
                Me.CopyContentToDomainOperationCompleted = AddressOf Me.OnCopyContentToDomainOperationCompleted
            End If
            ' The four values go into the array in the same domain-pair, language-pair order as
            ' the blocking form.
            Me.InvokeAsync("CopyContentToDomain", New Object() {fromDomain, toDomain, fromLanguage, toLanguage}, Me.CopyContentToDomainOperationCompleted, userState)
        End Sub
        
        Private Sub OnCopyContentToDomainOperationCompleted(ByVal arg As Object)
            If (Not (Me.CopyContentToDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CopyContentToDomainCompleted(Me, New CopyContentToDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The answer is only a Boolean. An exception from Invoke means the call itself failed; it
        ''' is not a False answer, so callers must handle the two cases separately.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Login", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Login(ByVal username As String, ByVal pwd As String) As Boolean
            ' username comes before pwd. Both are strings, so a swapped call compiles and sends
            ' each value in the other's element. Nothing in this class keeps the result or the
            ' values after the call.
            Dim results() As Object = Me.Invoke("Login", New Object() {username, pwd})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LoginAsync(ByVal username As String, ByVal pwd As String)
            Me.LoginAsync(username, pwd, Nothing)
        End Sub
        
        Public Overloads Sub LoginAsync(ByVal username As String, ByVal pwd As String, ByVal userState As Object)
            If (Me.LoginOperationCompleted Is Nothing) Then
                Me.LoginOperationCompleted = AddressOf Me.OnLoginOperationCompleted
            End If
            ' As with the blocking form, the Boolean is not stored on this instance. Only
            ' LoginCompleted handlers see it.
            Me.InvokeAsync("Login", New Object() {username, pwd}, Me.LoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoginCompleted(Me, New LoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the typed DataVersionDataSet instead of a plain DataSet. The response must
        ''' deserialize into that type for the cast below to succeed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataVersionDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDataVersionDataSet() As DataVersionDataSet
            ' No parameters. The response is deserialized into DataVersionDataSet because that is
            ' this method's declared return type.
            Dim results() As Object = Me.Invoke("GetDataVersionDataSet", New Object(-1) {})
            ' This is a reference conversion. It throws InvalidCastException only if results(0)
            ' holds some other non-Nothing type.
            Return CType(results(0),DataVersionDataSet)
        End Function
        
        Public Overloads Sub GetDataVersionDataSetAsync()
            Me.GetDataVersionDataSetAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetDataVersionDataSetAsync(ByVal userState As Object)
            If (Me.GetDataVersionDataSetOperationCompleted Is Nothing) Then
                Me.GetDataVersionDataSetOperationCompleted = AddressOf Me.OnGetDataVersionDataSetOperationCompleted
            End If
            ' Completes through the typed-result event, and handlers receive the raw Results
            ' array.
            Me.InvokeAsync("GetDataVersionDataSet", New Object(-1) {}, Me.GetDataVersionDataSetOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDataVersionDataSetOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDataVersionDataSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDataVersionDataSetCompleted(Me, New GetDataVersionDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' There is no return value. A completed call with no exception is the only sign the commit
        ''' was accepted, and the Comment string is sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommitContentData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CommitContentData(ByVal DomainCode As Integer, ByVal Comment As String)
            ' With Option Strict Off, a swapped call still compiles. A non-numeric Comment placed
            ' where DomainCode belongs throws InvalidCastException at run time.
            Me.Invoke("CommitContentData", New Object() {DomainCode, Comment})
        End Sub
        
        Public Overloads Sub CommitContentDataAsync(ByVal DomainCode As Integer, ByVal Comment As String)
            Me.CommitContentDataAsync(DomainCode, Comment, Nothing)
        End Sub
        
        Public Overloads Sub CommitContentDataAsync(ByVal DomainCode As Integer, ByVal Comment As String, ByVal userState As Object)
            If (Me.CommitContentDataOperationCompleted Is Nothing) Then
                Me.CommitContentDataOperationCompleted = AddressOf Me.OnCommitContentDataOperationCompleted
            End If
            ' DomainCode and Comment go in the same order as in the blocking call.
            Me.InvokeAsync("CommitContentData", New Object() {DomainCode, Comment}, Me.CommitContentDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnCommitContentDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.CommitContentDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the other operations without a return value, this raises the plain
                ' AsyncCompletedEventArgs.
                RaiseEvent CommitContentDataCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DomainCode comes before VersionNo, and both are Integer, so a swap compiles silently.
        ''' Nothing is returned, so failure shows only as an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RollbackContentData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RollbackContentData(ByVal DomainCode As Integer, ByVal VersionNo As Integer)
            ' Example: RollbackContentData(4, 9) sends DomainCode 4 and VersionNo 9.
            ' RollbackContentData(9, 4) sends DomainCode 9 and VersionNo 4.
            Me.Invoke("RollbackContentData", New Object() {DomainCode, VersionNo})
        End Sub
        
        Public Overloads Sub RollbackContentDataAsync(ByVal DomainCode As Integer, ByVal VersionNo As Integer)
            Me.RollbackContentDataAsync(DomainCode, VersionNo, Nothing)
        End Sub
        
        Public Overloads Sub RollbackContentDataAsync(ByVal DomainCode As Integer, ByVal VersionNo As Integer, ByVal userState As Object)
            If (Me.RollbackContentDataOperationCompleted Is Nothing) Then
                Me.RollbackContentDataOperationCompleted = AddressOf Me.OnRollbackContentDataOperationCompleted
            End If
            ' Like the blocking form, this returns no result. Handlers see only whether the call
            ' failed or was cancelled.
            Me.InvokeAsync("RollbackContentData", New Object() {DomainCode, VersionNo}, Me.RollbackContentDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnRollbackContentDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.RollbackContentDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RollbackContentDataCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The whole DataSet is sent and nothing comes back. Values the service assigns while
        ''' saving are not visible to the caller through this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveChanges", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveChanges(ByVal ds As System.Data.DataSet)
            ' This is a Sub operation, so the array Invoke returns is dropped and the caller sees
            ' only an exception or a normal return.
            Me.Invoke("SaveChanges", New Object() {ds})
        End Sub
        
        Public Overloads Sub SaveChangesAsync(ByVal ds As System.Data.DataSet)
            Me.SaveChangesAsync(ds, Nothing)
        End Sub
        
        Public Overloads Sub SaveChangesAsync(ByVal ds As System.Data.DataSet, ByVal userState As Object)
            If (Me.SaveChangesOperationCompleted Is Nothing) Then
                Me.SaveChangesOperationCompleted = AddressOf Me.OnSaveChangesOperationCompleted
            End If
            ' As with SaveEnquiryAsync, ds is still referenced by the pending request after this
            ' method returns.
            Me.InvokeAsync("SaveChanges", New Object() {ds}, Me.SaveChangesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveChangesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SaveChangesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState reach handlers; there is no DataSet to read
                ' back.
                RaiseEvent SaveChangesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels only the pending call whose userState is this exact object. Calls started
        ''' through the overloads without userState passed Nothing and cannot be targeted this way.
        ''' This is a plain pass-through to the base class.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Because of Shadows, a caller holding a base-class reference reaches the base method
            ' directly. Both routes act the same, since this body only forwards.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an endpoint as local only if the parsed host equals localhost, ignoring case, and
        ''' the port is 1024 or higher. Example: a localhost URL on port 8080 passes, a localhost
        ''' URL with no port reports 80 and fails, and a remote host fails whatever its port.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL counts as not local. This lets the constructor and the Url setter call
            ' this check even when no endpoint has been configured yet.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returning False here makes the constructor take its Else branch. A missing
                ' endpoint is then treated like a remote one, and the explicit flag is set to
                ' True.
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed string. A
            ' bad endpoint setting therefore fails here, inside the constructor or the Url setter,
            ' before any request is sent.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port comes from the parsed Uri. A URL with no explicit port reports its scheme
            ' default, 80 for http and 443 for https, and so never passes this test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Reached only when both tests pass, for example localhost on port 8080, or
                ' LOCALHOST in capitals on port 5000. A loopback address written as digits, or a
                ' machine name, fails the host test.
                Return true
            End If
            ' Reached for every other host, and for localhost on a port below 1024, including an
            ' explicit port 80.
            Return false
        End Function
    End Class
    
End Namespace
