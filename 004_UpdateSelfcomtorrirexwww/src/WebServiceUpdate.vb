' Wraps a remote SOAP web service behind ordinary methods: some send record fields named for
' customers, accounts, calls and packages, and others return Boolean checks, SMS counts, version
' numbers, text, and file lists or paths. Every operation has a blocking method that calls Invoke
' and waits, plus two Async overloads that call InvokeAsync with a cached per-operation callback.
' When a call finishes, that callback turns the framework's completion data into a typed event.
' The event argument classes further down keep the raw results array and expose element 0 through
' Result, which throws first if the call failed or was cancelled. The constructor reads the
' endpoint from application settings, and the shadowed Url and UseDefaultCredentials properties
' share one flag that decides whether default credentials are switched off when the address moves
' away from localhost.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The binding name here is the binding the SOAP method attributes below belong to.
''' DebuggerStepThrough makes the debugger step over these members instead of into them. All
''' transport work comes from SoapHttpClientProtocol: serialising arguments, sending the HTTP
''' request, parsing the reply and turning SOAP faults into exceptions. This class adds only typed
''' entry points, completion events and the credential bookkeeping around Url.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="WebServiceUpdateSoap", [Namespace]:="http://tempuri.org/")>  _
Public Class WebServiceUpdate
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each OperationCompleted field holds the SendOrPostCallback for one remote operation. It
    ''' starts as Nothing and is filled on the first Async call of that operation, so later calls
    ''' reuse the same delegate instead of allocating a new one. The delegate only forwards to the
    ''' matching private On...OperationCompleted method.
    ''' </summary>
    Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback for insertCustomerInformation completions. Because that operation returns no value,
    ''' its handler reports only error, cancellation and user state, as do those of the other
    ''' operations declared as Sub.
    ''' </summary>
    Private insertCustomerInformationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private updateCustomerInformationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private insertAllAccountsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteAllAccountsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private insertCallMasterOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateCallMasterOperationCompleted As System.Threading.SendOrPostCallback
    
    Private insertCallDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private updateCallDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private insertintoCustomerPackageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ValidateCustomerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateSMSCOuntOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Callback for ReturnNoofSMS completions. Unlike the callbacks of operations declared as Sub,
    ''' its handler passes the results array on, so subscribers can read a Double from the event
    ''' arguments.
    ''' </summary>
    Private ReturnNoofSMSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Lannorel_IsCustomerAvailable_By_CustomerCodeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Lannorel_ReturnNoofSMS_By_CustomerCodeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ValidateAMCOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CheckVersionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideVersionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideReportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideFileNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideFilePathOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideMFileNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideMFilePathOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideHFileNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideHFilePathOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideAFileNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ProvideAFilePathOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Records whether UseDefaultCredentials was chosen by a caller (True) or switched on
    ''' automatically because the endpoint was local (False). Only the False state lets the Url
    ''' setter turn default credentials back off when the address later moves to a non-local host.
    ''' Once it is True it stays True for the life of the object, because only the constructor ever
    ''' writes False.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Builds the client against the configured endpoint and decides the starting credential mode.
    ''' The order matters: the URL is assigned first so the local-host test can see it, and the flag
    ''' is written last because the assignment on the local branch goes through the shadowed
    ''' property, which itself sets the flag to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The address is read from the project's application settings and assigned through Me.Url,
        ' so it passes through the shadowed setter rather than going straight to the base class.
        ' To point the client elsewhere at run time, set Url after construction; the setter then
        ' adjusts credentials if needed.
        Me.Url = My.MySettings.Default.Update_Self_com_torrirex_www_WebServiceUpdate
        ' A local address means the host localhost with a port of 1024 or higher, as decided by
        ' IsLocalFileSystemWebService at the end of the class. Such endpoints get the current
        ' user's default credentials automatically.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' This must follow the previous line. Assigning Me.UseDefaultCredentials has just set
            ' the flag to True through the shadowed setter, and resetting it to False marks the
            ' credentials as automatic. That is what lets a later Url change to a remote host turn
            ' them off again.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local endpoint the base default for UseDefaultCredentials is left as it
            ' is. The flag is set to True so that the Url setter never changes credentials for
            ' this instance.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the base Url so that changing the endpoint can also undo automatically granted
    ''' credentials. Because this is Shadows rather than Overrides, code that holds the object
    ''' through a SoapHttpClientProtocol or other base-typed reference reaches the base property
    ''' directly and skips this logic.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' All three conditions must hold: the current address is local, credentials were
            ' turned on automatically rather than by a caller, and the new address is not local.
            ' Example: an object built with localhost on port 8080 has the flag False and default
            ' credentials on. Setting Url to a remote host makes all three true, so credentials go
            ' off. Moving from one localhost port to another fails the third test and leaves them
            ' on.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes the base property directly, bypassing the shadowed setter, so the flag
                ' stays False. Going through Me.UseDefaultCredentials would mark the choice as
                ' explicit.
                MyBase.UseDefaultCredentials = false
            End If
            ' The new address is stored only after the test, because the test needs the old value
            ' still in MyBase.Url.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property so that any assignment by a caller, True or False, is remembered
    ''' as an explicit choice. After that, Url changes leave credentials alone.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' The flag is set after the base write and without comparing values, so even assigning
            ' the value already in place counts as explicit and freezes the credential mode
            ' against later Url changes.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' There is one completion event per remote operation. Handlers are called from the private
    ''' On...OperationCompleted methods, which the framework invokes through the cached callbacks
    ''' when an Async call finishes. The callback is posted through the synchronization context that
    ''' was current when the Async method was called, so for a call started on a UI thread the
    ''' handler runs on that thread.
    ''' </summary>
    Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
    
    Public Event insertCustomerInformationCompleted As insertCustomerInformationCompletedEventHandler
    
    Public Event updateCustomerInformationCompleted As updateCustomerInformationCompletedEventHandler
    
    Public Event insertAllAccountsCompleted As insertAllAccountsCompletedEventHandler
    
    ''' <summary>
    ''' Operations declared as Sub, such as DeleteAllAccounts, use handlers that take the plain
    ''' AsyncCompletedEventArgs, so their events carry only Error, Cancelled and UserState.
    ''' </summary>
    Public Event DeleteAllAccountsCompleted As DeleteAllAccountsCompletedEventHandler
    
    Public Event insertCallMasterCompleted As insertCallMasterCompletedEventHandler
    
    Public Event UpdateCallMasterCompleted As UpdateCallMasterCompletedEventHandler
    
    Public Event insertCallDetailsCompleted As insertCallDetailsCompletedEventHandler
    
    Public Event updateCallDetailsCompleted As updateCallDetailsCompletedEventHandler
    
    Public Event insertintoCustomerPackageCompleted As insertintoCustomerPackageCompletedEventHandler
    
    ''' <summary>
    ''' ValidateCustomer and the other operations that return a value use their own argument
    ''' classes, declared after this class. Each of those classes has a Result property that yields
    ''' the typed return value.
    ''' </summary>
    Public Event ValidateCustomerCompleted As ValidateCustomerCompletedEventHandler
    
    Public Event UpdateSMSCOuntCompleted As UpdateSMSCOuntCompletedEventHandler
    
    Public Event ReturnNoofSMSCompleted As ReturnNoofSMSCompletedEventHandler
    
    Public Event Lannorel_IsCustomerAvailable_By_CustomerCodeCompleted As Lannorel_IsCustomerAvailable_By_CustomerCodeCompletedEventHandler
    
    Public Event Lannorel_ReturnNoofSMS_By_CustomerCodeCompleted As Lannorel_ReturnNoofSMS_By_CustomerCodeCompletedEventHandler
    
    Public Event ValidateAMCCompleted As ValidateAMCCompletedEventHandler
    
    Public Event CheckVersionCompleted As CheckVersionCompletedEventHandler
    
    Public Event ProvideVersionCompleted As ProvideVersionCompletedEventHandler
    
    Public Event ProvideReportCompleted As ProvideReportCompletedEventHandler
    
    Public Event ProvideFileNameCompleted As ProvideFileNameCompletedEventHandler
    
    Public Event ProvideFilePathCompleted As ProvideFilePathCompletedEventHandler
    
    Public Event ProvideMFileNameCompleted As ProvideMFileNameCompletedEventHandler
    
    Public Event ProvideMFilePathCompleted As ProvideMFilePathCompletedEventHandler
    
    Public Event ProvideHFileNameCompleted As ProvideHFileNameCompletedEventHandler
    
    Public Event ProvideHFilePathCompleted As ProvideHFilePathCompletedEventHandler
    
    Public Event ProvideAFileNameCompleted As ProvideAFileNameCompletedEventHandler
    
    Public Event ProvideAFilePathCompleted As ProvideAFilePathCompletedEventHandler
    
    ''' <summary>
    ''' The attribute maps this method to a document/literal SOAP operation. The first argument is
    ''' the SOAPAction header value, and Wrapped style sends each parameter as a child element of a
    ''' wrapper element named after the operation in the request namespace. These values must agree
    ''' with the service description, otherwise calls no longer line up with the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelloWorld", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HelloWorld() As String
        ' New Object(-1) {} is an array whose upper bound is -1, so it is empty, because this
        ' operation takes no parameters. The string passed to Invoke must equal this method's own
        ' name: the base class looks the method up by that name to read its SOAP attribute and
        ' parameter list. Renaming one without the other breaks the call.
        Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
        ' Invoke returns the reply's return value followed by any out parameters. With no out
        ' parameters, element 0 is the returned string. Under Option Strict Off, CType converts at
        ' run time, and a Nothing element stays Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload that starts the call with Nothing as user state, so the call has no
    ''' token of its own to identify it in the completion event.
    ''' </summary>
    Public Overloads Sub HelloWorldAsync()
        Me.HelloWorldAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call without blocking and returns at once; the outcome arrives later through
    ''' HelloWorldCompleted. userState comes back unchanged in the event arguments, and it is also
    ''' the value to pass to CancelAsync to cancel this call.
    ''' </summary>
    Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
        ' The callback is created on first use and kept in the field, so repeated Async calls
        ' share one delegate.
        If (Me.HelloWorldOperationCompleted Is Nothing) Then
            Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
        End If
        ' The arguments array and userState travel with the request. When the reply, a failure or
        ' a cancellation comes in, the framework calls the cached callback with an
        ' InvokeCompletedEventArgs.
        Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Takes its argument as Object because that is the signature SendOrPostCallback requires.
    ''' </summary>
    Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
        ' HelloWorldCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' HelloWorldCompleted event. Testing it for Nothing skips building event arguments when no
        ' handler is attached. Not binds more loosely than Is, so the test means Not (field Is
        ' Nothing).
        If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
            ' The cast is needed because the callback receives Object, and only
            ' InvokeCompletedEventArgs carries Results, Error, Cancelled and UserState together.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is handed over without being read. After a failure or cancellation the array
            ' cannot be relied on, which is why the argument class checks the call's state before
            ' indexing it.
            RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one record's fields and waits. Nothing is returned, so success means only that no
    ''' exception was thrown. Values such as birthdate, installationDate and amcDate are strings
    ''' sent in whatever format the caller supplies. DateofEntry is a Date, and the serializer
    ''' writes it in XML date-time form.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/insertCustomerInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub insertCustomerInformation(ByVal CustomerCode As String, ByVal AccountCode As String, ByVal Customername As String, ByVal Area As String, ByVal Taluka As String, ByVal District As String, ByVal birthdate As String, ByVal MobileNo As String, ByVal ContactPerson As String, ByVal installationDate As String, ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal LicenceKey As String, ByVal ProductKey As String, ByVal amcDate As String, ByVal emailid As String, ByVal Password As String, ByVal DateofEntry As Date)
        ' The array order is the wire order: element i is paired with the method's i-th parameter.
        ' The list must therefore mirror the signature above, 18 values ending with DateofEntry.
        ' Adding a parameter means changing the signature, this array and both Async overloads
        ' together.
        Me.Invoke("insertCustomerInformation", New Object() {CustomerCode, AccountCode, Customername, Area, Taluka, District, birthdate, MobileNo, ContactPerson, installationDate, SoftwareName, SoftwareVersion, LicenceKey, ProductKey, amcDate, emailid, Password, DateofEntry})
    End Sub
    
    ''' <summary>
    ''' Forwards every field unchanged and adds Nothing as user state.
    ''' </summary>
    Public Overloads Sub insertCustomerInformationAsync(ByVal CustomerCode As String, ByVal AccountCode As String, ByVal Customername As String, ByVal Area As String, ByVal Taluka As String, ByVal District As String, ByVal birthdate As String, ByVal MobileNo As String, ByVal ContactPerson As String, ByVal installationDate As String, ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal LicenceKey As String, ByVal ProductKey As String, ByVal amcDate As String, ByVal emailid As String, ByVal Password As String, ByVal DateofEntry As Date)
        Me.insertCustomerInformationAsync(CustomerCode, AccountCode, Customername, Area, Taluka, District, birthdate, MobileNo, ContactPerson, installationDate, SoftwareName, SoftwareVersion, LicenceKey, ProductKey, amcDate, emailid, Password, DateofEntry, Nothing)
    End Sub
    
    ''' <summary>
    ''' Takes the same 18 values as the blocking version, followed by userState.
    ''' </summary>
    Public Overloads Sub insertCustomerInformationAsync(ByVal CustomerCode As String, ByVal AccountCode As String, ByVal Customername As String, ByVal Area As String, ByVal Taluka As String, ByVal District As String, ByVal birthdate As String, ByVal MobileNo As String, ByVal ContactPerson As String, ByVal installationDate As String, ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal LicenceKey As String, ByVal ProductKey As String, ByVal amcDate As String, ByVal emailid As String, ByVal Password As String, ByVal DateofEntry As Date, ByVal userState As Object)
        If (Me.insertCustomerInformationOperationCompleted Is Nothing) Then
            Me.insertCustomerInformationOperationCompleted = AddressOf Me.OninsertCustomerInformationOperationCompleted
        End If
        ' This array must list the fields in the identical order to the blocking call; only the
        ' callback and userState differ.
        Me.InvokeAsync("insertCustomerInformation", New Object() {CustomerCode, AccountCode, Customername, Area, Taluka, District, birthdate, MobileNo, ContactPerson, installationDate, SoftwareName, SoftwareVersion, LicenceKey, ProductKey, amcDate, emailid, Password, DateofEntry}, Me.insertCustomerInformationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Because the operation returns nothing, handlers can learn whether the insert went through
    ''' only from e.Error and e.Cancelled.
    ''' </summary>
    Private Sub OninsertCustomerInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.insertCustomerInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' AsyncCompletedEventArgs is built without the results array because there is no value
            ' to pass on.
            RaiseEvent insertCustomerInformationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Update counterpart of insertCustomerInformation: 16 values, the same ones in the same order
    ''' minus Password and DateofEntry. With no return value, the client reports only whether an
    ''' exception occurred.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/updateCustomerInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub updateCustomerInformation(ByVal CustomerCode As String, ByVal AccountCode As String, ByVal Customername As String, ByVal Area As String, ByVal Taluka As String, ByVal District As String, ByVal birthdate As String, ByVal MobileNo As String, ByVal ContactPerson As String, ByVal installationDate As String, ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal LicenceKey As String, ByVal ProductKey As String, ByVal amcDate As String, ByVal emailid As String)
        ' Order must match the signature. All 16 values are strings, so swapping two of them would
        ' send each under the other's element name, and no type check would catch it.
        Me.Invoke("updateCustomerInformation", New Object() {CustomerCode, AccountCode, Customername, Area, Taluka, District, birthdate, MobileNo, ContactPerson, installationDate, SoftwareName, SoftwareVersion, LicenceKey, ProductKey, amcDate, emailid})
    End Sub
    
    Public Overloads Sub updateCustomerInformationAsync(ByVal CustomerCode As String, ByVal AccountCode As String, ByVal Customername As String, ByVal Area As String, ByVal Taluka As String, ByVal District As String, ByVal birthdate As String, ByVal MobileNo As String, ByVal ContactPerson As String, ByVal installationDate As String, ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal LicenceKey As String, ByVal ProductKey As String, ByVal amcDate As String, ByVal emailid As String)
        Me.updateCustomerInformationAsync(CustomerCode, AccountCode, Customername, Area, Taluka, District, birthdate, MobileNo, ContactPerson, installationDate, SoftwareName, SoftwareVersion, LicenceKey, ProductKey, amcDate, emailid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Mirrors the blocking update plus userState; the array below repeats the signature order.
    ''' </summary>
    Public Overloads Sub updateCustomerInformationAsync(ByVal CustomerCode As String, ByVal AccountCode As String, ByVal Customername As String, ByVal Area As String, ByVal Taluka As String, ByVal District As String, ByVal birthdate As String, ByVal MobileNo As String, ByVal ContactPerson As String, ByVal installationDate As String, ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal LicenceKey As String, ByVal ProductKey As String, ByVal amcDate As String, ByVal emailid As String, ByVal userState As Object)
        If (Me.updateCustomerInformationOperationCompleted Is Nothing) Then
            Me.updateCustomerInformationOperationCompleted = AddressOf Me.OnupdateCustomerInformationOperationCompleted
        End If
        ' Shares the order of the blocking call; the cached callback is attached here on first
        ' use.
        Me.InvokeAsync("updateCustomerInformation", New Object() {CustomerCode, AccountCode, Customername, Area, Taluka, District, birthdate, MobileNo, ContactPerson, installationDate, SoftwareName, SoftwareVersion, LicenceKey, ProductKey, amcDate, emailid}, Me.updateCustomerInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnupdateCustomerInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.updateCustomerInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the insert, success or failure shows only through e.Error and e.Cancelled.
            RaiseEvent updateCustomerInformationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one accounting row. Amount, isitCash and isitDr are strings, so their numeric or
    ''' yes/no formatting is left to the caller and the service. dateofentry is the only Date and
    ''' sits second to last, just before customercode.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/insertAllAccounts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub insertAllAccounts(ByVal TransactionID As String, ByVal transactiontype As String, ByVal Accountcode As String, ByVal AccountName As String, ByVal TransactionDate As String, ByVal Perticulars As String, ByVal LFJF As String, ByVal InvoiceNo As String, ByVal Amount As String, ByVal isitCash As String, ByVal isitDr As String, ByVal narrations As String, ByVal dateofentry As Date, ByVal customercode As String)
        ' 14 values in signature order; dateofentry and customercode must stay in the last two
        ' positions.
        Me.Invoke("insertAllAccounts", New Object() {TransactionID, transactiontype, Accountcode, AccountName, TransactionDate, Perticulars, LFJF, InvoiceNo, Amount, isitCash, isitDr, narrations, dateofentry, customercode})
    End Sub
    
    Public Overloads Sub insertAllAccountsAsync(ByVal TransactionID As String, ByVal transactiontype As String, ByVal Accountcode As String, ByVal AccountName As String, ByVal TransactionDate As String, ByVal Perticulars As String, ByVal LFJF As String, ByVal InvoiceNo As String, ByVal Amount As String, ByVal isitCash As String, ByVal isitDr As String, ByVal narrations As String, ByVal dateofentry As Date, ByVal customercode As String)
        Me.insertAllAccountsAsync(TransactionID, transactiontype, Accountcode, AccountName, TransactionDate, Perticulars, LFJF, InvoiceNo, Amount, isitCash, isitDr, narrations, dateofentry, customercode, Nothing)
    End Sub
    
    Public Overloads Sub insertAllAccountsAsync(ByVal TransactionID As String, ByVal transactiontype As String, ByVal Accountcode As String, ByVal AccountName As String, ByVal TransactionDate As String, ByVal Perticulars As String, ByVal LFJF As String, ByVal InvoiceNo As String, ByVal Amount As String, ByVal isitCash As String, ByVal isitDr As String, ByVal narrations As String, ByVal dateofentry As Date, ByVal customercode As String, ByVal userState As Object)
        If (Me.insertAllAccountsOperationCompleted Is Nothing) Then
            Me.insertAllAccountsOperationCompleted = AddressOf Me.OninsertAllAccountsOperationCompleted
        End If
        ' Same 14 values as the blocking call, in the same order, followed by the cached callback
        ' and userState.
        Me.InvokeAsync("insertAllAccounts", New Object() {TransactionID, transactiontype, Accountcode, AccountName, TransactionDate, Perticulars, LFJF, InvoiceNo, Amount, isitCash, isitDr, narrations, dateofentry, customercode}, Me.insertAllAccountsOperationCompleted, userState)
    End Sub
    
    Private Sub OninsertAllAccountsOperationCompleted(ByVal arg As Object)
        If (Not (Me.insertAllAccountsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results array is passed on because insertAllAccounts returns nothing.
            RaiseEvent insertAllAccountsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a single account code and returns nothing, so the client cannot tell from the reply
    ''' how much was deleted or whether anything matched.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteAllAccounts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteAllAccounts(ByVal Accountcode As String)
        ' A one-element array; in Wrapped style the code becomes the only child of the request's
        ' wrapper element.
        Me.Invoke("DeleteAllAccounts", New Object() {Accountcode})
    End Sub
    
    Public Overloads Sub DeleteAllAccountsAsync(ByVal Accountcode As String)
        Me.DeleteAllAccountsAsync(Accountcode, Nothing)
    End Sub
    
    Public Overloads Sub DeleteAllAccountsAsync(ByVal Accountcode As String, ByVal userState As Object)
        If (Me.DeleteAllAccountsOperationCompleted Is Nothing) Then
            Me.DeleteAllAccountsOperationCompleted = AddressOf Me.OnDeleteAllAccountsOperationCompleted
        End If
        ' The asynchronous form sends the same single value; cancelling it through CancelAsync
        ' does not show whether the deletion already happened on the service.
        Me.InvokeAsync("DeleteAllAccounts", New Object() {Accountcode}, Me.DeleteAllAccountsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteAllAccountsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteAllAccountsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteAllAccountsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends an 18-value call record. Dates and times such as regdate, regtime, comdate and comtime
    ''' are strings, while dateofentry is a Date and comes just before customercode.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/insertCallMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub insertCallMaster(ByVal refno As String, ByVal accountcode As String, ByVal CustomerName As String, ByVal technical_engg As String, ByVal regdate As String, ByVal regtime As String, ByVal problem As String, ByVal mobileno As String, ByVal contactperson As String, ByVal status As String, ByVal jobstarted As String, ByVal jobcompleted As String, ByVal comdate As String, ByVal comtime As String, ByVal isitchecked As String, ByVal checkedby As String, ByVal dateofentry As Date, ByVal customercode As String)
        ' Order must match the signature exactly; most fields are strings, so a swap would go
        ' unnoticed until the service stored the wrong values.
        Me.Invoke("insertCallMaster", New Object() {refno, accountcode, CustomerName, technical_engg, regdate, regtime, problem, mobileno, contactperson, status, jobstarted, jobcompleted, comdate, comtime, isitchecked, checkedby, dateofentry, customercode})
    End Sub
    
    Public Overloads Sub insertCallMasterAsync(ByVal refno As String, ByVal accountcode As String, ByVal CustomerName As String, ByVal technical_engg As String, ByVal regdate As String, ByVal regtime As String, ByVal problem As String, ByVal mobileno As String, ByVal contactperson As String, ByVal status As String, ByVal jobstarted As String, ByVal jobcompleted As String, ByVal comdate As String, ByVal comtime As String, ByVal isitchecked As String, ByVal checkedby As String, ByVal dateofentry As Date, ByVal customercode As String)
        Me.insertCallMasterAsync(refno, accountcode, CustomerName, technical_engg, regdate, regtime, problem, mobileno, contactperson, status, jobstarted, jobcompleted, comdate, comtime, isitchecked, checkedby, dateofentry, customercode, Nothing)
    End Sub
    
    Public Overloads Sub insertCallMasterAsync(ByVal refno As String, ByVal accountcode As String, ByVal CustomerName As String, ByVal technical_engg As String, ByVal regdate As String, ByVal regtime As String, ByVal problem As String, ByVal mobileno As String, ByVal contactperson As String, ByVal status As String, ByVal jobstarted As String, ByVal jobcompleted As String, ByVal comdate As String, ByVal comtime As String, ByVal isitchecked As String, ByVal checkedby As String, ByVal dateofentry As Date, ByVal customercode As String, ByVal userState As Object)
        If (Me.insertCallMasterOperationCompleted Is Nothing) Then
            Me.insertCallMasterOperationCompleted = AddressOf Me.OninsertCallMasterOperationCompleted
        End If
        ' Same 18-value array as the blocking call, so any change to one must be copied to the
        ' other.
        Me.InvokeAsync("insertCallMaster", New Object() {refno, accountcode, CustomerName, technical_engg, regdate, regtime, problem, mobileno, contactperson, status, jobstarted, jobcompleted, comdate, comtime, isitchecked, checkedby, dateofentry, customercode}, Me.insertCallMasterOperationCompleted, userState)
    End Sub
    
    Private Sub OninsertCallMasterOperationCompleted(ByVal arg As Object)
        If (Not (Me.insertCallMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Reports only the state of the call, because insertCallMaster has no return value.
            RaiseEvent insertCallMasterCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same fields as insertCallMaster without dateofentry, 17 values ending with customercode.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCallMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UpdateCallMaster(ByVal refno As String, ByVal accountcode As String, ByVal CustomerName As String, ByVal technical_engg As String, ByVal regdate As String, ByVal regtime As String, ByVal problem As String, ByVal mobileno As String, ByVal contactperson As String, ByVal status As String, ByVal jobstarted As String, ByVal jobcompleted As String, ByVal comdate As String, ByVal comtime As String, ByVal isitchecked As String, ByVal checkedby As String, ByVal customercode As String)
        ' Note that this array has no Date element; all 17 values are strings.
        Me.Invoke("UpdateCallMaster", New Object() {refno, accountcode, CustomerName, technical_engg, regdate, regtime, problem, mobileno, contactperson, status, jobstarted, jobcompleted, comdate, comtime, isitchecked, checkedby, customercode})
    End Sub
    
    Public Overloads Sub UpdateCallMasterAsync(ByVal refno As String, ByVal accountcode As String, ByVal CustomerName As String, ByVal technical_engg As String, ByVal regdate As String, ByVal regtime As String, ByVal problem As String, ByVal mobileno As String, ByVal contactperson As String, ByVal status As String, ByVal jobstarted As String, ByVal jobcompleted As String, ByVal comdate As String, ByVal comtime As String, ByVal isitchecked As String, ByVal checkedby As String, ByVal customercode As String)
        Me.UpdateCallMasterAsync(refno, accountcode, CustomerName, technical_engg, regdate, regtime, problem, mobileno, contactperson, status, jobstarted, jobcompleted, comdate, comtime, isitchecked, checkedby, customercode, Nothing)
    End Sub
    
    Public Overloads Sub UpdateCallMasterAsync(ByVal refno As String, ByVal accountcode As String, ByVal CustomerName As String, ByVal technical_engg As String, ByVal regdate As String, ByVal regtime As String, ByVal problem As String, ByVal mobileno As String, ByVal contactperson As String, ByVal status As String, ByVal jobstarted As String, ByVal jobcompleted As String, ByVal comdate As String, ByVal comtime As String, ByVal isitchecked As String, ByVal checkedby As String, ByVal customercode As String, ByVal userState As Object)
        If (Me.UpdateCallMasterOperationCompleted Is Nothing) Then
            Me.UpdateCallMasterOperationCompleted = AddressOf Me.OnUpdateCallMasterOperationCompleted
        End If
        ' Keeps the 17-value order of the blocking call.
        Me.InvokeAsync("UpdateCallMaster", New Object() {refno, accountcode, CustomerName, technical_engg, regdate, regtime, problem, mobileno, contactperson, status, jobstarted, jobcompleted, comdate, comtime, isitchecked, checkedby, customercode}, Me.UpdateCallMasterOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCallMasterOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCallMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCallMasterCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a 9-value detail record; dateofentry is the only Date, again just before customercode.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/insertCallDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub insertCallDetails(ByVal refno As String, ByVal regDate As String, ByVal regTime As String, ByVal receiver As String, ByVal isitfirstcall As String, ByVal isitconfirmed As String, ByVal confirmedby As String, ByVal dateofentry As Date, ByVal customercode As String)
        ' refno comes first and customercode last, matching the signature position for position.
        Me.Invoke("insertCallDetails", New Object() {refno, regDate, regTime, receiver, isitfirstcall, isitconfirmed, confirmedby, dateofentry, customercode})
    End Sub
    
    Public Overloads Sub insertCallDetailsAsync(ByVal refno As String, ByVal regDate As String, ByVal regTime As String, ByVal receiver As String, ByVal isitfirstcall As String, ByVal isitconfirmed As String, ByVal confirmedby As String, ByVal dateofentry As Date, ByVal customercode As String)
        Me.insertCallDetailsAsync(refno, regDate, regTime, receiver, isitfirstcall, isitconfirmed, confirmedby, dateofentry, customercode, Nothing)
    End Sub
    
    Public Overloads Sub insertCallDetailsAsync(ByVal refno As String, ByVal regDate As String, ByVal regTime As String, ByVal receiver As String, ByVal isitfirstcall As String, ByVal isitconfirmed As String, ByVal confirmedby As String, ByVal dateofentry As Date, ByVal customercode As String, ByVal userState As Object)
        If (Me.insertCallDetailsOperationCompleted Is Nothing) Then
            Me.insertCallDetailsOperationCompleted = AddressOf Me.OninsertCallDetailsOperationCompleted
        End If
        ' Same nine values as the blocking call, plus callback and userState.
        Me.InvokeAsync("insertCallDetails", New Object() {refno, regDate, regTime, receiver, isitfirstcall, isitconfirmed, confirmedby, dateofentry, customercode}, Me.insertCallDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OninsertCallDetailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.insertCallDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent insertCallDetailsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Eight values: those of insertCallDetails minus dateofentry.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/updateCallDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub updateCallDetails(ByVal refno As String, ByVal regDate As String, ByVal regTime As String, ByVal receiver As String, ByVal isitfirstcall As String, ByVal isitconfirmed As String, ByVal confirmedby As String, ByVal customercode As String)
        ' All eight values are strings, so the order here is the only thing tying each value to
        ' its element.
        Me.Invoke("updateCallDetails", New Object() {refno, regDate, regTime, receiver, isitfirstcall, isitconfirmed, confirmedby, customercode})
    End Sub
    
    Public Overloads Sub updateCallDetailsAsync(ByVal refno As String, ByVal regDate As String, ByVal regTime As String, ByVal receiver As String, ByVal isitfirstcall As String, ByVal isitconfirmed As String, ByVal confirmedby As String, ByVal customercode As String)
        Me.updateCallDetailsAsync(refno, regDate, regTime, receiver, isitfirstcall, isitconfirmed, confirmedby, customercode, Nothing)
    End Sub
    
    Public Overloads Sub updateCallDetailsAsync(ByVal refno As String, ByVal regDate As String, ByVal regTime As String, ByVal receiver As String, ByVal isitfirstcall As String, ByVal isitconfirmed As String, ByVal confirmedby As String, ByVal customercode As String, ByVal userState As Object)
        If (Me.updateCallDetailsOperationCompleted Is Nothing) Then
            Me.updateCallDetailsOperationCompleted = AddressOf Me.OnupdateCallDetailsOperationCompleted
        End If
        ' Must keep the same eight-value order as the blocking call.
        Me.InvokeAsync("updateCallDetails", New Object() {refno, regDate, regTime, receiver, isitfirstcall, isitconfirmed, confirmedby, customercode}, Me.updateCallDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnupdateCallDetailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.updateCallDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent updateCallDetailsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two strings, customer code then package name. Since both are strings, reversing them would
    ''' still serialize without error.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/insertintoCustomerPackage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub insertintoCustomerPackage(ByVal CustomerCode As String, ByVal packagename As String)
        ' The array lists CustomerCode before packagename, matching the signature.
        Me.Invoke("insertintoCustomerPackage", New Object() {CustomerCode, packagename})
    End Sub
    
    Public Overloads Sub insertintoCustomerPackageAsync(ByVal CustomerCode As String, ByVal packagename As String)
        Me.insertintoCustomerPackageAsync(CustomerCode, packagename, Nothing)
    End Sub
    
    Public Overloads Sub insertintoCustomerPackageAsync(ByVal CustomerCode As String, ByVal packagename As String, ByVal userState As Object)
        If (Me.insertintoCustomerPackageOperationCompleted Is Nothing) Then
            Me.insertintoCustomerPackageOperationCompleted = AddressOf Me.OninsertintoCustomerPackageOperationCompleted
        End If
        ' Same two values as the blocking call; the completion event carries no result.
        Me.InvokeAsync("insertintoCustomerPackage", New Object() {CustomerCode, packagename}, Me.insertintoCustomerPackageOperationCompleted, userState)
    End Sub
    
    Private Sub OninsertintoCustomerPackageOperationCompleted(ByVal arg As Object)
        If (Not (Me.insertintoCustomerPackageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent insertintoCustomerPackageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends three strings and returns the service's Boolean answer. If the reply's first element
    ''' is Nothing, CType yields False, so a False result alone does not separate a negative answer
    ''' from an absent one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidateCustomer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidateCustomer(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String) As Boolean
        Dim results() As Object = Me.Invoke("ValidateCustomer", New Object() {txt_productcode, txt_licencecode, Password})
        ' A run-time conversion under Option Strict Off; a non-Boolean value that cannot be
        ' converted would throw InvalidCastException here.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub ValidateCustomerAsync(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String)
        Me.ValidateCustomerAsync(txt_productcode, txt_licencecode, Password, Nothing)
    End Sub
    
    Public Overloads Sub ValidateCustomerAsync(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String, ByVal userState As Object)
        If (Me.ValidateCustomerOperationCompleted Is Nothing) Then
            Me.ValidateCustomerOperationCompleted = AddressOf Me.OnValidateCustomerOperationCompleted
        End If
        ' The three strings go in the same order as in the blocking call.
        Me.InvokeAsync("ValidateCustomer", New Object() {txt_productcode, txt_licencecode, Password}, Me.ValidateCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidateCustomerOperationCompleted(ByVal arg As Object)
        If (Not (Me.ValidateCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ValidateCustomerCompletedEventArgs keeps the raw results and converts element 0 to
            ' Boolean only when Result is read.
            RaiseEvent ValidateCustomerCompleted(Me, New ValidateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SMSCount is a Double and is written as an XML double; the other three values are strings.
    ''' Nothing comes back, so success shows only as the absence of an exception.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSMSCOunt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UpdateSMSCOunt(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal SMSCount As Double, ByVal Password As String)
        ' The Double sits third, between the two codes and Password, matching the signature.
        Me.Invoke("UpdateSMSCOunt", New Object() {txt_productcode, txt_licencecode, SMSCount, Password})
    End Sub
    
    Public Overloads Sub UpdateSMSCOuntAsync(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal SMSCount As Double, ByVal Password As String)
        Me.UpdateSMSCOuntAsync(txt_productcode, txt_licencecode, SMSCount, Password, Nothing)
    End Sub
    
    Public Overloads Sub UpdateSMSCOuntAsync(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal SMSCount As Double, ByVal Password As String, ByVal userState As Object)
        If (Me.UpdateSMSCOuntOperationCompleted Is Nothing) Then
            Me.UpdateSMSCOuntOperationCompleted = AddressOf Me.OnUpdateSMSCOuntOperationCompleted
        End If
        ' Same four values and order as the blocking call.
        Me.InvokeAsync("UpdateSMSCOunt", New Object() {txt_productcode, txt_licencecode, SMSCount, Password}, Me.UpdateSMSCOuntOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateSMSCOuntOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateSMSCOuntCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and user state are reported, since the operation returns
            ' nothing.
            RaiseEvent UpdateSMSCOuntCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a Double from the first reply element. CType turns a Nothing element into 0, so a
    ''' result of 0 may be a real zero or an absent value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReturnNoofSMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReturnNoofSMS(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String) As Double
        Dim results() As Object = Me.Invoke("ReturnNoofSMS", New Object() {txt_productcode, txt_licencecode, Password})
        ' Run-time conversion; a value of another type that cannot be converted throws here rather
        ' than in the caller.
        Return CType(results(0),Double)
    End Function
    
    Public Overloads Sub ReturnNoofSMSAsync(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String)
        Me.ReturnNoofSMSAsync(txt_productcode, txt_licencecode, Password, Nothing)
    End Sub
    
    Public Overloads Sub ReturnNoofSMSAsync(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String, ByVal userState As Object)
        If (Me.ReturnNoofSMSOperationCompleted Is Nothing) Then
            Me.ReturnNoofSMSOperationCompleted = AddressOf Me.OnReturnNoofSMSOperationCompleted
        End If
        ' Same three strings as the blocking call.
        Me.InvokeAsync("ReturnNoofSMS", New Object() {txt_productcode, txt_licencecode, Password}, Me.ReturnNoofSMSOperationCompleted, userState)
    End Sub
    
    Private Sub OnReturnNoofSMSOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReturnNoofSMSCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ReturnNoofSMSCompletedEventArgs converts element 0 to Double when Result is read.
            RaiseEvent ReturnNoofSMSCompleted(Me, New ReturnNoofSMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Checks a customer code together with Password and returns a Boolean, converted in the same
    ''' way as ValidateCustomer's result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lannorel_IsCustomerAvailable_By_CustomerCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Lannorel_IsCustomerAvailable_By_CustomerCode(ByVal txt_customercode As String, ByVal Password As String) As Boolean
        Dim results() As Object = Me.Invoke("Lannorel_IsCustomerAvailable_By_CustomerCode", New Object() {txt_customercode, Password})
        ' A Nothing element becomes False here, just as in ValidateCustomer.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub Lannorel_IsCustomerAvailable_By_CustomerCodeAsync(ByVal txt_customercode As String, ByVal Password As String)
        Me.Lannorel_IsCustomerAvailable_By_CustomerCodeAsync(txt_customercode, Password, Nothing)
    End Sub
    
    Public Overloads Sub Lannorel_IsCustomerAvailable_By_CustomerCodeAsync(ByVal txt_customercode As String, ByVal Password As String, ByVal userState As Object)
        If (Me.Lannorel_IsCustomerAvailable_By_CustomerCodeOperationCompleted Is Nothing) Then
            Me.Lannorel_IsCustomerAvailable_By_CustomerCodeOperationCompleted = AddressOf Me.OnLannorel_IsCustomerAvailable_By_CustomerCodeOperationCompleted
        End If
        ' Two strings in the order of the blocking call.
        Me.InvokeAsync("Lannorel_IsCustomerAvailable_By_CustomerCode", New Object() {txt_customercode, Password}, Me.Lannorel_IsCustomerAvailable_By_CustomerCodeOperationCompleted, userState)
    End Sub
    
    Private Sub OnLannorel_IsCustomerAvailable_By_CustomerCodeOperationCompleted(ByVal arg As Object)
        If (Not (Me.Lannorel_IsCustomerAvailable_By_CustomerCodeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed argument class keeps the results array for Result to read later.
            RaiseEvent Lannorel_IsCustomerAvailable_By_CustomerCodeCompleted(Me, New Lannorel_IsCustomerAvailable_By_CustomerCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Code-based counterpart of ReturnNoofSMS: two strings in, a Double out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lannorel_ReturnNoofSMS_By_CustomerCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Lannorel_ReturnNoofSMS_By_CustomerCode(ByVal txt_customercode As String, ByVal Password As String) As Double
        Dim results() As Object = Me.Invoke("Lannorel_ReturnNoofSMS_By_CustomerCode", New Object() {txt_customercode, Password})
        ' A Nothing element converts to 0, as in ReturnNoofSMS.
        Return CType(results(0),Double)
    End Function
    
    Public Overloads Sub Lannorel_ReturnNoofSMS_By_CustomerCodeAsync(ByVal txt_customercode As String, ByVal Password As String)
        Me.Lannorel_ReturnNoofSMS_By_CustomerCodeAsync(txt_customercode, Password, Nothing)
    End Sub
    
    Public Overloads Sub Lannorel_ReturnNoofSMS_By_CustomerCodeAsync(ByVal txt_customercode As String, ByVal Password As String, ByVal userState As Object)
        If (Me.Lannorel_ReturnNoofSMS_By_CustomerCodeOperationCompleted Is Nothing) Then
            Me.Lannorel_ReturnNoofSMS_By_CustomerCodeOperationCompleted = AddressOf Me.OnLannorel_ReturnNoofSMS_By_CustomerCodeOperationCompleted
        End If
        ' Same two values, same order, as the blocking call.
        Me.InvokeAsync("Lannorel_ReturnNoofSMS_By_CustomerCode", New Object() {txt_customercode, Password}, Me.Lannorel_ReturnNoofSMS_By_CustomerCodeOperationCompleted, userState)
    End Sub
    
    Private Sub OnLannorel_ReturnNoofSMS_By_CustomerCodeOperationCompleted(ByVal arg As Object)
        If (Not (Me.Lannorel_ReturnNoofSMS_By_CustomerCodeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw results go to Lannorel_ReturnNoofSMS_By_CustomerCodeCompletedEventArgs for
            ' conversion to Double.
            RaiseEvent Lannorel_ReturnNoofSMS_By_CustomerCodeCompleted(Me, New Lannorel_ReturnNoofSMS_By_CustomerCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the service's reply as a string without interpreting it, so any meaning in its
    ''' content is left to the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidateAMC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidateAMC(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String) As String
        Dim results() As Object = Me.Invoke("ValidateAMC", New Object() {txt_productcode, txt_licencecode, Password})
        ' A Nothing element stays Nothing, so callers should test for it before calling string
        ' methods.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ValidateAMCAsync(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String)
        Me.ValidateAMCAsync(txt_productcode, txt_licencecode, Password, Nothing)
    End Sub
    
    Public Overloads Sub ValidateAMCAsync(ByVal txt_productcode As String, ByVal txt_licencecode As String, ByVal Password As String, ByVal userState As Object)
        If (Me.ValidateAMCOperationCompleted Is Nothing) Then
            Me.ValidateAMCOperationCompleted = AddressOf Me.OnValidateAMCOperationCompleted
        End If
        ' Same three strings as the blocking call.
        Me.InvokeAsync("ValidateAMC", New Object() {txt_productcode, txt_licencecode, Password}, Me.ValidateAMCOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidateAMCOperationCompleted(ByVal arg As Object)
        If (Not (Me.ValidateAMCCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ValidateAMCCompletedEventArgs exposes element 0 as a String through Result.
            RaiseEvent ValidateAMCCompleted(Me, New ValidateAMCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the caller's version as an Integer together with a software name and returns a string
    ''' reply. The version must be a single whole number, for example 12, because the Integer
    ''' parameter admits nothing else.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckVersion(ByVal DeskTopExeVersion As Integer, ByVal Softwarename As String) As String
        ' The Integer is boxed into the object array and written as an XML int. The number comes
        ' first and the name second, as in the signature.
        Dim results() As Object = Me.Invoke("CheckVersion", New Object() {DeskTopExeVersion, Softwarename})
        ' The reply string is passed through untouched; any decision based on it is left to the
        ' caller.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CheckVersionAsync(ByVal DeskTopExeVersion As Integer, ByVal Softwarename As String)
        Me.CheckVersionAsync(DeskTopExeVersion, Softwarename, Nothing)
    End Sub
    
    Public Overloads Sub CheckVersionAsync(ByVal DeskTopExeVersion As Integer, ByVal Softwarename As String, ByVal userState As Object)
        If (Me.CheckVersionOperationCompleted Is Nothing) Then
            Me.CheckVersionOperationCompleted = AddressOf Me.OnCheckVersionOperationCompleted
        End If
        ' Same two values as the blocking call, still with the Integer first.
        Me.InvokeAsync("CheckVersion", New Object() {DeskTopExeVersion, Softwarename}, Me.CheckVersionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckVersionOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckVersionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' CheckVersionCompletedEventArgs converts element 0 to String when Result is read.
            RaiseEvent CheckVersionCompleted(Me, New CheckVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Asks for a version number by software name. Comparing it with the local number is left to
    ''' the caller; for example, a reply of 13 against a local 12 shows a higher number on the
    ''' service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideVersion(ByVal Softwarename As String) As Integer
        Dim results() As Object = Me.Invoke("ProvideVersion", New Object() {Softwarename})
        ' CType turns a Nothing element into 0, so an absent value reads as version 0 rather than
        ' raising an error.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub ProvideVersionAsync(ByVal Softwarename As String)
        Me.ProvideVersionAsync(Softwarename, Nothing)
    End Sub
    
    Public Overloads Sub ProvideVersionAsync(ByVal Softwarename As String, ByVal userState As Object)
        If (Me.ProvideVersionOperationCompleted Is Nothing) Then
            Me.ProvideVersionOperationCompleted = AddressOf Me.OnProvideVersionOperationCompleted
        End If
        ' One string, as in the blocking call.
        Me.InvokeAsync("ProvideVersion", New Object() {Softwarename}, Me.ProvideVersionOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideVersionOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideVersionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ProvideVersionCompletedEventArgs converts element 0 to Integer when Result is read.
            RaiseEvent ProvideVersionCompleted(Me, New ProvideVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a string for the given software name; the text is passed through untouched.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideReport(ByVal Softwarename As String) As String
        Dim results() As Object = Me.Invoke("ProvideReport", New Object() {Softwarename})
        ' A Nothing element stays Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ProvideReportAsync(ByVal Softwarename As String)
        Me.ProvideReportAsync(Softwarename, Nothing)
    End Sub
    
    Public Overloads Sub ProvideReportAsync(ByVal Softwarename As String, ByVal userState As Object)
        If (Me.ProvideReportOperationCompleted Is Nothing) Then
            Me.ProvideReportOperationCompleted = AddressOf Me.OnProvideReportOperationCompleted
        End If
        ' Same single string as the blocking call.
        Me.InvokeAsync("ProvideReport", New Object() {Softwarename}, Me.ProvideReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The text is reached through ProvideReportCompletedEventArgs.Result.
            RaiseEvent ProvideReportCompleted(Me, New ProvideReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a DataSet, which the serializer rebuilds on the client from the schema and data in
    ''' the reply, so callers get tables they can read without further parsing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideFileName(ByVal SWFileType As String) As DataSet
        Dim results() As Object = Me.Invoke("ProvideFileName", New Object() {SWFileType})
        ' If element 0 is Nothing, the cast returns Nothing rather than an empty DataSet, so check
        ' for Nothing before reading Tables.
        Return CType(results(0),DataSet)
    End Function
    
    Public Overloads Sub ProvideFileNameAsync(ByVal SWFileType As String)
        Me.ProvideFileNameAsync(SWFileType, Nothing)
    End Sub
    
    Public Overloads Sub ProvideFileNameAsync(ByVal SWFileType As String, ByVal userState As Object)
        If (Me.ProvideFileNameOperationCompleted Is Nothing) Then
            Me.ProvideFileNameOperationCompleted = AddressOf Me.OnProvideFileNameOperationCompleted
        End If
        ' One string in, as in the blocking call; the DataSet arrives in the event.
        Me.InvokeAsync("ProvideFileName", New Object() {SWFileType}, Me.ProvideFileNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideFileNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ProvideFileNameCompletedEventArgs casts element 0 to DataSet when Result is read.
            RaiseEvent ProvideFileNameCompleted(Me, New ProvideFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes an Integer and returns a string; the number travels as an XML int.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideFilePath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideFilePath(ByVal SWFileNumber As Integer) As String
        ' The boxed Integer is the array's only element.
        Dim results() As Object = Me.Invoke("ProvideFilePath", New Object() {SWFileNumber})
        ' A Nothing element stays Nothing, so test the path before using it.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ProvideFilePathAsync(ByVal SWFileNumber As Integer)
        Me.ProvideFilePathAsync(SWFileNumber, Nothing)
    End Sub
    
    Public Overloads Sub ProvideFilePathAsync(ByVal SWFileNumber As Integer, ByVal userState As Object)
        If (Me.ProvideFilePathOperationCompleted Is Nothing) Then
            Me.ProvideFilePathOperationCompleted = AddressOf Me.OnProvideFilePathOperationCompleted
        End If
        ' Same single Integer as the blocking call.
        Me.InvokeAsync("ProvideFilePath", New Object() {SWFileNumber}, Me.ProvideFilePathOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideFilePathOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideFilePathCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Result on ProvideFilePathCompletedEventArgs returns the string.
            RaiseEvent ProvideFilePathCompleted(Me, New ProvideFilePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as ProvideFileName, one string in and a DataSet out, but under its own operation
    ''' name and SOAPAction, so the service can answer with different data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideMFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideMFileName(ByVal SWFileType As String) As DataSet
        Dim results() As Object = Me.Invoke("ProvideMFileName", New Object() {SWFileType})
        ' As with ProvideFileName, a missing DataSet comes back as Nothing.
        Return CType(results(0),DataSet)
    End Function
    
    Public Overloads Sub ProvideMFileNameAsync(ByVal SWFileType As String)
        Me.ProvideMFileNameAsync(SWFileType, Nothing)
    End Sub
    
    Public Overloads Sub ProvideMFileNameAsync(ByVal SWFileType As String, ByVal userState As Object)
        If (Me.ProvideMFileNameOperationCompleted Is Nothing) Then
            Me.ProvideMFileNameOperationCompleted = AddressOf Me.OnProvideMFileNameOperationCompleted
        End If
        ' One string in; the DataSet arrives through ProvideMFileNameCompleted.
        Me.InvokeAsync("ProvideMFileName", New Object() {SWFileType}, Me.ProvideMFileNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideMFileNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideMFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ProvideMFileNameCompleted(Me, New ProvideMFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as ProvideFilePath: Integer in, string out, under its own operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideMFilePath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideMFilePath(ByVal SWFileNumber As Integer) As String
        Dim results() As Object = Me.Invoke("ProvideMFilePath", New Object() {SWFileNumber})
        ' A Nothing element stays Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ProvideMFilePathAsync(ByVal SWFileNumber As Integer)
        Me.ProvideMFilePathAsync(SWFileNumber, Nothing)
    End Sub
    
    Public Overloads Sub ProvideMFilePathAsync(ByVal SWFileNumber As Integer, ByVal userState As Object)
        If (Me.ProvideMFilePathOperationCompleted Is Nothing) Then
            Me.ProvideMFilePathOperationCompleted = AddressOf Me.OnProvideMFilePathOperationCompleted
        End If
        ' One boxed Integer, matching the blocking call.
        Me.InvokeAsync("ProvideMFilePath", New Object() {SWFileNumber}, Me.ProvideMFilePathOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideMFilePathOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideMFilePathCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ProvideMFilePathCompleted(Me, New ProvideMFilePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as ProvideFileName under yet another operation name and SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideHFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideHFileName(ByVal SWFileType As String) As DataSet
        Dim results() As Object = Me.Invoke("ProvideHFileName", New Object() {SWFileType})
        ' Check for Nothing before reading tables from the returned DataSet.
        Return CType(results(0),DataSet)
    End Function
    
    Public Overloads Sub ProvideHFileNameAsync(ByVal SWFileType As String)
        Me.ProvideHFileNameAsync(SWFileType, Nothing)
    End Sub
    
    Public Overloads Sub ProvideHFileNameAsync(ByVal SWFileType As String, ByVal userState As Object)
        If (Me.ProvideHFileNameOperationCompleted Is Nothing) Then
            Me.ProvideHFileNameOperationCompleted = AddressOf Me.OnProvideHFileNameOperationCompleted
        End If
        ' Same single string as the blocking call.
        Me.InvokeAsync("ProvideHFileName", New Object() {SWFileType}, Me.ProvideHFileNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideHFileNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideHFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ProvideHFileNameCompleted(Me, New ProvideHFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Integer in, string out, like ProvideFilePath and ProvideMFilePath.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideHFilePath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideHFilePath(ByVal SWFileNumber As Integer) As String
        Dim results() As Object = Me.Invoke("ProvideHFilePath", New Object() {SWFileNumber})
        ' Nothing passes through as Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ProvideHFilePathAsync(ByVal SWFileNumber As Integer)
        Me.ProvideHFilePathAsync(SWFileNumber, Nothing)
    End Sub
    
    Public Overloads Sub ProvideHFilePathAsync(ByVal SWFileNumber As Integer, ByVal userState As Object)
        If (Me.ProvideHFilePathOperationCompleted Is Nothing) Then
            Me.ProvideHFilePathOperationCompleted = AddressOf Me.OnProvideHFilePathOperationCompleted
        End If
        ' One boxed Integer, as in the blocking call.
        Me.InvokeAsync("ProvideHFilePath", New Object() {SWFileNumber}, Me.ProvideHFilePathOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideHFilePathOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideHFilePathCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ProvideHFilePathCompleted(Me, New ProvideHFilePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' DataSet-returning operation of the same shape as ProvideFileName, with its own name and
    ''' SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideAFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideAFileName(ByVal SWFileType As String) As DataSet
        Dim results() As Object = Me.Invoke("ProvideAFileName", New Object() {SWFileType})
        ' A missing DataSet comes back as Nothing rather than an empty set.
        Return CType(results(0),DataSet)
    End Function
    
    Public Overloads Sub ProvideAFileNameAsync(ByVal SWFileType As String)
        Me.ProvideAFileNameAsync(SWFileType, Nothing)
    End Sub
    
    Public Overloads Sub ProvideAFileNameAsync(ByVal SWFileType As String, ByVal userState As Object)
        If (Me.ProvideAFileNameOperationCompleted Is Nothing) Then
            Me.ProvideAFileNameOperationCompleted = AddressOf Me.OnProvideAFileNameOperationCompleted
        End If
        ' Same single string as the blocking call.
        Me.InvokeAsync("ProvideAFileName", New Object() {SWFileType}, Me.ProvideAFileNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideAFileNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideAFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ProvideAFileNameCompleted(Me, New ProvideAFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Integer in, string out, completing the set of path operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProvideAFilePath", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ProvideAFilePath(ByVal SWFileNumber As Integer) As String
        Dim results() As Object = Me.Invoke("ProvideAFilePath", New Object() {SWFileNumber})
        ' Nothing passes through as Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ProvideAFilePathAsync(ByVal SWFileNumber As Integer)
        Me.ProvideAFilePathAsync(SWFileNumber, Nothing)
    End Sub
    
    Public Overloads Sub ProvideAFilePathAsync(ByVal SWFileNumber As Integer, ByVal userState As Object)
        If (Me.ProvideAFilePathOperationCompleted Is Nothing) Then
            Me.ProvideAFilePathOperationCompleted = AddressOf Me.OnProvideAFilePathOperationCompleted
        End If
        ' Same single Integer as the blocking call.
        Me.InvokeAsync("ProvideAFilePath", New Object() {SWFileNumber}, Me.ProvideAFilePathOperationCompleted, userState)
    End Sub
    
    Private Sub OnProvideAFilePathOperationCompleted(ByVal arg As Object)
        If (Not (Me.ProvideAFilePathCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ProvideAFilePathCompletedEventArgs exposes the string through Result.
            RaiseEvent ProvideAFilePathCompleted(Me, New ProvideAFilePathCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the base method only to expose it on this type; it forwards unchanged. Pass the
    ''' userState given to an Async call to cancel that call. Its completion event then reports
    ''' Cancelled as True, and reading Result on the typed arguments throws.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether an address counts as local. Example: host localhost on port 8080 gives True.
    ''' The same host on its default port 80 gives False, because 80 is below 1024. A remote host on
    ''' port 8080 gives False, because the host test fails.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing or String.Empty returns False before parsing, since a Uri cannot be built from
        ' either.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' The address must be absolute. A relative or malformed string makes the Uri constructor
        ' throw UriFormatException, which escapes through the Url setter and the constructor.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' When the address names no port, Port is the scheme's default (80 for http, 443 for
        ' https), so only an explicit port of 1024 or more qualifies. The host comparison ignores
        ' case but is otherwise exact, so a numeric loopback address or a machine name returns
        ' False.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        ' Reached for every address that fails either test.
        Return false
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class HelloWorldCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array the base class returned for this call. Only element 0, the string return
    ''' value, is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to this assembly; within this class only
    ''' OnHelloWorldOperationCompleted creates one. Error, Cancelled and UserState go to the base
    ''' class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is kept by reference without conversion; conversion happens only when Result
        ' is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' RaiseExceptionIfNecessary throws InvalidOperationException if the call was
            ' cancelled, or a TargetInvocationException wrapping Error if it failed. It must come
            ' first: after a failure the results array may be Nothing, and indexing it would raise
            ' a less helpful NullReferenceException instead.
            Me.RaiseExceptionIfNecessary
            ' The conversion runs on every read; a Nothing element yields Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub insertCustomerInformationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub updateCustomerInformationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub insertAllAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub DeleteAllAccountsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub insertCallMasterCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub UpdateCallMasterCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub insertCallDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub updateCallDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub insertintoCustomerPackageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ValidateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ValidateCustomerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ValidateCustomer; Result reads only element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Created only by OnValidateCustomerOperationCompleted; the base class keeps the call's state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Handlers that do not want an exception from Result should test e.Error and
            ' e.Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub UpdateSMSCOuntCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ReturnNoofSMSCompletedEventHandler(ByVal sender As Object, ByVal e As ReturnNoofSMSCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ReturnNoofSMSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ReturnNoofSMS, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Double
        Get
            ' Guards against reading the results of a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element converts to 0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub Lannorel_IsCustomerAvailable_By_CustomerCodeCompletedEventHandler(ByVal sender As Object, ByVal e As Lannorel_IsCustomerAvailable_By_CustomerCodeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Lannorel_IsCustomerAvailable_By_CustomerCodeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of Lannorel_IsCustomerAvailable_By_CustomerCode.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws for failed or cancelled calls before any conversion.
            Me.RaiseExceptionIfNecessary
            ' Boolean conversion; a Nothing element gives False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub Lannorel_ReturnNoofSMS_By_CustomerCodeCompletedEventHandler(ByVal sender As Object, ByVal e As Lannorel_ReturnNoofSMS_By_CustomerCodeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Lannorel_ReturnNoofSMS_By_CustomerCodeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of Lannorel_ReturnNoofSMS_By_CustomerCode.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Double
        Get
            ' Same state check as the other Result properties.
            Me.RaiseExceptionIfNecessary
            ' Double conversion; a Nothing element gives 0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ValidateAMCCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateAMCCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ValidateAMCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ValidateAMC.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Check first, so a failure surfaces as the wrapped service error rather than as a
            ' cast problem.
            Me.RaiseExceptionIfNecessary
            ' The string is returned as received; Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub CheckVersionCompletedEventHandler(ByVal sender As Object, ByVal e As CheckVersionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CheckVersionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of CheckVersion.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' String conversion without interpretation.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideVersionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideVersionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideVersion.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' State check before reading the array.
            Me.RaiseExceptionIfNecessary
            ' Integer conversion; a Nothing element gives 0, the same value an absent version
            ' would have.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideReportCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideReport.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the text unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideFileNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideFileNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideFileName, whose first element is the DataSet.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Same check as the other Result properties.
            Me.RaiseExceptionIfNecessary
            ' A cast, not a copy: callers receive the same DataSet object each time they read
            ' Result.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideFilePathCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideFilePathCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideFilePathCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideFilePath.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the path string or Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideMFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideMFileNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideMFileNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideMFileName.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' State check before the cast.
            Me.RaiseExceptionIfNecessary
            ' Each read returns the same DataSet object, or Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideMFilePathCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideMFilePathCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideMFilePathCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideMFilePath.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' String or Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideHFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideHFileNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideHFileNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideHFileName.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' State check before the cast.
            Me.RaiseExceptionIfNecessary
            ' Same DataSet object on every read, or Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideHFilePathCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideHFilePathCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideHFilePathCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideHFilePath.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' String or Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideAFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideAFileNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideAFileNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideAFileName.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' State check before the cast.
            Me.RaiseExceptionIfNecessary
            ' Same DataSet object on every read, or Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ProvideAFilePathCompletedEventHandler(ByVal sender As Object, ByVal e As ProvideAFilePathCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ProvideAFilePathCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply of ProvideAFilePath, the last of the typed argument classes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws if the call failed or was cancelled, so a handler should check e.Error before
            ' reading.
            Me.RaiseExceptionIfNecessary
            ' String or Nothing, converted at run time.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
