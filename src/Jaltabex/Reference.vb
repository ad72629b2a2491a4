Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Jaltabex
    
    ''' <summary>
    ''' Client proxy for the freight-exchange SOAP service. Each operation comes as a blocking call,
    ''' a pair of Async overloads and a private completion handler that raises the matching
    ''' Completed event. Every operation uses wrapped, literal document-style messages. The service
    ''' namespace in the attributes must stay in step with the server, or calls will fail to match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WebServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class WebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached completion callback per operation. Each is created on the first Async call
        ''' and reused for every later one. Nothing else writes these fields, so each always points
        ''' at its own On...OperationCompleted handler.
        ''' </summary>
        Private Login_MemberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used only by GET_SoftVerAsync. The blocking GET_SoftVer never reads it, so on a proxy
        ''' used only synchronously this field and its siblings stay Nothing.
        ''' </summary>
        Private GET_SoftVerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Written only inside the three-argument Get_MemberNameStrAsync. The two-argument overload
        ''' reaches it by forwarding there with a Nothing userState.
        ''' </summary>
        Private Get_MemberNameStrOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Once set, points at OnGet_MemberPotenceOperationCompleted. That handler is the one place
        ''' in the class that builds Get_MemberPotenceCompletedEventArgs objects.
        ''' </summary>
        Private Get_MemberPotenceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Feeds GET_CityCompleted, whose args expose Result as an XmlNode, the same type the
        ''' blocking GET_City returns.
        ''' </summary>
        Private GET_CityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by every GET_SubCityAsync call on this instance. Pending calls differ only by
        ''' their userState, not by separate callbacks.
        ''' </summary>
        Private GET_SubCityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from the GET_City callback, so each completion raises only its own event even
        ''' though both operations return an XmlNode.
        ''' </summary>
        Private GET_EmptyCityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Follows the same lazy pattern as the field above, here tied to GET_EmptySubCity and its
        ''' Completed event.
        ''' </summary>
        Private GET_EmptySubCityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound on the first GET_SeaCityAsync call. The field belongs to each instance, not
        ''' Shared, so a second proxy object builds its own delegate.
        ''' </summary>
        Private GET_SeaCityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Carries only GET_SeaSubCity completions. Results from GET_SubCity or GET_EmptySubCity
        ''' never arrive through it.
        ''' </summary>
        Private GET_SeaSubCityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GET_CarStyleAsync only. GET_CarStyleCompleted is raised from the handler this
        ''' delegate targets and from nowhere else in the class.
        ''' </summary>
        Private GET_CarStyleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tied to GET_GoodsType. Its handler passes the decoded results on without looking at
        ''' their content.
        ''' </summary>
        Private GET_GoodsTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tied to GET_GoodsPack. Like the other list callbacks, it runs once per finished request,
        ''' whether the request succeeded, failed or was cancelled.
        ''' </summary>
        Private GET_GoodsPackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves GET_CarShowAsync, the first asynchronous operation here that sends arguments of
        ''' mixed type, an Integer followed by a String.
        ''' </summary>
        Private GET_CarShowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves GET_CarListAsync. The four paging and filter values travel through InvokeAsync,
        ''' while this delegate sees only the outcome.
        ''' </summary>
        Private GET_CarListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion path for CarAddAsync, the 22-value post. Its handler reports a Boolean
        ''' Result.
        ''' </summary>
        Private CarAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion path for GoodsAddAsync and its 23 string values. Its handler reports a
        ''' Boolean Result.
        ''' </summary>
        Private GoodsAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion path for ExpressAddAsync, which sends 11 strings and gets back a Boolean.
        ''' </summary>
        Private ExpressAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion path for MoveAddAsync. It is kept separate from the ExpressAdd field,
        ''' although both operations post similar contact fields and return a Boolean.
        ''' </summary>
        Private MoveAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion path for SeaAddAsync, the widest call in the class at 28 values.
        ''' </summary>
        Private SeaAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves GET_AnswerAsync. Its handler yields an XmlNode Result.
        ''' </summary>
        Private GET_AnswerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves GET_MemberIDAsync. Its handler yields a String Result.
        ''' </summary>
        Private GET_MemberIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves GET_MsgAsync. The similarly named field below belongs to GET_MsgS, a different
        ''' operation with a Boolean result.
        ''' </summary>
        Private GET_MsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves GET_MsgSAsync only. Swapping it with the GET_Msg field would raise the other
        ''' operation's event, and its Result cast would then fail.
        ''' </summary>
        Private GET_MsgSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves SendMsgAsync, whose Boolean outcome arrives through SendMsgCompleted.
        ''' </summary>
        Private SendMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves CompanyNameStrAsync. Its handler delivers an XmlNode Result, not a String.
        ''' </summary>
        Private CompanyNameStrOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once default credentials have been decided on purpose, whether by a caller, by the
        ''' constructor for a remote address, or by the UseDefaultCredentials setter. While it stays
        ''' False, the Url setter may switch default credentials off again when the address moves
        ''' away from localhost.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor must run first. The Url assignment below relies on base state,
            ' and so does the credential test.
            MyBase.New
            ' This goes through the shadowed Url setter below, not straight to the base property.
            ' The endpoint comes from the application settings, so changing that setting redirects
            ' every instance built afterwards.
            Me.Url = My.MySettings.Default.PriraVex_Jaltabex_Login
            ' Default Windows credentials are switched on automatically only for a localhost
            ' address on port 1024 or above. Any other address starts with the base default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' By now Url holds the settings address and has passed the localhost-and-port
                ' test, so the base property is True before any request can be sent.
                Me.UseDefaultCredentials = true
                ' This must follow the previous line. The shadowed UseDefaultCredentials setter
                ' sets the flag to True, and clearing it here keeps the choice automatic, so a
                ' later move to a remote Url can undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the credential setting counts as settled from the start.
                ' Later Url changes then never touch it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides. Code holding this object as a SoapHttpClientProtocol reaches the
        ''' base Url directly and skips the credential check below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads the base value with no extra logic, so a value written through a
                ' base-class reference shows up here too. Only writes differ between the two
                ' paths.
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are dropped only when three things hold: the current address
                ' is local, nobody chose credentials on purpose, and the new address is not local.
                ' For example, moving from localhost port 8080 to a remote host turns them off.
                ' Moving from one localhost port to another keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly, so the flag stays False. Going
                    ' through Me.UseDefaultCredentials would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Must come after the test above. The test compares the old MyBase.Url with the
                ' new value, and assigning first would compare the new address with itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also Shadows. Setting credentials through a base-class reference leaves the flag
        ''' untouched, so a later Url change could still undo that choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reports the base value, whichever path wrote it last: this setter, the Url
                ' setter's direct write, or a write through a base-class reference.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Every assignment through this property counts as explicit, even one that sets
                ' the current value again. From then on the Url setter leaves credentials alone.
                MyBase.UseDefaultCredentials = value
                ' Only the constructor ever writes False to this flag, and it runs before any
                ' caller can reach this setter. After one use of the setter, the automatic
                ' switch-off in the Url setter stays off for the life of the object.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event Login_MemberCompleted As Login_MemberCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_SoftVerCompleted As GET_SoftVerCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_MemberNameStrCompleted As Get_MemberNameStrCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_MemberPotenceCompleted As Get_MemberPotenceCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_CityCompleted As GET_CityCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_SubCityCompleted As GET_SubCityCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_EmptyCityCompleted As GET_EmptyCityCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_EmptySubCityCompleted As GET_EmptySubCityCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_SeaCityCompleted As GET_SeaCityCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_SeaSubCityCompleted As GET_SeaSubCityCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_CarStyleCompleted As GET_CarStyleCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_GoodsTypeCompleted As GET_GoodsTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_GoodsPackCompleted As GET_GoodsPackCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_CarShowCompleted As GET_CarShowCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_CarListCompleted As GET_CarListCompletedEventHandler
        
        '''<remarks/>
        Public Event CarAddCompleted As CarAddCompletedEventHandler
        
        '''<remarks/>
        Public Event GoodsAddCompleted As GoodsAddCompletedEventHandler
        
        '''<remarks/>
        Public Event ExpressAddCompleted As ExpressAddCompletedEventHandler
        
        '''<remarks/>
        Public Event MoveAddCompleted As MoveAddCompletedEventHandler
        
        '''<remarks/>
        Public Event SeaAddCompleted As SeaAddCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_AnswerCompleted As GET_AnswerCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_MemberIDCompleted As GET_MemberIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_MsgCompleted As GET_MsgCompletedEventHandler
        
        '''<remarks/>
        Public Event GET_MsgSCompleted As GET_MsgSCompletedEventHandler
        
        '''<remarks/>
        Public Event SendMsgCompleted As SendMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event CompanyNameStrCompleted As CompanyNameStrCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Login_Member", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Login_Member(ByVal NameStr As String, ByVal Password As String) As String
            ' Blocks the calling thread until the server answers or the request fails. On the
            ' Windows Forms UI thread the window stops responding meanwhile. The array must list
            ' the values in the same order as the parameters of the server method.
            Dim results() As Object = Me.Invoke("Login_Member", New Object() {NameStr, Password})
            ' The return value is the first element of the decoded response. A fault from the
            ' server or a network failure surfaces as an exception from Invoke, never as a return
            ' value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Login_MemberAsync(ByVal NameStr As String, ByVal Password As String)
            ' With Nothing as userState this call cannot be singled out later by CancelAsync.
            Me.Login_MemberAsync(NameStr, Password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Login_MemberAsync(ByVal NameStr As String, ByVal Password As String, ByVal userState As Object)
            ' The callback is built once and then reused. The check keeps each call from
            ' allocating a new delegate.
            If (Me.Login_MemberOperationCompleted Is Nothing) Then
                ' AddressOf Me binds the handler to this instance, so the callback raises
                ' Login_MemberCompleted on the same proxy that started the call and never on
                ' another WebService object.
                Me.Login_MemberOperationCompleted = AddressOf Me.OnLogin_MemberOperationCompleted
            End If
            ' Returns at once. The answer arrives only through Login_MemberCompleted. The base
            ' class refuses a second pending call that uses the same non-Nothing userState, so
            ' concurrent calls each need their own state object.
            Me.InvokeAsync("Login_Member", New Object() {NameStr, Password}, Me.Login_MemberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous request ends, whether it succeeded, failed or was cancelled.
        ''' For a call started on the UI thread it runs back on that thread.
        ''' </summary>
        Private Sub OnLogin_MemberOperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome, including any error, is silently dropped.
            If (Not (Me.Login_MemberCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs to this callback. The cast
                ' would fail only if the callback were reused for another purpose.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A server or network error is handed to the event in Error, not thrown here.
                ' Results, Error, Cancelled and UserState pass through unchanged.
                RaiseEvent Login_MemberCompleted(Me, New Login_MemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_SoftVer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_SoftVer() As Integer
            ' A zero-length argument array, because the server method takes no parameters.
            Dim results() As Object = Me.Invoke("GET_SoftVer", New Object(-1) {})
            ' The version comes back as a number. Under Option Strict Off, CType turns a Nothing
            ' element into 0 instead of throwing.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_SoftVerAsync()
            ' Forwards with Nothing as userState. GET_SoftVerCompleted handlers then find
            ' e.UserState set to Nothing.
            Me.GET_SoftVerAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_SoftVerAsync(ByVal userState As Object)
            ' Tested on every call, but the assignment below runs once per proxy instance. A new
            ' WebService object starts again with the field unset.
            If (Me.GET_SoftVerOperationCompleted Is Nothing) Then
                Me.GET_SoftVerOperationCompleted = AddressOf Me.OnGET_SoftVerOperationCompleted
            End If
            ' The operation name must equal the name of the attributed GET_SoftVer method above,
            ' because the base class looks up the SOAP metadata by that name. Renaming the method
            ' alone would break both the blocking and the asynchronous call.
            Me.InvokeAsync("GET_SoftVer", New Object(-1) {}, Me.GET_SoftVerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the GET_SoftVer request ends, and it is the only target
        ''' ever stored in GET_SoftVerOperationCompleted.
        ''' </summary>
        Private Sub OnGET_SoftVerOperationCompleted(ByVal arg As Object)
            ' In Visual Basic, Not binds more loosely than Is, so this reads as Not
            ' (GET_SoftVerCompletedEvent Is Nothing). The field tested is the hidden backing field
            ' the compiler creates for the event.
            If (Not (Me.GET_SoftVerCompletedEvent) Is Nothing) Then
                ' On success, Results holds the decoded response elements, with the version number
                ' at index 0.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Building the args does not read Results(0). Only the Result property reads it,
                ' and only after Error and Cancelled have been checked.
                RaiseEvent GET_SoftVerCompleted(Me, New GET_SoftVerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_MemberNameStr", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_MemberNameStr(ByVal RndUserID As String, ByVal RndPassword As String) As String
            ' Both values go to the server exactly as given. Nothing here checks for Nothing or
            ' empty strings.
            Dim results() As Object = Me.Invoke("Get_MemberNameStr", New Object() {RndUserID, RndPassword})
            ' A Nothing element becomes Nothing, not an empty string, so a caller that tests only
            ' for "" misses that case.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_MemberNameStrAsync(ByVal RndUserID As String, ByVal RndPassword As String)
            ' Keeps RndUserID ahead of RndPassword when forwarding. The array in the next overload
            ' is positional, so a swap here would swap the values on the wire as well.
            Me.Get_MemberNameStrAsync(RndUserID, RndPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_MemberNameStrAsync(ByVal RndUserID As String, ByVal RndPassword As String, ByVal userState As Object)
            ' The first asynchronous call on a new proxy stores the delegate, and every later call
            ' reuses it.
            If (Me.Get_MemberNameStrOperationCompleted Is Nothing) Then
                Me.Get_MemberNameStrOperationCompleted = AddressOf Me.OnGet_MemberNameStrOperationCompleted
            End If
            ' A fresh argument array is built on each call, so the queued request holds the two
            ' strings as they were when it was made.
            Me.InvokeAsync("Get_MemberNameStr", New Object() {RndUserID, RndPassword}, Me.Get_MemberNameStrOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished Get_MemberNameStr request from the base class and turns it into
        ''' the typed event.
        ''' </summary>
        Private Sub OnGet_MemberNameStrOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_MemberNameStrCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class handing over InvokeCompletedEventArgs. No
                ' other code in the class calls this handler.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through unchanged, so a handler that reads Result on a
                ' failed or cancelled call gets an exception instead of a converted empty value.
                RaiseEvent Get_MemberNameStrCompleted(Me, New Get_MemberNameStrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_MemberPotence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_MemberPotence(ByVal RndUserID As String, ByVal RndPassword As String) As String
            ' Same argument pair and order as Get_MemberNameStr. The answer is a plain string and
            ' is not parsed here.
            Dim results() As Object = Me.Invoke("Get_MemberPotence", New Object() {RndUserID, RndPassword})
            ' Uses the same conversion as Get_MemberNameStr. A Nothing element gives Nothing, and
            ' a fault never reaches this line because Invoke throws first.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Get_MemberPotenceAsync(ByVal RndUserID As String, ByVal RndPassword As String)
            ' Forwards with a Nothing userState. Get_MemberPotenceCompleted handlers then see
            ' e.UserState as Nothing.
            Me.Get_MemberPotenceAsync(RndUserID, RndPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Get_MemberPotenceAsync(ByVal RndUserID As String, ByVal RndPassword As String, ByVal userState As Object)
            If (Me.Get_MemberPotenceOperationCompleted Is Nothing) Then
                ' One-time binding, done lazily so that a proxy used only synchronously never
                ' allocates this delegate.
                Me.Get_MemberPotenceOperationCompleted = AddressOf Me.OnGet_MemberPotenceOperationCompleted
            End If
            ' Uses the same order as the synchronous Get_MemberPotence and as the
            ' Get_MemberNameStr pair, RndUserID first.
            Me.InvokeAsync("Get_MemberPotence", New Object() {RndUserID, RndPassword}, Me.Get_MemberPotenceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished Get_MemberPotence request, whatever the outcome.
        ''' </summary>
        Private Sub OnGet_MemberPotenceOperationCompleted(ByVal arg As Object)
            ' The subscriber check happens once, when the request ends. A handler attached after
            ' that point does not see this outcome.
            If (Not (Me.Get_MemberPotenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Every attached handler receives this one args object in turn.
                RaiseEvent Get_MemberPotenceCompleted(Me, New Get_MemberPotenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_City", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_City() As System.Xml.XmlNode
            ' Lists come back as a raw XmlNode. The caller has to walk the node, and its layout is
            ' whatever the server sends.
            Dim results() As Object = Me.Invoke("GET_City", New Object(-1) {})
            ' A reference cast: a Nothing element yields Nothing, and an element of any type other
            ' than XmlNode throws InvalidCastException here. Callers should test for Nothing
            ' before walking the node.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_CityAsync()
            ' Starts the same request as GET_City without blocking, with Nothing as userState.
            Me.GET_CityAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_CityAsync(ByVal userState As Object)
            ' Lazy creation of the shared completion delegate for GET_City.
            If (Me.GET_CityOperationCompleted Is Nothing) Then
                Me.GET_CityOperationCompleted = AddressOf Me.OnGET_CityOperationCompleted
            End If
            ' The argument array is empty, so concurrent city requests on one proxy can be told
            ' apart only by their userState.
            Me.InvokeAsync("GET_City", New Object(-1) {}, Me.GET_CityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this once per GET_City request, after it has succeeded, failed or
        ''' been cancelled.
        ''' </summary>
        Private Sub OnGET_CityOperationCompleted(ByVal arg As Object)
            ' When the event has no handlers, the args object is never built.
            If (Not (Me.GET_CityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result on the args object returns the node only if Error is Nothing and
                ' Cancelled is False.
                RaiseEvent GET_CityCompleted(Me, New GET_CityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_SubCity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_SubCity() As System.Xml.XmlNode
            ' Takes no filter argument, so the whole sub-city list comes back in one call.
            Dim results() As Object = Me.Invoke("GET_SubCity", New Object(-1) {})
            ' Returns the decoded node unchanged. Nothing here filters or copies it.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_SubCityAsync()
            ' Forwards to the overload below. That overload is the only one that starts the
            ' request.
            Me.GET_SubCityAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_SubCityAsync(ByVal userState As Object)
            ' Checks the cached delegate before each GET_SubCity request.
            If (Me.GET_SubCityOperationCompleted Is Nothing) Then
                Me.GET_SubCityOperationCompleted = AddressOf Me.OnGET_SubCityOperationCompleted
            End If
            ' The operation name matches the blocking GET_SubCity above, so both calls share one
            ' set of SOAP attributes.
            Me.InvokeAsync("GET_SubCity", New Object(-1) {}, Me.GET_SubCityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion into GET_SubCityCompleted for any handlers attached at that
        ''' moment.
        ''' </summary>
        Private Sub OnGET_SubCityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_SubCityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values come from the base class's InvokeCompletedEventArgs, with
                ' nothing added or changed.
                RaiseEvent GET_SubCityCompleted(Me, New GET_SubCityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_EmptyCity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_EmptyCity() As System.Xml.XmlNode
            ' Same shape as GET_City, but a separate server operation with its own list.
            Dim results() As Object = Me.Invoke("GET_EmptyCity", New Object(-1) {})
            ' A Nothing element comes back as Nothing. Any other object that is not an XmlNode
            ' would fail this cast.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_EmptyCityAsync()
            ' Forwards with a Nothing userState, so this request cannot be cancelled on its own.
            Me.GET_EmptyCityAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_EmptyCityAsync(ByVal userState As Object)
            ' Stores the delegate on the first GET_EmptyCityAsync call only.
            If (Me.GET_EmptyCityOperationCompleted Is Nothing) Then
                Me.GET_EmptyCityOperationCompleted = AddressOf Me.OnGET_EmptyCityOperationCompleted
            End If
            ' Sends the same empty argument array as GET_EmptyCity, under its own operation name.
            Me.InvokeAsync("GET_EmptyCity", New Object(-1) {}, Me.GET_EmptyCityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached once per GET_EmptyCity request, with the outcome packed in
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnGET_EmptyCityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_EmptyCityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Result of GET_EmptyCityCompletedEventArgs is typed XmlNode, matching the
                ' synchronous return.
                RaiseEvent GET_EmptyCityCompleted(Me, New GET_EmptyCityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_EmptySubCity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_EmptySubCity() As System.Xml.XmlNode
            ' Same shape as GET_SubCity, but a separate server operation.
            Dim results() As Object = Me.Invoke("GET_EmptySubCity", New Object(-1) {})
            ' Returns the decoded XmlNode. A fault never reaches this line because Invoke throws
            ' first.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_EmptySubCityAsync()
            ' The single-argument overload is the one that starts the request.
            Me.GET_EmptySubCityAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_EmptySubCityAsync(ByVal userState As Object)
            ' Lazy creation of the callback for GET_EmptySubCity.
            If (Me.GET_EmptySubCityOperationCompleted Is Nothing) Then
                Me.GET_EmptySubCityOperationCompleted = AddressOf Me.OnGET_EmptySubCityOperationCompleted
            End If
            ' The name string here and in GET_EmptySubCity must both match the method name that
            ' carries the SOAP attribute.
            Me.InvokeAsync("GET_EmptySubCity", New Object(-1) {}, Me.GET_EmptySubCityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the GET_EmptySubCity request finishes.
        ''' </summary>
        Private Sub OnGET_EmptySubCityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_EmptySubCityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome to handlers unchanged. They must check e.Error before reading
                ' e.Result.
                RaiseEvent GET_EmptySubCityCompleted(Me, New GET_EmptySubCityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_SeaCity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_SeaCity() As System.Xml.XmlNode
            ' Sea-freight city list. It uses the same empty-argument pattern as the other list
            ' calls.
            Dim results() As Object = Me.Invoke("GET_SeaCity", New Object(-1) {})
            ' Converts the first response element to XmlNode, and a Nothing element gives Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_SeaCityAsync()
            ' Forwards with Nothing as userState.
            Me.GET_SeaCityAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_SeaCityAsync(ByVal userState As Object)
            ' The delegate is built once per proxy and reused for every later sea-city request.
            If (Me.GET_SeaCityOperationCompleted Is Nothing) Then
                Me.GET_SeaCityOperationCompleted = AddressOf Me.OnGET_SeaCityOperationCompleted
            End If
            ' The empty array matches the parameterless server operation.
            Me.InvokeAsync("GET_SeaCity", New Object(-1) {}, Me.GET_SeaCityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_SeaCity, called by the base class.
        ''' </summary>
        Private Sub OnGET_SeaCityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_SeaCityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GET_SeaCityCompleted with the shared args object.
                RaiseEvent GET_SeaCityCompleted(Me, New GET_SeaCityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_SeaSubCity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_SeaSubCity() As System.Xml.XmlNode
            ' Sea-freight sub-city list. No parent city is passed, so any narrowing happens on the
            ' caller's side.
            Dim results() As Object = Me.Invoke("GET_SeaSubCity", New Object(-1) {})
            ' Returns the whole decoded node unchanged.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_SeaSubCityAsync()
            ' Starts GET_SeaSubCity with a Nothing userState through the overload below.
            Me.GET_SeaSubCityAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_SeaSubCityAsync(ByVal userState As Object)
            ' Lazy one-time binding of the GET_SeaSubCity callback.
            If (Me.GET_SeaSubCityOperationCompleted Is Nothing) Then
                Me.GET_SeaSubCityOperationCompleted = AddressOf Me.OnGET_SeaSubCityOperationCompleted
            End If
            ' The only place GET_SeaSubCity is started asynchronously.
            Me.InvokeAsync("GET_SeaSubCity", New Object(-1) {}, Me.GET_SeaSubCityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_SeaSubCity.
        ''' </summary>
        Private Sub OnGET_SeaSubCityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_SeaSubCityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args only when at least one handler is attached.
                RaiseEvent GET_SeaSubCityCompleted(Me, New GET_SeaSubCityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_CarStyle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_CarStyle() As System.Xml.XmlNode
            ' Vehicle types as a raw XmlNode.
            Dim results() As Object = Me.Invoke("GET_CarStyle", New Object(-1) {})
            ' A Nothing element yields Nothing, so callers should test the node before reading
            ' children from it.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_CarStyleAsync()
            ' Forwards to the overload below with a Nothing userState.
            Me.GET_CarStyleAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_CarStyleAsync(ByVal userState As Object)
            ' Stores the delegate on first use.
            If (Me.GET_CarStyleOperationCompleted Is Nothing) Then
                Me.GET_CarStyleOperationCompleted = AddressOf Me.OnGET_CarStyleOperationCompleted
            End If
            ' The empty argument array matches the synchronous GET_CarStyle.
            Me.InvokeAsync("GET_CarStyle", New Object(-1) {}, Me.GET_CarStyleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked once when the GET_CarStyle request ends.
        ''' </summary>
        Private Sub OnGET_CarStyleOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_CarStyleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Result of the raised args is typed XmlNode.
                RaiseEvent GET_CarStyleCompleted(Me, New GET_CarStyleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_GoodsType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_GoodsType() As System.Xml.XmlNode
            ' Goods types as a raw XmlNode.
            Dim results() As Object = Me.Invoke("GET_GoodsType", New Object(-1) {})
            ' Returns the decoded node as it is, with no further conversion.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_GoodsTypeAsync()
            ' Forwards with a Nothing userState.
            Me.GET_GoodsTypeAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_GoodsTypeAsync(ByVal userState As Object)
            ' Lazy one-time creation of the GET_GoodsType callback.
            If (Me.GET_GoodsTypeOperationCompleted Is Nothing) Then
                Me.GET_GoodsTypeOperationCompleted = AddressOf Me.OnGET_GoodsTypeOperationCompleted
            End If
            ' Queues the request and returns at once. The node arrives only through
            ' GET_GoodsTypeCompleted.
            Me.InvokeAsync("GET_GoodsType", New Object(-1) {}, Me.GET_GoodsTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_GoodsType.
        ''' </summary>
        Private Sub OnGET_GoodsTypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_GoodsTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through, so reading Result throws for an unsuccessful
                ' call.
                RaiseEvent GET_GoodsTypeCompleted(Me, New GET_GoodsTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_GoodsPack", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_GoodsPack() As System.Xml.XmlNode
            ' Packaging types as a raw XmlNode.
            Dim results() As Object = Me.Invoke("GET_GoodsPack", New Object(-1) {})
            ' A Nothing element comes back as Nothing instead of throwing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_GoodsPackAsync()
            ' Forwards to the overload that accepts a userState.
            Me.GET_GoodsPackAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_GoodsPackAsync(ByVal userState As Object)
            ' Built once and then reused for every GET_GoodsPack request on this proxy.
            If (Me.GET_GoodsPackOperationCompleted Is Nothing) Then
                Me.GET_GoodsPackOperationCompleted = AddressOf Me.OnGET_GoodsPackOperationCompleted
            End If
            ' Returns at once. Handlers get the node through GET_GoodsPackCompleted.
            Me.InvokeAsync("GET_GoodsPack", New Object(-1) {}, Me.GET_GoodsPackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_GoodsPack.
        ''' </summary>
        Private Sub OnGET_GoodsPackOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_GoodsPackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' One args object is shared by all handlers of the event.
                RaiseEvent GET_GoodsPackCompleted(Me, New GET_GoodsPackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_CarShow", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_CarShow(ByVal DType As Integer, ByVal ID As String) As System.Xml.XmlNode
            ' DType comes before ID. Both are sent as given, and the returned node is not checked
            ' here.
            Dim results() As Object = Me.Invoke("GET_CarShow", New Object() {DType, ID})
            ' The node is returned as decoded. An empty or missing element arrives as Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_CarShowAsync(ByVal DType As Integer, ByVal ID As String)
            ' Keeps DType before the second argument when forwarding, the same order as the
            ' synchronous call.
            Me.GET_CarShowAsync(DType, ID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_CarShowAsync(ByVal DType As Integer, ByVal ID As String, ByVal userState As Object)
            ' Lazy one-time binding of the GET_CarShow callback.
            If (Me.GET_CarShowOperationCompleted Is Nothing) Then
                Me.GET_CarShowOperationCompleted = AddressOf Me.OnGET_CarShowOperationCompleted
            End If
            ' The Integer DType is boxed into the Object array. The array order matches
            ' GET_CarShow exactly.
            Me.InvokeAsync("GET_CarShow", New Object() {DType, ID}, Me.GET_CarShowOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_CarShow.
        ''' </summary>
        Private Sub OnGET_CarShowOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_CarShowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GET_CarShowCompleted with Results, Error, Cancelled and UserState
                ' unchanged.
                RaiseEvent GET_CarShowCompleted(Me, New GET_CarShowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_CarList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_CarList(ByVal Action As Integer, ByVal SqlShop As String, ByVal MyPage As Integer, ByVal PageSize As Integer) As System.Xml.XmlNode
            ' Action is an Integer here, while the Add methods take Action as a String. MyPage and
            ' PageSize are passed unchecked, so zero or negative values reach the server
            ' unchanged. SqlShop is sent verbatim as a string.
            Dim results() As Object = Me.Invoke("GET_CarList", New Object() {Action, SqlShop, MyPage, PageSize})
            ' Returns one page as an XmlNode. The MyPage and PageSize that produced it are not
            ' stored on the proxy, so a caller paging through results has to track them itself.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_CarListAsync(ByVal Action As Integer, ByVal SqlShop As String, ByVal MyPage As Integer, ByVal PageSize As Integer)
            ' Forwards all four values in the same order, Action, SqlShop, MyPage, PageSize, with
            ' a Nothing userState.
            Me.GET_CarListAsync(Action, SqlShop, MyPage, PageSize, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_CarListAsync(ByVal Action As Integer, ByVal SqlShop As String, ByVal MyPage As Integer, ByVal PageSize As Integer, ByVal userState As Object)
            ' Stores the GET_CarList callback on the first asynchronous call.
            If (Me.GET_CarListOperationCompleted Is Nothing) Then
                Me.GET_CarListOperationCompleted = AddressOf Me.OnGET_CarListOperationCompleted
            End If
            ' Action, MyPage and PageSize are boxed as Integers. The array order must match the
            ' synchronous GET_CarList.
            Me.InvokeAsync("GET_CarList", New Object() {Action, SqlShop, MyPage, PageSize}, Me.GET_CarListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_CarList.
        ''' </summary>
        Private Sub OnGET_CarListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_CarListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the page through e.Result, which throws if the request failed.
                RaiseEvent GET_CarListCompleted(Me, New GET_CarListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarAdd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarAdd( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NumberStr As String,  _
                    ByVal Remark As String,  _
                    ByVal NameStr As String,  _
                    ByVal State As Integer,  _
                    ByVal Classification As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String,  _
                    ByVal RealName As String,  _
                    ByVal CarLength As String,  _
                    ByVal LoadWeight As String,  _
                    ByVal TEl As String,  _
                    ByVal Email As String,  _
                    ByVal QQ As String,  _
                    ByVal CarType As String,  _
                    ByVal StartCity As String,  _
                    ByVal StartSubCity As String,  _
                    ByVal StopCity As String,  _
                    ByVal StopSubCity As String,  _
                    ByVal Price As String,  _
                    ByVal Via As String) As Boolean
            ' 22 values in a fixed order. State is the only Integer, and every other field,
            ' including Price, CarLength and LoadWeight, travels as text. The result is False when
            ' the server reports failure, and Nothing converts to False.
            Dim results() As Object = Me.Invoke("CarAdd", New Object() {ID, Action, NumberStr, Remark, NameStr, State, Classification, ContentDate, Member, RealName, CarLength, LoadWeight, TEl, Email, QQ, CarType, StartCity, StartSubCity, StopCity, StopSubCity, Price, Via})
            ' A False return can mean that the server answered False or that the element converted
            ' to False. A fault throws from Invoke instead of returning.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CarAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NumberStr As String,  _
                    ByVal Remark As String,  _
                    ByVal NameStr As String,  _
                    ByVal State As Integer,  _
                    ByVal Classification As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String,  _
                    ByVal RealName As String,  _
                    ByVal CarLength As String,  _
                    ByVal LoadWeight As String,  _
                    ByVal TEl As String,  _
                    ByVal Email As String,  _
                    ByVal QQ As String,  _
                    ByVal CarType As String,  _
                    ByVal StartCity As String,  _
                    ByVal StartSubCity As String,  _
                    ByVal StopCity As String,  _
                    ByVal StopSubCity As String,  _
                    ByVal Price As String,  _
                    ByVal Via As String)
            ' Forwards to the overload below with a Nothing userState.
            Me.CarAddAsync(ID, Action, NumberStr, Remark, NameStr, State, Classification, ContentDate, Member, RealName, CarLength, LoadWeight, TEl, Email, QQ, CarType, StartCity, StartSubCity, StopCity, StopSubCity, Price, Via, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CarAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NumberStr As String,  _
                    ByVal Remark As String,  _
                    ByVal NameStr As String,  _
                    ByVal State As Integer,  _
                    ByVal Classification As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String,  _
                    ByVal RealName As String,  _
                    ByVal CarLength As String,  _
                    ByVal LoadWeight As String,  _
                    ByVal TEl As String,  _
                    ByVal Email As String,  _
                    ByVal QQ As String,  _
                    ByVal CarType As String,  _
                    ByVal StartCity As String,  _
                    ByVal StartSubCity As String,  _
                    ByVal StopCity As String,  _
                    ByVal StopSubCity As String,  _
                    ByVal Price As String,  _
                    ByVal Via As String,  _
                    ByVal userState As Object)
            ' Lazy creation of the CarAdd callback. Every later CarAddAsync call on this proxy
            ' reuses it.
            If (Me.CarAddOperationCompleted Is Nothing) Then
                Me.CarAddOperationCompleted = AddressOf Me.OnCarAddOperationCompleted
            End If
            ' The array must match the one in the synchronous CarAdd exactly. A reordering here
            ' would misplace fields only for asynchronous posts.
            Me.InvokeAsync("CarAdd", New Object() {ID, Action, NumberStr, Remark, NameStr, State, Classification, ContentDate, Member, RealName, CarLength, LoadWeight, TEl, Email, QQ, CarType, StartCity, StartSubCity, StopCity, StopSubCity, Price, Via}, Me.CarAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per CarAdd request, when it succeeds, fails or is cancelled.
        ''' </summary>
        Private Sub OnCarAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.CarAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome is available to handlers only through e.Result, after Error
                ' and Cancelled have been checked.
                RaiseEvent CarAddCompleted(Me, New CarAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GoodsAdd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GoodsAdd( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NumberStr As String,  _
                    ByVal Remark As String,  _
                    ByVal NameStr As String,  _
                    ByVal Weight As String,  _
                    ByVal Classification As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String,  _
                    ByVal RealName As String,  _
                    ByVal Quantity As String,  _
                    ByVal ValidDate As String,  _
                    ByVal Notes As String,  _
                    ByVal CompanyName As String,  _
                    ByVal Contact As String,  _
                    ByVal TEl As String,  _
                    ByVal Phone As String,  _
                    ByVal Size As String,  _
                    ByVal Package As String,  _
                    ByVal StartCity As String,  _
                    ByVal StopCity As String,  _
                    ByVal StartSubCity As String,  _
                    ByVal StopSubCity As String) As Boolean
            ' The city order here is StartCity, StopCity, StartSubCity, StopSubCity, which differs
            ' from CarAdd and SeaAdd. Swapping them to match the other methods would send
            ' sub-cities in place of cities. All 23 values are strings.
            Dim results() As Object = Me.Invoke("GoodsAdd", New Object() {ID, Action, NumberStr, Remark, NameStr, Weight, Classification, ContentDate, Member, RealName, Quantity, ValidDate, Notes, CompanyName, Contact, TEl, Phone, Size, Package, StartCity, StopCity, StartSubCity, StopSubCity})
            ' Converts the response element to Boolean, and a Nothing element reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GoodsAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NumberStr As String,  _
                    ByVal Remark As String,  _
                    ByVal NameStr As String,  _
                    ByVal Weight As String,  _
                    ByVal Classification As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String,  _
                    ByVal RealName As String,  _
                    ByVal Quantity As String,  _
                    ByVal ValidDate As String,  _
                    ByVal Notes As String,  _
                    ByVal CompanyName As String,  _
                    ByVal Contact As String,  _
                    ByVal TEl As String,  _
                    ByVal Phone As String,  _
                    ByVal Size As String,  _
                    ByVal Package As String,  _
                    ByVal StartCity As String,  _
                    ByVal StopCity As String,  _
                    ByVal StartSubCity As String,  _
                    ByVal StopSubCity As String)
            ' Repeats the signature's StartCity, StopCity, StartSubCity, StopSubCity order. It has
            ' to keep doing so if either signature changes.
            Me.GoodsAddAsync(ID, Action, NumberStr, Remark, NameStr, Weight, Classification, ContentDate, Member, RealName, Quantity, ValidDate, Notes, CompanyName, Contact, TEl, Phone, Size, Package, StartCity, StopCity, StartSubCity, StopSubCity, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GoodsAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NumberStr As String,  _
                    ByVal Remark As String,  _
                    ByVal NameStr As String,  _
                    ByVal Weight As String,  _
                    ByVal Classification As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String,  _
                    ByVal RealName As String,  _
                    ByVal Quantity As String,  _
                    ByVal ValidDate As String,  _
                    ByVal Notes As String,  _
                    ByVal CompanyName As String,  _
                    ByVal Contact As String,  _
                    ByVal TEl As String,  _
                    ByVal Phone As String,  _
                    ByVal Size As String,  _
                    ByVal Package As String,  _
                    ByVal StartCity As String,  _
                    ByVal StopCity As String,  _
                    ByVal StartSubCity As String,  _
                    ByVal StopSubCity As String,  _
                    ByVal userState As Object)
            ' Stores the GoodsAdd callback on the first asynchronous call.
            If (Me.GoodsAddOperationCompleted Is Nothing) Then
                Me.GoodsAddOperationCompleted = AddressOf Me.OnGoodsAddOperationCompleted
            End If
            ' Keeps the same city order as the synchronous GoodsAdd.
            Me.InvokeAsync("GoodsAdd", New Object() {ID, Action, NumberStr, Remark, NameStr, Weight, Classification, ContentDate, Member, RealName, Quantity, ValidDate, Notes, CompanyName, Contact, TEl, Phone, Size, Package, StartCity, StopCity, StartSubCity, StopSubCity}, Me.GoodsAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GoodsAdd.
        ''' </summary>
        Private Sub OnGoodsAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.GoodsAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GoodsAddCompleted. A handler that ignores e.Error hears about a failure
                ' only when it reads Result.
                RaiseEvent GoodsAddCompleted(Me, New GoodsAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ExpressAdd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExpressAdd( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NameStr As String,  _
                    ByVal City As String,  _
                    ByVal SubCity As String,  _
                    ByVal Contact As String,  _
                    ByVal Tel As String,  _
                    ByVal Phone As String,  _
                    ByVal Via As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String) As Boolean
            ' 11 string values. Tel and Phone are separate fields and both are sent.
            Dim results() As Object = Me.Invoke("ExpressAdd", New Object() {ID, Action, NameStr, City, SubCity, Contact, Tel, Phone, Via, ContentDate, Member})
            ' A Nothing element reads as False, and a server fault throws from Invoke before this
            ' line.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExpressAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NameStr As String,  _
                    ByVal City As String,  _
                    ByVal SubCity As String,  _
                    ByVal Contact As String,  _
                    ByVal Tel As String,  _
                    ByVal Phone As String,  _
                    ByVal Via As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String)
            ' Forwards the 11 strings in signature order, with Nothing as userState.
            Me.ExpressAddAsync(ID, Action, NameStr, City, SubCity, Contact, Tel, Phone, Via, ContentDate, Member, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExpressAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NameStr As String,  _
                    ByVal City As String,  _
                    ByVal SubCity As String,  _
                    ByVal Contact As String,  _
                    ByVal Tel As String,  _
                    ByVal Phone As String,  _
                    ByVal Via As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String,  _
                    ByVal userState As Object)
            ' Lazy one-time creation of the ExpressAdd callback.
            If (Me.ExpressAddOperationCompleted Is Nothing) Then
                Me.ExpressAddOperationCompleted = AddressOf Me.OnExpressAddOperationCompleted
            End If
            ' Keeps the same order as the synchronous ExpressAdd.
            Me.InvokeAsync("ExpressAdd", New Object() {ID, Action, NameStr, City, SubCity, Contact, Tel, Phone, Via, ContentDate, Member}, Me.ExpressAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ExpressAdd.
        ''' </summary>
        Private Sub OnExpressAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExpressAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean Result reaches handlers through ExpressAddCompletedEventArgs.
                RaiseEvent ExpressAddCompleted(Me, New ExpressAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MoveAdd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveAdd( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NameStr As String,  _
                    ByVal City As String,  _
                    ByVal SubCity As String,  _
                    ByVal Contact As String,  _
                    ByVal Tel As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String) As Boolean
            ' 9 string values. Unlike ExpressAdd there is no Phone or Via field.
            Dim results() As Object = Me.Invoke("MoveAdd", New Object() {ID, Action, NameStr, City, SubCity, Contact, Tel, ContentDate, Member})
            ' Same Boolean conversion as the other Add methods: a Nothing element gives False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NameStr As String,  _
                    ByVal City As String,  _
                    ByVal SubCity As String,  _
                    ByVal Contact As String,  _
                    ByVal Tel As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String)
            ' Forwards the 9 strings unchanged, with a Nothing userState.
            Me.MoveAddAsync(ID, Action, NameStr, City, SubCity, Contact, Tel, ContentDate, Member, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal NameStr As String,  _
                    ByVal City As String,  _
                    ByVal SubCity As String,  _
                    ByVal Contact As String,  _
                    ByVal Tel As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Member As String,  _
                    ByVal userState As Object)
            ' Builds the MoveAdd callback once per proxy.
            If (Me.MoveAddOperationCompleted Is Nothing) Then
                Me.MoveAddOperationCompleted = AddressOf Me.OnMoveAddOperationCompleted
            End If
            ' Keeps the same order as the synchronous MoveAdd.
            Me.InvokeAsync("MoveAdd", New Object() {ID, Action, NameStr, City, SubCity, Contact, Tel, ContentDate, Member}, Me.MoveAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for MoveAdd.
        ''' </summary>
        Private Sub OnMoveAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.MoveAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome through unchanged to every attached handler.
                RaiseEvent MoveAddCompleted(Me, New MoveAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SeaAdd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SeaAdd( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal LType As Integer,  _
                    ByVal Member As String,  _
                    ByVal StartCity As String,  _
                    ByVal StartSubCity As String,  _
                    ByVal StopCity As String,  _
                    ByVal StopSubCity As String,  _
                    ByVal NameStr As String,  _
                    ByVal Price As String,  _
                    ByVal Price1 As String,  _
                    ByVal Price2 As String,  _
                    ByVal Price3 As String,  _
                    ByVal Price4 As String,  _
                    ByVal Price5 As String,  _
                    ByVal ShippingDate As String,  _
                    ByVal Transit As String,  _
                    ByVal Cycle As String,  _
                    ByVal Contact As String,  _
                    ByVal Tel As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Box As String,  _
                    ByVal Weight1 As String,  _
                    ByVal Weight2 As String,  _
                    ByVal Container As String,  _
                    ByVal ApplyBame As String,  _
                    ByVal OrderRequirements As String,  _
                    ByVal Space As String) As Boolean
            ' 28 values. LType is the only Integer. Price through Price5 and Weight1 and Weight2
            ' are separate positional strings, so inserting a field shifts every value after it.
            Dim results() As Object = Me.Invoke("SeaAdd", New Object() {ID, Action, LType, Member, StartCity, StartSubCity, StopCity, StopSubCity, NameStr, Price, Price1, Price2, Price3, Price4, Price5, ShippingDate, Transit, Cycle, Contact, Tel, ContentDate, Box, Weight1, Weight2, Container, ApplyBame, OrderRequirements, Space})
            ' A server answer of False and a Nothing element both give False here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SeaAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal LType As Integer,  _
                    ByVal Member As String,  _
                    ByVal StartCity As String,  _
                    ByVal StartSubCity As String,  _
                    ByVal StopCity As String,  _
                    ByVal StopSubCity As String,  _
                    ByVal NameStr As String,  _
                    ByVal Price As String,  _
                    ByVal Price1 As String,  _
                    ByVal Price2 As String,  _
                    ByVal Price3 As String,  _
                    ByVal Price4 As String,  _
                    ByVal Price5 As String,  _
                    ByVal ShippingDate As String,  _
                    ByVal Transit As String,  _
                    ByVal Cycle As String,  _
                    ByVal Contact As String,  _
                    ByVal Tel As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Box As String,  _
                    ByVal Weight1 As String,  _
                    ByVal Weight2 As String,  _
                    ByVal Container As String,  _
                    ByVal ApplyBame As String,  _
                    ByVal OrderRequirements As String,  _
                    ByVal Space As String)
            ' Passes all 28 values plus Nothing for userState. LType stays third, as an Integer,
            ' in both overloads.
            Me.SeaAddAsync(ID, Action, LType, Member, StartCity, StartSubCity, StopCity, StopSubCity, NameStr, Price, Price1, Price2, Price3, Price4, Price5, ShippingDate, Transit, Cycle, Contact, Tel, ContentDate, Box, Weight1, Weight2, Container, ApplyBame, OrderRequirements, Space, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SeaAddAsync( _
                    ByVal ID As String,  _
                    ByVal Action As String,  _
                    ByVal LType As Integer,  _
                    ByVal Member As String,  _
                    ByVal StartCity As String,  _
                    ByVal StartSubCity As String,  _
                    ByVal StopCity As String,  _
                    ByVal StopSubCity As String,  _
                    ByVal NameStr As String,  _
                    ByVal Price As String,  _
                    ByVal Price1 As String,  _
                    ByVal Price2 As String,  _
                    ByVal Price3 As String,  _
                    ByVal Price4 As String,  _
                    ByVal Price5 As String,  _
                    ByVal ShippingDate As String,  _
                    ByVal Transit As String,  _
                    ByVal Cycle As String,  _
                    ByVal Contact As String,  _
                    ByVal Tel As String,  _
                    ByVal ContentDate As String,  _
                    ByVal Box As String,  _
                    ByVal Weight1 As String,  _
                    ByVal Weight2 As String,  _
                    ByVal Container As String,  _
                    ByVal ApplyBame As String,  _
                    ByVal OrderRequirements As String,  _
                    ByVal Space As String,  _
                    ByVal userState As Object)
            ' Lazy creation of the SeaAdd callback.
            If (Me.SeaAddOperationCompleted Is Nothing) Then
                Me.SeaAddOperationCompleted = AddressOf Me.OnSeaAddOperationCompleted
            End If
            ' Keeps the same 28-value order as the synchronous SeaAdd.
            Me.InvokeAsync("SeaAdd", New Object() {ID, Action, LType, Member, StartCity, StartSubCity, StopCity, StopSubCity, NameStr, Price, Price1, Price2, Price3, Price4, Price5, ShippingDate, Transit, Cycle, Contact, Tel, ContentDate, Box, Weight1, Weight2, Container, ApplyBame, OrderRequirements, Space}, Me.SeaAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SeaAdd.
        ''' </summary>
        Private Sub OnSeaAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.SeaAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the Boolean through e.Result, which throws for a failed or
                ' cancelled request.
                RaiseEvent SeaAddCompleted(Me, New SeaAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_Answer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_Answer(ByVal DType As Integer, ByVal ID As String, ByVal Num As Integer) As System.Xml.XmlNode
            ' The order is DType, ID, Num, and Num is an Integer passed unchecked.
            Dim results() As Object = Me.Invoke("GET_Answer", New Object() {DType, ID, Num})
            ' The decoded node is returned unchanged. A Nothing element gives Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_AnswerAsync(ByVal DType As Integer, ByVal ID As String, ByVal Num As Integer)
            ' Keeps the DType, second value, Num order and adds a Nothing userState.
            Me.GET_AnswerAsync(DType, ID, Num, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_AnswerAsync(ByVal DType As Integer, ByVal ID As String, ByVal Num As Integer, ByVal userState As Object)
            ' Stores the GET_Answer callback on first use.
            If (Me.GET_AnswerOperationCompleted Is Nothing) Then
                Me.GET_AnswerOperationCompleted = AddressOf Me.OnGET_AnswerOperationCompleted
            End If
            ' DType and Num are boxed Integers in the positions the synchronous call uses.
            Me.InvokeAsync("GET_Answer", New Object() {DType, ID, Num}, Me.GET_AnswerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_Answer.
        ''' </summary>
        Private Sub OnGET_AnswerOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_AnswerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GET_AnswerCompleted, whose Result is an XmlNode.
                RaiseEvent GET_AnswerCompleted(Me, New GET_AnswerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_MemberID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_MemberID(ByVal Member As String) As String
            ' A single Member string in, a string out. An unknown member is reported however the
            ' server chooses, since nothing is checked here.
            Dim results() As Object = Me.Invoke("GET_MemberID", New Object() {Member})
            ' A Nothing element gives Nothing, so callers should test for Nothing as well as for
            ' an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_MemberIDAsync(ByVal Member As String)
            ' Forwards Member with a Nothing userState.
            Me.GET_MemberIDAsync(Member, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_MemberIDAsync(ByVal Member As String, ByVal userState As Object)
            ' One-time binding of the GET_MemberID callback.
            If (Me.GET_MemberIDOperationCompleted Is Nothing) Then
                Me.GET_MemberIDOperationCompleted = AddressOf Me.OnGET_MemberIDOperationCompleted
            End If
            ' The single-element array carries Member exactly as given.
            Me.InvokeAsync("GET_MemberID", New Object() {Member}, Me.GET_MemberIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_MemberID.
        ''' </summary>
        Private Sub OnGET_MemberIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_MemberIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String Result reaches handlers only through e.Result.
                RaiseEvent GET_MemberIDCompleted(Me, New GET_MemberIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_Msg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_Msg(ByVal Member As String) As System.Xml.XmlNode
            ' Messages for Member come back as a raw XmlNode.
            Dim results() As Object = Me.Invoke("GET_Msg", New Object() {Member})
            ' A Nothing element yields Nothing rather than an empty node.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_MsgAsync(ByVal Member As String)
            ' Forwards Member with a Nothing userState.
            Me.GET_MsgAsync(Member, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_MsgAsync(ByVal Member As String, ByVal userState As Object)
            ' Stores the GET_Msg callback on the first asynchronous call.
            If (Me.GET_MsgOperationCompleted Is Nothing) Then
                Me.GET_MsgOperationCompleted = AddressOf Me.OnGET_MsgOperationCompleted
            End If
            ' Uses the name GET_Msg, not GET_MsgS. The two operations take the same argument but
            ' return different types.
            Me.InvokeAsync("GET_Msg", New Object() {Member}, Me.GET_MsgOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_Msg.
        ''' </summary>
        Private Sub OnGET_MsgOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_MsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Result of the raised args is an XmlNode, unlike the Boolean of GET_MsgS.
                RaiseEvent GET_MsgCompleted(Me, New GET_MsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GET_MsgS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GET_MsgS(ByVal Member As String) As Boolean
            ' Returns only a Boolean for Member, and Nothing converts to False.
            Dim results() As Object = Me.Invoke("GET_MsgS", New Object() {Member})
            ' The server's answer and a Nothing element that converts to False cannot be told
            ' apart here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GET_MsgSAsync(ByVal Member As String)
            ' Forwards Member with a Nothing userState.
            Me.GET_MsgSAsync(Member, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GET_MsgSAsync(ByVal Member As String, ByVal userState As Object)
            ' One-time creation of the GET_MsgS callback.
            If (Me.GET_MsgSOperationCompleted Is Nothing) Then
                Me.GET_MsgSOperationCompleted = AddressOf Me.OnGET_MsgSOperationCompleted
            End If
            ' Sends the same single Member argument as GET_Msg, but under the GET_MsgS operation
            ' name.
            Me.InvokeAsync("GET_MsgS", New Object() {Member}, Me.GET_MsgSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GET_MsgS.
        ''' </summary>
        Private Sub OnGET_MsgSOperationCompleted(ByVal arg As Object)
            If (Not (Me.GET_MsgSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the Boolean through e.Result after checking e.Error.
                RaiseEvent GET_MsgSCompleted(Me, New GET_MsgSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendMsg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMsg(ByVal ContentDate As String, ByVal SenderMember As String, ByVal ShowID As String, ByVal DType As Integer) As Boolean
            ' ContentDate comes first and DType last. Changing the order sends the text in the
            ' wrong slot with no error on this side.
            Dim results() As Object = Me.Invoke("SendMsg", New Object() {ContentDate, SenderMember, ShowID, DType})
            ' A Nothing element converts to False, and a fault throws from Invoke before this
            ' line.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendMsgAsync(ByVal ContentDate As String, ByVal SenderMember As String, ByVal ShowID As String, ByVal DType As Integer)
            ' Forwards the four values in order, ContentDate first and DType last.
            Me.SendMsgAsync(ContentDate, SenderMember, ShowID, DType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendMsgAsync(ByVal ContentDate As String, ByVal SenderMember As String, ByVal ShowID As String, ByVal DType As Integer, ByVal userState As Object)
            ' Stores the SendMsg callback once per proxy.
            If (Me.SendMsgOperationCompleted Is Nothing) Then
                Me.SendMsgOperationCompleted = AddressOf Me.OnSendMsgOperationCompleted
            End If
            ' DType is boxed as an Integer in the last position, matching the synchronous SendMsg.
            Me.InvokeAsync("SendMsg", New Object() {ContentDate, SenderMember, ShowID, DType}, Me.SendMsgOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SendMsg.
        ''' </summary>
        Private Sub OnSendMsgOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SendMsgCompleted, whose Result is a Boolean.
                RaiseEvent SendMsgCompleted(Me, New SendMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyNameStr", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyNameStr(ByVal ID As String, ByVal DType As Integer) As System.Xml.XmlNode
            ' ID comes before DType, the reverse of GET_CarShow and GET_Answer.
            Dim results() As Object = Me.Invoke("CompanyNameStr", New Object() {ID, DType})
            ' Returns the decoded node, and a Nothing element gives Nothing.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompanyNameStrAsync(ByVal ID As String, ByVal DType As Integer)
            ' Keeps the first value ahead of DType when forwarding, the reverse of GET_CarShow.
            Me.CompanyNameStrAsync(ID, DType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompanyNameStrAsync(ByVal ID As String, ByVal DType As Integer, ByVal userState As Object)
            ' One-time binding of the CompanyNameStr callback.
            If (Me.CompanyNameStrOperationCompleted Is Nothing) Then
                Me.CompanyNameStrOperationCompleted = AddressOf Me.OnCompanyNameStrOperationCompleted
            End If
            ' The array order must match the synchronous CompanyNameStr, not GET_CarShow.
            Me.InvokeAsync("CompanyNameStr", New Object() {ID, DType}, Me.CompanyNameStrOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CompanyNameStr.
        ''' </summary>
        Private Sub OnCompanyNameStrOperationCompleted(ByVal arg As Object)
            If (Not (Me.CompanyNameStrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the XmlNode through e.Result, which throws after a failure or
                ' cancellation.
                RaiseEvent CompanyNameStrCompleted(Me, New CompanyNameStrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels only the pending call started with this same userState. Its Completed event
            ' still fires, with Cancelled set. Calls started with a Nothing userState cannot be
            ' targeted this way.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' True only when the host is "localhost", compared without regard to case, and the port is
        ''' 1024 or above. A localhost address on port 8080 gives True. The same host on port 80
        ''' gives False, and so does a numeric loopback address, because only the host name is
        ''' compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty address counts as not local. This lets the constructor and the
            ' Url setter run before any address is set.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returning here keeps a Nothing address away from the Uri constructor, which
                ' would throw ArgumentNullException for it.
                Return false
            End If
            ' Throws UriFormatException for a relative or malformed address. That exception then
            ' escapes from the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' AndAlso short-circuits, so the host is compared only when the port passes. Uri.Port
            ' falls back to the scheme default when no port is written, so an http address without
            ' one reports 80 and fails here.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' This is the only path that returns True. It makes the constructor switch default
                ' credentials on, and it lets the Url setter switch them off later.
                Return true
            End If
            ' Also reached for an https address on localhost with no port, because its default
            ' port is 443.
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Login_MemberCompletedEventHandler(ByVal sender As Object, ByVal e As Login_MemberCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Login_MemberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the decoded response values of the finished Login_Member call. Result is the only
        ''' reader, and it uses index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build it. OnLogin_MemberOperationCompleted
        ''' passes Results, Error, Cancelled and UserState straight from InvokeCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires MyBase.New as the first statement. The base class then exposes
            ' the three values as Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is stored as given, not copied, so it shares its elements with
            ' the InvokeCompletedEventArgs it came from.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. Handlers should check e.Error
                ' and e.Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Reached only after a successful call. A Nothing element comes back as Nothing,
                ' the same conversion the blocking Login_Member applies.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_SoftVerCompletedEventHandler(ByVal sender As Object, ByVal e As GET_SoftVerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_SoftVerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the decoded response. On success, element 0 carries the version number.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only by OnGET_SoftVerOperationCompleted in the shown code.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Guards the cast below. After a failure or cancellation this call throws first,
                ' so the array is never indexed.
                Me.RaiseExceptionIfNecessary
                ' Converts on every read, so reading Result twice gives the same Integer, or
                ' throws the same way if the call failed.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Get_MemberNameStrCompletedEventHandler(ByVal sender As Object, ByVal e As Get_MemberNameStrCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_MemberNameStrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the response array for Get_MemberNameStr. Only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The parameters arrive in the order OnGet_MemberNameStrOperationCompleted passes them:
        ''' results, error, cancelled flag, user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference to the array without copying it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Makes Result unusable on a failed or cancelled call: it throws instead of
                ' returning a converted value.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element becomes Nothing, not an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub Get_MemberPotenceCompletedEventHandler(ByVal sender As Object, ByVal e As Get_MemberPotenceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_MemberPotenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values of Get_MemberPotence. Only element 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, reached from OnGet_MemberPotenceOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The same array object the base class produced is kept here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if Error is set or Cancelled is True. A handler can check those first and
                ' avoid the exception.
                Me.RaiseExceptionIfNecessary
                ' Returns the String as received, with no further processing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_CityCompletedEventHandler(ByVal sender As Object, ByVal e As GET_CityCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_CityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the GET_City response. Element 0 is the node handed out by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built from InvokeCompletedEventArgs by OnGET_CityOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is shared, not copied, so its elements are the same objects the base class
            ' decoded.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws on failure or cancellation before the node is touched.
                Me.RaiseExceptionIfNecessary
                ' Every read returns the same node object, and RaiseEvent hands one args instance
                ' to every handler. A handler that edits the node changes what later handlers see.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_SubCityCompletedEventHandler(ByVal sender As Object, ByVal e As GET_SubCityCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_SubCityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_SubCity.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only from the completion handler of GET_SubCity in the shown code.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference as it was passed in.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws a TargetInvocationException when Error is set, so the failure surfaces at
                ' the first Result read.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared node. A Nothing element gives Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_EmptyCityCompletedEventHandler(ByVal sender As Object, ByVal e As GET_EmptyCityCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_EmptyCityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_EmptyCity.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so callers outside the assembly receive these args but cannot create them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws an InvalidOperationException when the request was cancelled, so cancelled
                ' requests never expose a Result.
                Me.RaiseExceptionIfNecessary
                ' Hands out the same XmlNode instance on each read.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_EmptySubCityCompletedEventHandler(ByVal sender As Object, ByVal e As GET_EmptySubCityCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_EmptySubCityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_EmptySubCity. Index 0 holds the node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by OnGET_EmptySubCityOperationCompleted from the base-class outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment only. The elements are not cloned.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Checks Error and Cancelled before the node is returned.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing. Any type other than XmlNode throws
                ' InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_SeaCityCompletedEventHandler(ByVal sender As Object, ByVal e As GET_SeaCityCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_SeaCityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_SeaCity.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives the outcome fields exactly as the base class reported them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array without copying.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws for a failed or cancelled request, so the cast below runs only after
                ' success.
                Me.RaiseExceptionIfNecessary
                ' Returns the same node every time Result is read.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_SeaSubCityCompletedEventHandler(ByVal sender As Object, ByVal e As GET_SeaSubCityCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_SeaSubCityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_SeaSubCity.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor called from OnGET_SeaSubCityOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is stored as passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Raises the stored error, wrapped, or reports cancellation before any result is
                ' read.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_CarStyleCompletedEventHandler(ByVal sender As Object, ByVal e As GET_CarStyleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_CarStyleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_CarStyle.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by the GET_CarStyle completion handler only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws unless the request finished without error and was not cancelled.
                Me.RaiseExceptionIfNecessary
                ' The same XmlNode instance is shared by all handlers of the event.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_GoodsTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GET_GoodsTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_GoodsTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_GoodsType.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives Results, Error, Cancelled and UserState from the proxy's completion handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference, not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws for failure or cancellation, so handlers never see a partial Result.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing. Callers should test before walking the node.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_GoodsPackCompletedEventHandler(ByVal sender As Object, ByVal e As GET_GoodsPackCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_GoodsPackCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_GoodsPack.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor called from OnGET_GoodsPackOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws before the cast when Error is set or Cancelled is True.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared node. Changes made by one handler are visible to the next.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_CarShowCompletedEventHandler(ByVal sender As Object, ByVal e As GET_CarShowCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_CarShowCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_CarShow.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built from the base-class outcome by OnGET_CarShowOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws for an unsuccessful request, so Result never returns a node from a failed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing, and other non-node types throw
                ' InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_CarListCompletedEventHandler(ByVal sender As Object, ByVal e As GET_CarListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_CarListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the decoded GET_CarList page. Element 0 is the node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Called only from OnGET_CarListOperationCompleted in the shown code.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment, no copy.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws on failure or cancellation. A handler paging through results should check
                ' e.Error before asking for the next page.
                Me.RaiseExceptionIfNecessary
                ' Returns the same page node on every read.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub CarAddCompletedEventHandler(ByVal sender As Object, ByVal e As CarAddCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CarAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for CarAdd. Element 0 is the Boolean outcome.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by OnCarAddOperationCompleted from the base-class outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws for a failed or cancelled post, so a False Result never stands for a
                ' transport failure.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False under Option Strict Off.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GoodsAddCompletedEventHandler(ByVal sender As Object, ByVal e As GoodsAddCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GoodsAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GoodsAdd.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor called from OnGoodsAddOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws when Error is set or the request was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to Boolean. Nothing reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub ExpressAddCompletedEventHandler(ByVal sender As Object, ByVal e As ExpressAddCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExpressAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for ExpressAdd.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by the ExpressAdd completion handler from InvokeCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before the conversion for any unsuccessful request.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives False, the same as the blocking ExpressAdd.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub MoveAddCompletedEventHandler(ByVal sender As Object, ByVal e As MoveAddCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MoveAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for MoveAdd.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor reached from OnMoveAddOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws for failure or cancellation instead of returning False.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to Boolean. Nothing gives False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub SeaAddCompletedEventHandler(ByVal sender As Object, ByVal e As SeaAddCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SeaAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for SeaAdd.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by the SeaAdd completion handler only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment, no copy.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws when Error is set or Cancelled is True, so only a completed post yields a
                ' Boolean.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_AnswerCompletedEventHandler(ByVal sender As Object, ByVal e As GET_AnswerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_AnswerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_Answer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor called from OnGET_AnswerOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws on failure or cancellation before the node is touched.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared XmlNode, or Nothing if that is what was decoded.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_MemberIDCompletedEventHandler(ByVal sender As Object, ByVal e As GET_MemberIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_MemberIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_MemberID.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built from the base-class outcome by the GET_MemberID completion handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for an unsuccessful request, so handlers should check e.Error first.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives Nothing, not an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_MsgCompletedEventHandler(ByVal sender As Object, ByVal e As GET_MsgCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_MsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_Msg.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor reached from OnGET_MsgOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws when the request failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns an XmlNode, unlike the Boolean of GET_MsgSCompletedEventArgs.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub GET_MsgSCompletedEventHandler(ByVal sender As Object, ByVal e As GET_MsgSCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GET_MsgSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for GET_MsgS.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by OnGET_MsgSOperationCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array reference kept as given.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws for failure or cancellation before the Boolean is read.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub SendMsgCompletedEventHandler(ByVal sender As Object, ByVal e As SendMsgCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for SendMsg.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor called from the SendMsg completion handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws when Error is set or Cancelled is True, so False here always comes from a
                ' completed request.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to Boolean. Nothing reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
    Public Delegate Sub CompanyNameStrCompletedEventHandler(ByVal sender As Object, ByVal e As CompanyNameStrCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CompanyNameStrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response array for CompanyNameStr. Element 0 holds an XmlNode.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built by OnCompanyNameStrOperationCompleted from the base-class outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference, not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws for a failed or cancelled request before the cast runs.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared node. A Nothing element gives Nothing, and any non-node type
                ' throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
End Namespace
