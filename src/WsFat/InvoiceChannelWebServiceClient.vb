' Wraps a WCF ClientBase around the InvoiceChannelWebService contract, so the rest of the program
' can call the remote invoice service through ordinary method calls. Most operations appear as a
' pair. One member implements the contract and hands a complete request message to MyBase.Channel.
' The other is a public overload that takes loose values, copies them into a new request object,
' calls the first member through the contract interface and returns only the response's return
' field. The only shared state is the channel owned by ClientBase, which is created and opened on
' first use. Option Strict Off relaxes compile-time conversion checks for this file only.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace WsFat
    
    ''' <summary>
    ''' A thin proxy that adds no fields of its own. Open, Close, Abort and State come from
    ''' ClientBase. DebuggerStepThrough makes the debugger step over these members rather than into
    ''' them. ClientBase implements IDisposable, and Close or Dispose on a faulted instance throws,
    ''' so a client left faulted by a failed call should be aborted and replaced rather than reused.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class InvoiceChannelWebServiceClient
        Inherits System.ServiceModel.ClientBase(Of FatElettronica.WsFat.InvoiceChannelWebService)
        Implements FatElettronica.WsFat.InvoiceChannelWebService
        
        ''' <summary>
        ''' Reads the client endpoint for this contract from the application configuration.
        ''' ClientBase throws at construction if the configuration has no endpoint for the contract,
        ''' or has several and none is chosen by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured client endpoint whose name attribute equals
        ''' endpointConfigurationName, taking both binding and address from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configured endpoint but replaces its address with remoteAddress. The
        ''' string is turned into an EndpointAddress here, so a malformed URI fails at construction
        ''' rather than on the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, but the caller supplies a ready EndpointAddress, which
        ''' can carry identity and headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address both come from the caller instead of a named configuration entry,
        ''' which lets code build the endpoint without touching the config file.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract's getStatoByUid under a prefixed name, which leaves the plain
        ''' name getStatoByUid on this class to the string overload below. EditorBrowsable Advanced
        ''' hides it from default IntelliSense, steering callers to that overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_getStatoByUid(ByVal request As FatElettronica.WsFat.getStatoByUidRequest) As FatElettronica.WsFat.getStatoByUidResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getStatoByUid
            ' Channel is created on first access and opened by the first call. Endpoint and
            ' ClientCredentials settings must therefore be in place before any operation runs.
            ' Errors surface here as exceptions such as CommunicationException, FaultException or
            ' TimeoutException.
            Return MyBase.Channel.getStatoByUid(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: wraps arg0 in a fresh request on every call, so no request object is
        ''' shared between calls, then unwraps the single value the service returns.
        ''' </summary>
        Public Function getStatoByUid(ByVal arg0 As String) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.getStatoByUidRequest = New FatElettronica.WsFat.getStatoByUidRequest()
            inValue.arg0 = arg0
            ' The class has no getStatoByUid that accepts a request, so the call must go through
            ' the contract interface to reach the prefixed implementation above.
            Dim retVal As FatElettronica.WsFat.getStatoByUidResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getStatoByUid(inValue)
            ' Return is a VB keyword, hence the brackets around the field name. The value is
            ' handed back as it was deserialized, with no check for Nothing.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This contract method keeps its own name, so getFatturaByUid is overloaded on the class
        ''' by parameter list: one request object versus a String and a Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getFatturaByUid(ByVal request As FatElettronica.WsFat.getFatturaByUidRequest) As FatElettronica.WsFat.getFatturaByUidResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getFatturaByUid
            Return MyBase.Channel.getFatturaByUid(request)
        End Function
        
        ''' <summary>
        ''' arg1 is a plain Boolean, so it always reaches the request as True or False. This
        ''' overload offers no way to leave it unset.
        ''' </summary>
        Public Function getFatturaByUid(ByVal arg0 As String, ByVal arg1 As Boolean) As FatElettronica.WsFat.objFile
            Dim inValue As FatElettronica.WsFat.getFatturaByUidRequest = New FatElettronica.WsFat.getFatturaByUidRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' As in the other wrappers, the call goes through the contract interface. Overload
            ' resolution would also pick the request form here, because inValue matches its
            ' parameter type exactly.
            Dim retVal As FatElettronica.WsFat.getFatturaByUidResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getFatturaByUid(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Forwards the request to the channel with no argument checking of its own. The same holds
        ''' for every request-typed member in this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMetadatiByUid(ByVal request As FatElettronica.WsFat.getMetadatiByUidRequest) As FatElettronica.WsFat.getMetadatiByUidResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getMetadatiByUid
            Return MyBase.Channel.getMetadatiByUid(request)
        End Function
        
        ''' <summary>
        ''' Both strings are copied verbatim into arg0 and arg1. Empty or Nothing values are not
        ''' rejected here and travel to the service as given.
        ''' </summary>
        Public Function getMetadatiByUid(ByVal arg0 As String, ByVal arg1 As String) As FatElettronica.WsFat.objFile
            Dim inValue As FatElettronica.WsFat.getMetadatiByUidRequest = New FatElettronica.WsFat.getMetadatiByUidRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As FatElettronica.WsFat.getMetadatiByUidResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getMetadatiByUid(inValue)
            ' The result is an objFile, the same type getFatturaByUid returns, although the two
            ' operations use different request types.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' getAllegatiByUid is the first operation here whose response holds an array of objFile
        ''' rather than a single one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getAllegatiByUid(ByVal request As FatElettronica.WsFat.getAllegatiByUidRequest) As FatElettronica.WsFat.getAllegatiByUidResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getAllegatiByUid
            Return MyBase.Channel.getAllegatiByUid(request)
        End Function
        
        ''' <summary>
        ''' Two string keys, copied in order into arg0 and arg1. Swapping them still compiles, since
        ''' both are String.
        ''' </summary>
        Public Function getAllegatiByUid(ByVal arg0 As String, ByVal arg1 As String) As FatElettronica.WsFat.objFile()
            Dim inValue As FatElettronica.WsFat.getAllegatiByUidRequest = New FatElettronica.WsFat.getAllegatiByUidRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As FatElettronica.WsFat.getAllegatiByUidResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getAllegatiByUid(inValue)
            ' The array is returned without copying or null replacement. Callers should handle
            ' Nothing as well as a zero-length array.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Same shape as getFatturaByUid, a String plus a Boolean, but it is a separate contract
        ''' operation with its own request and response types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getFatturaByUidSdI(ByVal request As FatElettronica.WsFat.getFatturaByUidSdIRequest) As FatElettronica.WsFat.getFatturaByUidSdIResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getFatturaByUidSdI
            Return MyBase.Channel.getFatturaByUidSdI(request)
        End Function
        
        ''' <summary>
        ''' Choosing this overload rather than getFatturaByUid is what selects the other operation;
        ''' the argument values are built into the request the same way.
        ''' </summary>
        Public Function getFatturaByUidSdI(ByVal arg0 As String, ByVal arg1 As Boolean) As FatElettronica.WsFat.objFile
            Dim inValue As FatElettronica.WsFat.getFatturaByUidSdIRequest = New FatElettronica.WsFat.getFatturaByUidSdIRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As FatElettronica.WsFat.getFatturaByUidSdIResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getFatturaByUidSdI(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' getListaFattureCP and getListaFattureCA take the same five value types. Their request
        ''' classes name the fields differently (arg0 to arg4 here, aliasSP to length there), so
        ''' each overload fills its own request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getListaFattureCP(ByVal request As FatElettronica.WsFat.getListaFattureCPRequest) As FatElettronica.WsFat.getListaFattureCPResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getListaFattureCP
            Return MyBase.Channel.getListaFattureCP(request)
        End Function
        
        ''' <summary>
        ''' The Date and Integer parameters are value types, so they are always set on the request.
        ''' A Date the caller never assigned still carries DateTime.MinValue.
        ''' </summary>
        Public Function getListaFattureCP(ByVal arg0 As String, ByVal arg1 As Date, ByVal arg2 As Date, ByVal arg3 As Integer, ByVal arg4 As Integer) As FatElettronica.WsFat.objFattura()
            Dim inValue As FatElettronica.WsFat.getListaFattureCPRequest = New FatElettronica.WsFat.getListaFattureCPRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            inValue.arg3 = arg3
            inValue.arg4 = arg4
            ' Nothing is clamped or validated before the call. The five values reach the service
            ' exactly as passed, in positional order.
            Dim retVal As FatElettronica.WsFat.getListaFattureCPResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getListaFattureCP(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getListaFattureCA. It keeps its name, so the class overloads it
        ''' with the five-parameter version below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getListaFattureCA(ByVal request As FatElettronica.WsFat.getListaFattureCARequest) As FatElettronica.WsFat.getListaFattureCAResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getListaFattureCA
            Return MyBase.Channel.getListaFattureCA(request)
        End Function
        
        ''' <summary>
        ''' start and length are copied unchanged. For example, start=0 and length=50 produce
        ''' request fields 0 and 50, and a negative length is not rejected here.
        ''' </summary>
        Public Function getListaFattureCA(ByVal aliasSP As String, ByVal dataInizio As Date, ByVal dataFine As Date, ByVal start As Integer, ByVal length As Integer) As FatElettronica.WsFat.objFattura()
            Dim inValue As FatElettronica.WsFat.getListaFattureCARequest = New FatElettronica.WsFat.getListaFattureCARequest()
            inValue.aliasSP = aliasSP
            inValue.dataInizio = dataInizio
            inValue.dataFine = dataFine
            inValue.start = start
            inValue.length = length
            Dim retVal As FatElettronica.WsFat.getListaFattureCAResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getListaFattureCA(inValue)
            ' Returns the objFattura array as deserialized, the same element type as
            ' getListaFattureCP and getListaFatture.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed contract implementation again. The class's own getFatturaPDFByUid is the
        ''' single-string overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_getFatturaPDFByUid(ByVal request As FatElettronica.WsFat.getFatturaPDFByUidRequest) As FatElettronica.WsFat.getFatturaPDFByUidResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getFatturaPDFByUid
            Return MyBase.Channel.getFatturaPDFByUid(request)
        End Function
        
        ''' <summary>
        ''' Builds a request holding only arg0 and returns one objFile. A new request is created per
        ''' call, but every call on this instance shares the same underlying channel.
        ''' </summary>
        Public Function getFatturaPDFByUid(ByVal arg0 As String) As FatElettronica.WsFat.objFile
            Dim inValue As FatElettronica.WsFat.getFatturaPDFByUidRequest = New FatElettronica.WsFat.getFatturaPDFByUidRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.getFatturaPDFByUidResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getFatturaPDFByUid(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' getSoggettoProduttoreList keeps its name on both forms. The overloads differ only by
        ''' taking a request object or five loose values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getSoggettoProduttoreList(ByVal request As FatElettronica.WsFat.getSoggettoProduttoreListRequest) As FatElettronica.WsFat.getSoggettoProduttoreListResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getSoggettoProduttoreList
            Return MyBase.Channel.getSoggettoProduttoreList(request)
        End Function
        
        ''' <summary>
        ''' Three strings and two integers map one-to-one onto arg0 to arg4. Swapping two arguments
        ''' of the same type compiles without complaint, so call sites must keep the positions
        ''' right.
        ''' </summary>
        Public Function getSoggettoProduttoreList(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As String, ByVal arg3 As Integer, ByVal arg4 As Integer) As FatElettronica.WsFat.objSoggettoProduttore()
            Dim inValue As FatElettronica.WsFat.getSoggettoProduttoreListRequest = New FatElettronica.WsFat.getSoggettoProduttoreListRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            inValue.arg3 = arg3
            inValue.arg4 = arg4
            Dim retVal As FatElettronica.WsFat.getSoggettoProduttoreListResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getSoggettoProduttoreList(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation, leaving the getFlussoList name on the class to the string
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_getFlussoList(ByVal request As FatElettronica.WsFat.getFlussoListRequest) As FatElettronica.WsFat.getFlussoListResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getFlussoList
            Return MyBase.Channel.getFlussoList(request)
        End Function
        
        ''' <summary>
        ''' Returns an array of objFlusso, the type that setFlusso and setFlussoWithRepository send
        ''' to the service.
        ''' </summary>
        Public Function getFlussoList(ByVal arg0 As String) As FatElettronica.WsFat.objFlusso()
            Dim inValue As FatElettronica.WsFat.getFlussoListRequest = New FatElettronica.WsFat.getFlussoListRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.getFlussoListResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getFlussoList(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of setSoggettoProduttore; the class name is used by the
        ''' object-taking overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_setSoggettoProduttore(ByVal request As FatElettronica.WsFat.setSoggettoProduttoreRequest) As FatElettronica.WsFat.setSoggettoProduttoreResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.setSoggettoProduttore
            Return MyBase.Channel.setSoggettoProduttore(request)
        End Function
        
        ''' <summary>
        ''' Puts the caller's objSoggettoProduttore on the request as arg0 and returns the objStato
        ''' from the response. Many operations in this class report through that same objStato type.
        ''' </summary>
        Public Function setSoggettoProduttore(ByVal arg0 As FatElettronica.WsFat.objSoggettoProduttore) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.setSoggettoProduttoreRequest = New FatElettronica.WsFat.setSoggettoProduttoreRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.setSoggettoProduttoreResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).setSoggettoProduttore(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of setGruppo; the request form is reached only through the
        ''' contract interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_setGruppo(ByVal request As FatElettronica.WsFat.setGruppoRequest) As FatElettronica.WsFat.setGruppoResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.setGruppo
            Return MyBase.Channel.setGruppo(request)
        End Function
        
        ''' <summary>
        ''' Sends one objGruppo, the same type getGruppoList returns, and returns the response's
        ''' objStato.
        ''' </summary>
        Public Function setGruppo(ByVal arg0 As FatElettronica.WsFat.objGruppo) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.setGruppoRequest = New FatElettronica.WsFat.setGruppoRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.setGruppoResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).setGruppo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of setUserExt, forwarded to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_setUserExt(ByVal request As FatElettronica.WsFat.setUserExtRequest) As FatElettronica.WsFat.setUserExtResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.setUserExt
            Return MyBase.Channel.setUserExt(request)
        End Function
        
        ''' <summary>
        ''' The objUserExt is sent as a single object. This overload adds only the request wrapping
        ''' and the unwrapping of objStato around it.
        ''' </summary>
        Public Function setUserExt(ByVal arg0 As FatElettronica.WsFat.objUserExt) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.setUserExtRequest = New FatElettronica.WsFat.setUserExtRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.setUserExtResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).setUserExt(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of setUser; the public name setUser belongs to the overload that
        ''' takes an objUser.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_setUser(ByVal request As FatElettronica.WsFat.setUserRequest) As FatElettronica.WsFat.setUserResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.setUser
            Return MyBase.Channel.setUser(request)
        End Function
        
        ''' <summary>
        ''' Separate operation from setUserExt, with its own objUser argument type, although both
        ''' return objStato.
        ''' </summary>
        Public Function setUser(ByVal arg0 As FatElettronica.WsFat.objUser) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.setUserRequest = New FatElettronica.WsFat.setUserRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.setUserResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).setUser(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of getGruppoList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_getGruppoList(ByVal request As FatElettronica.WsFat.getGruppoListRequest) As FatElettronica.WsFat.getGruppoListResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getGruppoList
            Return MyBase.Channel.getGruppoList(request)
        End Function
        
        ''' <summary>
        ''' Takes a single string and returns the objGruppo array unmodified; an empty or Nothing
        ''' result is passed through as is.
        ''' </summary>
        Public Function getGruppoList(ByVal arg0 As String) As FatElettronica.WsFat.objGruppo()
            Dim inValue As FatElettronica.WsFat.getGruppoListRequest = New FatElettronica.WsFat.getGruppoListRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.getGruppoListResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getGruppoList(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of getPersonaList.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_getPersonaList(ByVal request As FatElettronica.WsFat.getPersonaListRequest) As FatElettronica.WsFat.getPersonaListResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getPersonaList
            Return MyBase.Channel.getPersonaList(request)
        End Function
        
        ''' <summary>
        ''' The element type of the result is objPeople, taken from the response's return field.
        ''' This overload does no conversion of its own.
        ''' </summary>
        Public Function getPersonaList(ByVal arg0 As String) As FatElettronica.WsFat.objPeople()
            Dim inValue As FatElettronica.WsFat.getPersonaListRequest = New FatElettronica.WsFat.getPersonaListRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.getPersonaListResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getPersonaList(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' setControlliFlusso keeps its name on both forms, overloaded by parameter list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function setControlliFlusso(ByVal request As FatElettronica.WsFat.setControlliFlussoRequest) As FatElettronica.WsFat.setControlliFlussoResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.setControlliFlusso
            Return MyBase.Channel.setControlliFlusso(request)
        End Function
        
        ''' <summary>
        ''' Two Booleans in fixed positions. A call such as setControlliFlusso(key, True, False)
        ''' sets arg1 to True and arg2 to False; swapping them still compiles.
        ''' </summary>
        Public Function setControlliFlusso(ByVal arg0 As String, ByVal arg1 As Boolean, ByVal arg2 As Boolean) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.setControlliFlussoRequest = New FatElettronica.WsFat.setControlliFlussoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As FatElettronica.WsFat.setControlliFlussoResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).setControlliFlusso(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of setSPConsProperties, forwarded without changes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function setSPConsProperties(ByVal request As FatElettronica.WsFat.setSPConsPropertiesRequest) As FatElettronica.WsFat.setSPConsPropertiesResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.setSPConsProperties
            Return MyBase.Channel.setSPConsProperties(request)
        End Function
        
        ''' <summary>
        ''' Pairs a string key with an objConsSettings object. Both are placed on the request as
        ''' given and the result is an objStato.
        ''' </summary>
        Public Function setSPConsProperties(ByVal arg0 As String, ByVal arg1 As FatElettronica.WsFat.objConsSettings) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.setSPConsPropertiesRequest = New FatElettronica.WsFat.setSPConsPropertiesRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As FatElettronica.WsFat.setSPConsPropertiesResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).setSPConsProperties(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of setFlusso.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_setFlusso(ByVal request As FatElettronica.WsFat.setFlussoRequest) As FatElettronica.WsFat.setFlussoResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.setFlusso
            Return MyBase.Channel.setFlusso(request)
        End Function
        
        ''' <summary>
        ''' Sends one objFlusso as arg0. Use setFlussoWithRepository when the extra string argument
        ''' is needed; it is a different contract operation.
        ''' </summary>
        Public Function setFlusso(ByVal arg0 As FatElettronica.WsFat.objFlusso) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.setFlussoRequest = New FatElettronica.WsFat.setFlussoRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.setFlussoResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).setFlusso(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of setFlussoWithRepository, keeping its name on the class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function setFlussoWithRepository(ByVal request As FatElettronica.WsFat.setFlussoWithRepositoryRequest) As FatElettronica.WsFat.setFlussoWithRepositoryResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.setFlussoWithRepository
            Return MyBase.Channel.setFlussoWithRepository(request)
        End Function
        
        ''' <summary>
        ''' Same objFlusso as setFlusso plus a second string, arg1. Calling this overload rather
        ''' than setFlusso is what decides which operation the service receives.
        ''' </summary>
        Public Function setFlussoWithRepository(ByVal arg0 As FatElettronica.WsFat.objFlusso, ByVal arg1 As String) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.setFlussoWithRepositoryRequest = New FatElettronica.WsFat.setFlussoWithRepositoryRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As FatElettronica.WsFat.setFlussoWithRepositoryResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).setFlussoWithRepository(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' echoIC has no request or response wrapper and no convenience overload. It takes and
        ''' returns nothing, so the only outcome a caller sees is whether it completes or throws.
        ''' </summary>
        Public Sub echoIC() Implements FatElettronica.WsFat.InvoiceChannelWebService.echoIC
            MyBase.Channel.echoIC
        End Sub
        
        ''' <summary>
        ''' Request-typed form of getStato.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getStato(ByVal request As FatElettronica.WsFat.getStatoRequest) As FatElettronica.WsFat.getStatoResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getStato
            Return MyBase.Channel.getStato(request)
        End Function
        
        ''' <summary>
        ''' Two strings and a Date. The Date is stored on the request as given, with no time-zone
        ''' adjustment in this method; any handling of its Kind is left to serialization.
        ''' </summary>
        Public Function getStato(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As Date) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.getStatoRequest = New FatElettronica.WsFat.getStatoRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As FatElettronica.WsFat.getStatoResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getStato(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getFattura.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getFattura(ByVal request As FatElettronica.WsFat.getFatturaRequest) As FatElettronica.WsFat.getFatturaResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getFattura
            Return MyBase.Channel.getFattura(request)
        End Function
        
        ''' <summary>
        ''' Four positional values, two strings, a Date and a Boolean, copied into arg0 to arg3 in
        ''' that order. None of them is optional.
        ''' </summary>
        Public Function getFattura(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As Date, ByVal arg3 As Boolean) As FatElettronica.WsFat.objFile
            Dim inValue As FatElettronica.WsFat.getFatturaRequest = New FatElettronica.WsFat.getFatturaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            inValue.arg3 = arg3
            Dim retVal As FatElettronica.WsFat.getFatturaResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getFattura(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getMessaggiSogei.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMessaggiSogei(ByVal request As FatElettronica.WsFat.getMessaggiSogeiRequest) As FatElettronica.WsFat.getMessaggiSogeiResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getMessaggiSogei
            Return MyBase.Channel.getMessaggiSogei(request)
        End Function
        
        ''' <summary>
        ''' Takes the same three inputs as getStato but returns an objFile array instead of a single
        ''' objStato.
        ''' </summary>
        Public Function getMessaggiSogei(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As Date) As FatElettronica.WsFat.objFile()
            Dim inValue As FatElettronica.WsFat.getMessaggiSogeiRequest = New FatElettronica.WsFat.getMessaggiSogeiRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As FatElettronica.WsFat.getMessaggiSogeiResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getMessaggiSogei(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getFattureDaProtocollare.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getFattureDaProtocollare(ByVal request As FatElettronica.WsFat.getFattureDaProtocollareRequest) As FatElettronica.WsFat.getFattureDaProtocollareResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getFattureDaProtocollare
            Return MyBase.Channel.getFattureDaProtocollare(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. The request is sent with only the defaults its constructor gives, so
        ''' every call sends an identically built request and the result depends only on the
        ''' service.
        ''' </summary>
        Public Function getFattureDaProtocollare() As FatElettronica.WsFat.objProtocollazioneFattura()
            Dim inValue As FatElettronica.WsFat.getFattureDaProtocollareRequest = New FatElettronica.WsFat.getFattureDaProtocollareRequest()
            Dim retVal As FatElettronica.WsFat.getFattureDaProtocollareResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getFattureDaProtocollare(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getFattureAttesaEsitoProtocollo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getFattureAttesaEsitoProtocollo(ByVal request As FatElettronica.WsFat.getFattureAttesaEsitoProtocolloRequest) As FatElettronica.WsFat.getFattureAttesaEsitoProtocolloResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getFattureAttesaEsitoProtocollo
            Return MyBase.Channel.getFattureAttesaEsitoProtocollo(request)
        End Function
        
        ''' <summary>
        ''' Same empty-request pattern as getFattureDaProtocollare, with the same
        ''' objProtocollazioneFattura element type.
        ''' </summary>
        Public Function getFattureAttesaEsitoProtocollo() As FatElettronica.WsFat.objProtocollazioneFattura()
            Dim inValue As FatElettronica.WsFat.getFattureAttesaEsitoProtocolloRequest = New FatElettronica.WsFat.getFattureAttesaEsitoProtocolloRequest()
            Dim retVal As FatElettronica.WsFat.getFattureAttesaEsitoProtocolloResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getFattureAttesaEsitoProtocollo(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getFattureApprovateRifiutate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getFattureApprovateRifiutate(ByVal request As FatElettronica.WsFat.getFattureApprovateRifiutateRequest) As FatElettronica.WsFat.getFattureApprovateRifiutateResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getFattureApprovateRifiutate
            Return MyBase.Channel.getFattureApprovateRifiutate(request)
        End Function
        
        ''' <summary>
        ''' A third empty-request query returning objProtocollazioneFattura items. The three differ
        ''' only in the contract operation they invoke.
        ''' </summary>
        Public Function getFattureApprovateRifiutate() As FatElettronica.WsFat.objProtocollazioneFattura()
            Dim inValue As FatElettronica.WsFat.getFattureApprovateRifiutateRequest = New FatElettronica.WsFat.getFattureApprovateRifiutateRequest()
            Dim retVal As FatElettronica.WsFat.getFattureApprovateRifiutateResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getFattureApprovateRifiutate(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' The contract form returns a response object, unlike the public overload below, which is
        ''' a Sub.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_confermaProtocollazione(ByVal request As FatElettronica.WsFat.confermaProtocollazioneRequest) As FatElettronica.WsFat.confermaProtocollazioneResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.confermaProtocollazione
            Return MyBase.Channel.confermaProtocollazione(request)
        End Function
        
        ''' <summary>
        ''' The response from the contract call is not returned, so a caller learns of success only
        ''' by the absence of an exception. The method still waits for the reply.
        ''' </summary>
        Public Sub confermaProtocollazione(ByVal arg0 As String)
            Dim inValue As FatElettronica.WsFat.confermaProtocollazioneRequest = New FatElettronica.WsFat.confermaProtocollazioneRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.confermaProtocollazioneResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).confermaProtocollazione(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-typed form of setDatiProtocollazione, the only member with that name that
        ''' returns anything.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function setDatiProtocollazione(ByVal request As FatElettronica.WsFat.setDatiProtocollazioneRequest) As FatElettronica.WsFat.setDatiProtocollazioneResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.setDatiProtocollazione
            Return MyBase.Channel.setDatiProtocollazione(request)
        End Function
        
        ''' <summary>
        ''' Sends a string, a Date and a string in that order. As a Sub it returns nothing, but
        ''' faults from the service still propagate as exceptions.
        ''' </summary>
        Public Sub setDatiProtocollazione(ByVal arg0 As String, ByVal arg1 As Date, ByVal arg2 As String)
            Dim inValue As FatElettronica.WsFat.setDatiProtocollazioneRequest = New FatElettronica.WsFat.setDatiProtocollazioneRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As FatElettronica.WsFat.setDatiProtocollazioneResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).setDatiProtocollazione(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed implementation of deleteProtocolloByUID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_deleteProtocolloByUID(ByVal request As FatElettronica.WsFat.deleteProtocolloByUIDRequest) As FatElettronica.WsFat.deleteProtocolloByUIDResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.deleteProtocolloByUID
            Return MyBase.Channel.deleteProtocolloByUID(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from a single string and returns nothing; no check is made that the
        ''' string is non-empty.
        ''' </summary>
        Public Sub deleteProtocolloByUID(ByVal arg0 As String)
            Dim inValue As FatElettronica.WsFat.deleteProtocolloByUIDRequest = New FatElettronica.WsFat.deleteProtocolloByUIDRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.deleteProtocolloByUIDResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).deleteProtocolloByUID(inValue)
        End Sub
        
        ''' <summary>
        ''' Request-typed form of attendiProtocollazione.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function attendiProtocollazione(ByVal request As FatElettronica.WsFat.attendiProtocollazioneRequest) As FatElettronica.WsFat.attendiProtocollazioneResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.attendiProtocollazione
            Return MyBase.Channel.attendiProtocollazione(request)
        End Function
        
        ''' <summary>
        ''' arg1 is an Integer forwarded unchanged; zero or negative values are not rejected here. A
        ''' long server-side operation is still bounded by the binding's send timeout.
        ''' </summary>
        Public Sub attendiProtocollazione(ByVal arg0 As String, ByVal arg1 As Integer)
            Dim inValue As FatElettronica.WsFat.attendiProtocollazioneRequest = New FatElettronica.WsFat.attendiProtocollazioneRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As FatElettronica.WsFat.attendiProtocollazioneResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).attendiProtocollazione(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed implementation of getMessaggiSogeiByUid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_getMessaggiSogeiByUid(ByVal request As FatElettronica.WsFat.getMessaggiSogeiByUidRequest) As FatElettronica.WsFat.getMessaggiSogeiByUidResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getMessaggiSogeiByUid
            Return MyBase.Channel.getMessaggiSogeiByUid(request)
        End Function
        
        ''' <summary>
        ''' Single-key variant of getMessaggiSogei, returning the same objFile array shape.
        ''' </summary>
        Public Function getMessaggiSogeiByUid(ByVal arg0 As String) As FatElettronica.WsFat.objFile()
            Dim inValue As FatElettronica.WsFat.getMessaggiSogeiByUidRequest = New FatElettronica.WsFat.getMessaggiSogeiByUidRequest()
            inValue.arg0 = arg0
            Dim retVal As FatElettronica.WsFat.getMessaggiSogeiByUidResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getMessaggiSogeiByUid(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of pushSynchronousRemoteItemInvData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pushSynchronousRemoteItemInvData(ByVal request As FatElettronica.WsFat.pushSynchronousRemoteItemInvDataRequest) As FatElettronica.WsFat.pushSynchronousRemoteItemInvDataResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.pushSynchronousRemoteItemInvData
            Return MyBase.Channel.pushSynchronousRemoteItemInvData(request)
        End Function
        
        ''' <summary>
        ''' The three push operations share one signature: two strings and an objFile in, objItem
        ''' out. The method chosen, not the arguments, selects which contract operation runs.
        ''' </summary>
        Public Function pushSynchronousRemoteItemInvData(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As FatElettronica.WsFat.objFile) As FatElettronica.WsFat.objItem
            Dim inValue As FatElettronica.WsFat.pushSynchronousRemoteItemInvDataRequest = New FatElettronica.WsFat.pushSynchronousRemoteItemInvDataRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As FatElettronica.WsFat.pushSynchronousRemoteItemInvDataResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).pushSynchronousRemoteItemInvData(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of pushSynchronousRemoteItemIVA.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pushSynchronousRemoteItemIVA(ByVal request As FatElettronica.WsFat.pushSynchronousRemoteItemIVARequest) As FatElettronica.WsFat.pushSynchronousRemoteItemIVAResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.pushSynchronousRemoteItemIVA
            Return MyBase.Channel.pushSynchronousRemoteItemIVA(request)
        End Function
        
        ''' <summary>
        ''' Same fields as pushSynchronousRemoteItemInvData, but built into a different request
        ''' type, so the service receives a different operation.
        ''' </summary>
        Public Function pushSynchronousRemoteItemIVA(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As FatElettronica.WsFat.objFile) As FatElettronica.WsFat.objItem
            Dim inValue As FatElettronica.WsFat.pushSynchronousRemoteItemIVARequest = New FatElettronica.WsFat.pushSynchronousRemoteItemIVARequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As FatElettronica.WsFat.pushSynchronousRemoteItemIVAResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).pushSynchronousRemoteItemIVA(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of pushSynchronousRemoteItem.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pushSynchronousRemoteItem(ByVal request As FatElettronica.WsFat.pushSynchronousRemoteItemRequest) As FatElettronica.WsFat.pushSynchronousRemoteItemResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.pushSynchronousRemoteItem
            Return MyBase.Channel.pushSynchronousRemoteItem(request)
        End Function
        
        ''' <summary>
        ''' The objFile in arg2 is set on the request as passed. This overload neither inspects nor
        ''' validates its contents.
        ''' </summary>
        Public Function pushSynchronousRemoteItem(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As FatElettronica.WsFat.objFile) As FatElettronica.WsFat.objItem
            Dim inValue As FatElettronica.WsFat.pushSynchronousRemoteItemRequest = New FatElettronica.WsFat.pushSynchronousRemoteItemRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            Dim retVal As FatElettronica.WsFat.pushSynchronousRemoteItemResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).pushSynchronousRemoteItem(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of approvaFatturaCP.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function approvaFatturaCP(ByVal request As FatElettronica.WsFat.approvaFatturaCPRequest) As FatElettronica.WsFat.approvaFatturaCPResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.approvaFatturaCP
            Return MyBase.Channel.approvaFatturaCP(request)
        End Function
        
        ''' <summary>
        ''' approvaFatturaCP and rifiutaFatturaCP take the same two strings and return objStato.
        ''' Only the operation invoked differs, so mixing up the two calls compiles silently.
        ''' </summary>
        Public Function approvaFatturaCP(ByVal arg0 As String, ByVal arg1 As String) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.approvaFatturaCPRequest = New FatElettronica.WsFat.approvaFatturaCPRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As FatElettronica.WsFat.approvaFatturaCPResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).approvaFatturaCP(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of rifiutaFatturaCP.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function rifiutaFatturaCP(ByVal request As FatElettronica.WsFat.rifiutaFatturaCPRequest) As FatElettronica.WsFat.rifiutaFatturaCPResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.rifiutaFatturaCP
            Return MyBase.Channel.rifiutaFatturaCP(request)
        End Function
        
        ''' <summary>
        ''' Mirrors approvaFatturaCP field for field: arg0 and arg1 are copied verbatim.
        ''' </summary>
        Public Function rifiutaFatturaCP(ByVal arg0 As String, ByVal arg1 As String) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.rifiutaFatturaCPRequest = New FatElettronica.WsFat.rifiutaFatturaCPRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As FatElettronica.WsFat.rifiutaFatturaCPResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).rifiutaFatturaCP(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getRicezioneFattureInErrore.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getRicezioneFattureInErrore(ByVal request As FatElettronica.WsFat.getRicezioneFattureInErroreRequest) As FatElettronica.WsFat.getRicezioneFattureInErroreResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getRicezioneFattureInErrore
            Return MyBase.Channel.getRicezioneFattureInErrore(request)
        End Function
        
        ''' <summary>
        ''' Another empty-request query; the result array holds objProcessoRicezioneInErrore items,
        ''' returned as deserialized.
        ''' </summary>
        Public Function getRicezioneFattureInErrore() As FatElettronica.WsFat.objProcessoRicezioneInErrore()
            Dim inValue As FatElettronica.WsFat.getRicezioneFattureInErroreRequest = New FatElettronica.WsFat.getRicezioneFattureInErroreRequest()
            Dim retVal As FatElettronica.WsFat.getRicezioneFattureInErroreResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getRicezioneFattureInErrore(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of disconosciFattura.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_disconosciFattura(ByVal request As FatElettronica.WsFat.disconosciFatturaRequest) As FatElettronica.WsFat.disconosciFatturaResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.disconosciFattura
            Return MyBase.Channel.disconosciFattura(request)
        End Function
        
        ''' <summary>
        ''' The request field is named processId rather than arg0, and the result is a plain String
        ''' array rather than a structured type.
        ''' </summary>
        Public Function disconosciFattura(ByVal processId As String) As String()
            Dim inValue As FatElettronica.WsFat.disconosciFatturaRequest = New FatElettronica.WsFat.disconosciFatturaRequest()
            inValue.processId = processId
            Dim retVal As FatElettronica.WsFat.disconosciFatturaResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).disconosciFattura(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getListaFattureDisconosciute.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getListaFattureDisconosciute(ByVal request As FatElettronica.WsFat.getListaFattureDisconosciuteRequest) As FatElettronica.WsFat.getListaFattureDisconosciuteResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getListaFattureDisconosciute
            Return MyBase.Channel.getListaFattureDisconosciute(request)
        End Function
        
        ''' <summary>
        ''' processId and id are two separate strings placed into fields of the same names. The
        ''' result is an objFatturaDisconosciuta array.
        ''' </summary>
        Public Function getListaFattureDisconosciute(ByVal processId As String, ByVal id As String) As FatElettronica.WsFat.objFatturaDisconosciuta()
            Dim inValue As FatElettronica.WsFat.getListaFattureDisconosciuteRequest = New FatElettronica.WsFat.getListaFattureDisconosciuteRequest()
            inValue.processId = processId
            inValue.id = id
            Dim retVal As FatElettronica.WsFat.getListaFattureDisconosciuteResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getListaFattureDisconosciute(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of rifiutaFatturaDisconosciuta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function rifiutaFatturaDisconosciuta(ByVal request As FatElettronica.WsFat.rifiutaFatturaDisconosciutaRequest) As FatElettronica.WsFat.rifiutaFatturaDisconosciutaResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.rifiutaFatturaDisconosciuta
            Return MyBase.Channel.rifiutaFatturaDisconosciuta(request)
        End Function
        
        ''' <summary>
        ''' id and noteApprovazione are sent as given, including Nothing or an empty note, and the
        ''' outcome comes back as objStato.
        ''' </summary>
        Public Function rifiutaFatturaDisconosciuta(ByVal id As String, ByVal noteApprovazione As String) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.rifiutaFatturaDisconosciutaRequest = New FatElettronica.WsFat.rifiutaFatturaDisconosciutaRequest()
            inValue.id = id
            inValue.noteApprovazione = noteApprovazione
            Dim retVal As FatElettronica.WsFat.rifiutaFatturaDisconosciutaResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).rifiutaFatturaDisconosciuta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getListaFatture.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getListaFatture(ByVal request As FatElettronica.WsFat.getListaFattureRequest) As FatElettronica.WsFat.getListaFattureResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getListaFatture
            Return MyBase.Channel.getListaFatture(request)
        End Function
        
        ''' <summary>
        ''' arg4 is an array of getListaFattureEntry that is placed on the request as passed. This
        ''' method neither copies, filters nor null-checks it, and arg2 and arg3 are forwarded as
        ''' given.
        ''' </summary>
        Public Function getListaFatture(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As Integer, ByVal arg3 As Integer, ByVal arg4 As FatElettronica.WsFat.getListaFattureEntry()) As FatElettronica.WsFat.objFattura()
            Dim inValue As FatElettronica.WsFat.getListaFattureRequest = New FatElettronica.WsFat.getListaFattureRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            inValue.arg2 = arg2
            inValue.arg3 = arg3
            inValue.arg4 = arg4
            Dim retVal As FatElettronica.WsFat.getListaFattureResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getListaFatture(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of getAccounting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getAccounting(ByVal request As FatElettronica.WsFat.getAccountingRequest) As FatElettronica.WsFat.getAccountingResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getAccounting
            Return MyBase.Channel.getAccounting(request)
        End Function
        
        ''' <summary>
        ''' A String and a Boolean, the same shape as getFatturaByUid, but sent as the getAccounting
        ''' operation.
        ''' </summary>
        Public Function getAccounting(ByVal arg0 As String, ByVal arg1 As Boolean) As FatElettronica.WsFat.objFile
            Dim inValue As FatElettronica.WsFat.getAccountingRequest = New FatElettronica.WsFat.getAccountingRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As FatElettronica.WsFat.getAccountingResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getAccounting(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of exportInvoice.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function exportInvoice(ByVal request As FatElettronica.WsFat.exportInvoiceRequest) As FatElettronica.WsFat.exportInvoiceResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.exportInvoice
            Return MyBase.Channel.exportInvoice(request)
        End Function
        
        ''' <summary>
        ''' The only overload with Nullable parameters. isIncrementale, inizio and fine may be
        ''' Nothing, which leaves HasValue False on the request instead of forcing a value. For
        ''' example, passing Nothing for all three leaves them empty. The result is a single String.
        ''' </summary>
        Public Function exportInvoice(ByVal aliasSp As String, ByVal operationProfile As String, ByVal stati() As String, ByVal isIncrementale As System.Nullable(Of Boolean), ByVal tipo As String, ByVal inizio As System.Nullable(Of Date), ByVal fine As System.Nullable(Of Date)) As String
            Dim inValue As FatElettronica.WsFat.exportInvoiceRequest = New FatElettronica.WsFat.exportInvoiceRequest()
            inValue.aliasSp = aliasSp
            inValue.operationProfile = operationProfile
            ' stati is the caller's array as given; Nothing and a zero-length array are not
            ' normalized here.
            inValue.stati = stati
            inValue.isIncrementale = isIncrementale
            inValue.tipo = tipo
            inValue.inizio = inizio
            inValue.fine = fine
            Dim retVal As FatElettronica.WsFat.exportInvoiceResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).exportInvoice(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of getProcessStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_getProcessStatus(ByVal request As FatElettronica.WsFat.getProcessStatusRequest) As FatElettronica.WsFat.getProcessStatusResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.getProcessStatus
            Return MyBase.Channel.getProcessStatus(request)
        End Function
        
        ''' <summary>
        ''' Takes an Integer pid and returns objStato. downloadFromPID uses the same Integer key
        ''' type to fetch an objFile.
        ''' </summary>
        Public Function getProcessStatus(ByVal pid As Integer) As FatElettronica.WsFat.objStato
            Dim inValue As FatElettronica.WsFat.getProcessStatusRequest = New FatElettronica.WsFat.getProcessStatusRequest()
            inValue.pid = pid
            Dim retVal As FatElettronica.WsFat.getProcessStatusResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).getProcessStatus(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Prefixed implementation of downloadFromPID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WsFat_InvoiceChannelWebService_downloadFromPID(ByVal request As FatElettronica.WsFat.downloadFromPIDRequest) As FatElettronica.WsFat.downloadFromPIDResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.downloadFromPID
            Return MyBase.Channel.downloadFromPID(request)
        End Function
        
        ''' <summary>
        ''' The pid is copied unchanged; zero or negative values are not rejected before the call.
        ''' </summary>
        Public Function downloadFromPID(ByVal pid As Integer) As FatElettronica.WsFat.objFile
            Dim inValue As FatElettronica.WsFat.downloadFromPIDRequest = New FatElettronica.WsFat.downloadFromPIDRequest()
            inValue.pid = pid
            Dim retVal As FatElettronica.WsFat.downloadFromPIDResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).downloadFromPID(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Request-typed form of deleteInvoice.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function deleteInvoice(ByVal request As FatElettronica.WsFat.deleteInvoiceRequest) As FatElettronica.WsFat.deleteInvoiceResponse Implements FatElettronica.WsFat.InvoiceChannelWebService.deleteInvoice
            Return MyBase.Channel.deleteInvoice(request)
        End Function
        
        ''' <summary>
        ''' uids is an array forwarded as given, so one call can name several identifiers.
        ''' Duplicates and empty arrays are not filtered here, and the outcome comes back as a
        ''' single String.
        ''' </summary>
        Public Function deleteInvoice(ByVal aliasSp As String, ByVal uids() As String) As String
            Dim inValue As FatElettronica.WsFat.deleteInvoiceRequest = New FatElettronica.WsFat.deleteInvoiceRequest()
            inValue.aliasSp = aliasSp
            inValue.uids = uids
            Dim retVal As FatElettronica.WsFat.deleteInvoiceResponse = CType(Me,FatElettronica.WsFat.InvoiceChannelWebService).deleteInvoice(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
