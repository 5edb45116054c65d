Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace WsFat
    
    ''' <summary>
    ''' Contract for the invoice channel service. The client finds its endpoint through
    ''' ConfigurationName: the endpoint's contract attribute in the application configuration must
    ''' read WsFat.InvoiceChannelWebService. If only one of the two changes, creating the client
    ''' fails because no matching endpoint is found. The Namespace value is the XML namespace of
    ''' every message. It must equal the service's target namespace character for character, or
    ''' requests are not recognised. Every operation uses XmlSerializerFormat, so request and
    ''' response types need a public parameterless constructor and public read/write members. The
    ''' serializer builds its serialization code at run time on first use, so the first call of each
    ''' operation can be noticeably slower than later calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", ConfigurationName:="WsFat.InvoiceChannelWebService")>  _
    Public Interface InvoiceChannelWebService
        
        ''' <summary>
        ''' Every operation follows this pattern. Action and ReplyAction are plain strings, split
        ''' across lines with "&amp; _" and often cut mid-word. Joined, they must reproduce the
        ''' service's URI exactly, with no added spaces and the same case. When searching for an
        ''' operation name, ignore the line breaks. The only parameter is a wrapper object, so a new
        ''' field goes into getStatoByUidRequest, never into this signature. The call is
        ''' synchronous: it blocks the calling thread until a reply, a fault or the binding's
        ''' timeout. Called on the Windows Forms UI thread, it freezes the form for that time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getStatoByUidReq"& _ 
            "uest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getStatoByUidRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getStatoByUi"& _ 
            "d/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getStatoByUid(ByVal request As getStatoByUidRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getStatoByUidResponse
        
        ''' <summary>
        ''' getFatturaByUid takes a getFatturaByUidRequest and returns a getFatturaByUidResponse.
        ''' The request Action joins getFatturaByUidRequ and est into .../getFatturaByUidRequest,
        ''' and the reply joins getFatturaByUidResp and onse into .../getFatturaByUidResponse.
        ''' Because Action is given explicitly, the value sent on the wire does not follow the
        ''' method name. Renaming the method leaves the Action as it is, while editing the string
        ''' changes the Action the server dispatches on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatturaByUidRequ"& _ 
            "est", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatturaByUidResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFattur"& _ 
            "aByUid/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getFatturaByUid(ByVal request As getFatturaByUidRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getFatturaByUidResponse
        
        ''' <summary>
        ''' A fault for this operation carries the Action .../getMetadatiByUid/Fault/Exception,
        ''' joined from getMetadat and iByUid/Fault/Exception. The declared FaultContract lets the
        ''' client raise such a fault as FaultException(Of Exception). FaultException(Of T) derives
        ''' from FaultException, which derives from CommunicationException. A Catch for the typed
        ''' fault must therefore come before Catch blocks for those base types, or it is never
        ''' reached.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getMetadatiByUidR"& _ 
            "equest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getMetadatiByUidR"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getMetadat"& _ 
            "iByUid/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getMetadatiByUid(ByVal request As getMetadatiByUidRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getMetadatiByUidResponse
        
        ''' <summary>
        ''' XmlSerializerFormatAttribute is applied with no arguments here, as on every operation.
        ''' Style therefore stays Document, Use stays Literal and SupportFaults stays False. With
        ''' SupportFaults False, the fault detail named Exception is read by the
        ''' DataContractSerializer rather than the XmlSerializer, so the reply and the fault of one
        ''' call go through different serializers. The request Action joins getAllegatiByUidRe and
        ''' quest into .../getAllegatiByUidRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getAllegatiByUidRe"& _ 
            "quest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getAllegatiByUidRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getAllegatiB"& _ 
            "yUid/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getAllegatiByUid(ByVal request As getAllegatiByUidRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getAllegatiByUidResponse
        
        ''' <summary>
        ''' The URI keeps the mixed case "SdI", which must match the service. This is a separate
        ''' operation from getFatturaByUid, with its own request and response types, so one request
        ''' object cannot be passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatturaByUidSdI"& _ 
            "Request", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatturaByUidSdI"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFattura"& _ 
            "ByUidSdI/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getFatturaByUidSdI(ByVal request As getFatturaByUidSdIRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getFatturaByUidSdIResponse
        
        ''' <summary>
        ''' getListaFattureCP and getListaFattureCA, like getListaFatture further down, are three
        ''' distinct operations. Their URIs differ only in the final letters, so copying attributes
        ''' from one to another needs the whole URI checked.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaFattureCP"& _ 
            "Request", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaFattureCP"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaFatt"& _ 
            "ureCP/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getListaFattureCP(ByVal request As getListaFattureCPRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getListaFattureCPResponse
        
        ''' <summary>
        ''' The Action joins to .../getListaFattureCARequest and the ReplyAction to
        ''' .../getListaFattureCAResponse. Only the letters CA set them apart from the
        ''' getListaFattureCP URIs above. Because getListaFattureCARequest and
        ''' getListaFattureCPRequest are distinct types, Option Strict On rejects passing one in
        ''' place of the other at compile time. The Action strings get no compile-time check, so an
        ''' unedited copy still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaFattureCA"& _ 
            "Request", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaFattureCA"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaFatt"& _ 
            "ureCA/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getListaFattureCA(ByVal request As getListaFattureCARequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getListaFattureCAResponse
        
        ''' <summary>
        ''' The Action and ReplyAction are cut at different points: getFatturaPDFByUidR with equest
        ''' for the request, and getFatturaPDFByUid with Response for the reply. Both joined names
        ''' keep the capitals PDF, and that casing must match the service exactly. The fault Action
        ''' joins getFattur and aPDFByUid/Fault/Exception into
        ''' .../getFatturaPDFByUid/Fault/Exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatturaPDFByUidR"& _ 
            "equest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatturaPDFByUid"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFattur"& _ 
            "aPDFByUid/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getFatturaPDFByUid(ByVal request As getFatturaPDFByUidRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getFatturaPDFByUidResponse
        
        ''' <summary>
        ''' The words are cut in the middle here: getSoggettoProdu with ttoreListRequest, and
        ''' getSogge with ttoProduttoreListResponse. A text search for getSoggettoProduttoreList
        ''' therefore finds neither string whole, and the method name is the dependable search key.
        ''' The request travels as a getSoggettoProduttoreListRequest, while setSoggettoProduttore
        ''' below uses its own wrapper type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getSoggettoProdu"& _ 
            "ttoreListRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getSogge"& _ 
            "ttoProduttoreListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getSogge"& _ 
            "ttoProduttoreList/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getSoggettoProduttoreList(ByVal request As getSoggettoProduttoreListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getSoggettoProduttoreListResponse
        
        ''' <summary>
        ''' Here the Action fits on one line and is not split. Only the ReplyAction and the fault
        ''' Action are concatenated, and they must still join to the exact URI.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFlussoListRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFlussoListRespons"& _ 
            "e"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFlussoList"& _ 
            "/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getFlussoList(ByVal request As getFlussoListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getFlussoListResponse
        
        ''' <summary>
        ''' setSoggettoProduttore differs from getSoggettoProduttoreList in both its verb and its
        ''' suffix. Its URIs join to .../setSoggettoProduttoreRequest and
        ''' .../setSoggettoProduttoreResponse, with the fault Action built from setSoggetto and
        ''' Produttore/Fault/Exception. Nothing in the contract orders this call against the list
        ''' call. A caller that needs the list to reflect a write has to make the two calls one
        ''' after the other, each waiting for its reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setSoggettoProdut"& _ 
            "toreRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setSoggettoPr"& _ 
            "oduttoreResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setSoggetto"& _ 
            "Produttore/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function setSoggettoProduttore(ByVal request As setSoggettoProduttoreRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> setSoggettoProduttoreResponse
        
        ''' <summary>
        ''' The Action is a single literal, .../setGruppoRequest. The reply joins setGruppoRespon
        ''' and se, and the fault Action joins setGruppo/F and ault/Exception, so a break can fall
        ''' even inside the /Fault/ segment. setGruppo and getGruppoList below are separate
        ''' operations with separate wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setGruppoRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setGruppoRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setGruppo/F"& _ 
            "ault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function setGruppo(ByVal request As setGruppoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> setGruppoResponse
        
        ''' <summary>
        ''' The empty string appended to the Action adds nothing; the full value ends in
        ''' setUserExtRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setUserExtRequest"& _ 
            "", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setUserExtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setUserExt/"& _ 
            "Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function setUserExt(ByVal request As setUserExtRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> setUserExtResponse
        
        ''' <summary>
        ''' setUser and setUserExt above share the prefix setUser, yet their Actions are
        ''' .../setUserRequest and .../setUserExtRequest. Actions are matched as exact whole
        ''' strings, not by prefix, so neither operation can receive the other's messages. The
        ''' ReplyAction joins setUserResp and onse, and the fault Action joins setUser/Fa and
        ''' ult/Exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setUserRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setUserResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setUser/Fa"& _ 
            "ult/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function setUser(ByVal request As setUserRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> setUserResponse
        
        ''' <summary>
        ''' getGruppoListReque and st join into .../getGruppoListRequest, getGruppoListRespons and e
        ''' join into .../getGruppoListResponse, and getGruppoLi and st/Fault/Exception join into
        ''' the fault Action. The request is a getGruppoListRequest wrapper. A new input therefore
        ''' means a new member on that type, and the XmlSerializer sends that member only if it has
        ''' a public getter and setter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getGruppoListReque"& _ 
            "st", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getGruppoListRespons"& _ 
            "e"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getGruppoLi"& _ 
            "st/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getGruppoList(ByVal request As getGruppoListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getGruppoListResponse
        
        ''' <summary>
        ''' The client does not return from getPersonaList until the whole reply has been
        ''' deserialized into one getPersonaListResponse object, so a long list is held in memory
        ''' all at once. If the binding limits received message size, a reply above that limit ends
        ''' in an exception, not in a shortened list. The Actions join at getPersonaListReque with
        ''' st and getPersonaListRespons with e.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getPersonaListReque"& _ 
            "st", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getPersonaListRespons"& _ 
            "e"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getPersonaLi"& _ 
            "st/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getPersonaList(ByVal request As getPersonaListRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getPersonaListResponse
        
        ''' <summary>
        ''' setControlliFlusso is request-reply like every other operation. Even for a set
        ''' operation, a setControlliFlussoResponse has to arrive before the method returns, and a
        ''' missing reply ends in a timeout rather than in silent success. The Actions join
        ''' setControlliFlussoR with equest, setControlliFluss with oResponse, and setControl with
        ''' liFlusso/Fault/Exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setControlliFlussoR"& _ 
            "equest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setControlliFluss"& _ 
            "oResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setControl"& _ 
            "liFlusso/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function setControlliFlusso(ByVal request As setControlliFlussoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> setControlliFlussoResponse
        
        ''' <summary>
        ''' Every URI for this operation keeps the capitals SPCons: setSPConsProperti with
        ''' esRequest, setSPConsPrope with rtiesResponse, and setSPConsPr with
        ''' operties/Fault/Exception. Each Action holds its own full copy of the base URI and is not
        ''' derived from the Namespace on ServiceContractAttribute. A change of namespace therefore
        ''' needs every Action string edited as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setSPConsProperti"& _ 
            "esRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setSPConsPrope"& _ 
            "rtiesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setSPConsPr"& _ 
            "operties/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function setSPConsProperties(ByVal request As setSPConsPropertiesRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> setSPConsPropertiesResponse
        
        ''' <summary>
        ''' setFlusso and setFlussoWithRepository are distinct operations. The second has its own
        ''' request type, so a setFlussoRequest cannot be passed to it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setFlussoRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setFlussoRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setFlusso/F"& _ 
            "ault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function setFlusso(ByVal request As setFlussoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> setFlussoResponse
        
        ''' <summary>
        ''' The server chooses the operation from the Action alone. A message carrying setFlusso's
        ''' Action is handled as setFlusso whatever its body holds. On the client each method is
        ''' bound to its own Action, so calling this method always sends
        ''' .../setFlussoWithRepositoryRequest, joined from setFlussoWithRepos and itoryRequest. The
        ''' reply joins to .../setFlussoWithRepositoryResponse, and the fault Action comes from
        ''' setFlussoW and ithRepository/Fault/Exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setFlussoWithRepos"& _ 
            "itoryRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setFlussoWithRepos"& _ 
            "itoryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setFlussoW"& _ 
            "ithRepository/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function setFlussoWithRepository(ByVal request As setFlussoWithRepositoryRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> setFlussoWithRepositoryResponse
        
        ''' <summary>
        ''' echoIC takes and returns nothing, but it is not one-way: IsOneWay is left at its default
        ''' of False and a ReplyAction is declared. The call therefore waits for the empty reply,
        ''' and a server-side fault still surfaces as an exception. It can serve as a round-trip
        ''' check of the endpoint without sending any data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/echoICRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/echoICRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/echoIC/Fa"& _ 
            "ult/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Sub echoIC()
        
        ''' <summary>
        ''' getStato is a separate operation from getStatoByUid, with different request and response
        ''' types. The trailing empty string in ReplyAction adds nothing; the value ends in
        ''' getStatoResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getStatoRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getStatoResponse"& _ 
            ""),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getStato/Fa"& _ 
            "ult/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getStato(ByVal request As getStatoRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getStatoResponse
        
        ''' <summary>
        ''' getFattura and getFatturaByUid are separate operations with separate wrapper types. A
        ''' request built for one cannot be sent through the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatturaRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatturaResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFattura/"& _ 
            "Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getFattura(ByVal request As getFatturaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getFatturaResponse
        
        ''' <summary>
        ''' The Actions join getMessaggiSogeiR with equest and getMessaggiSogeiR with esponse, and
        ''' the fault Action joins getMessag with giSogei/Fault/Exception. getMessaggiSogeiByUid
        ''' further down is a different operation whose Action adds ByUid to this name. Because
        ''' Actions are compared exactly, .../getMessaggiSogeiRequest never matches
        ''' .../getMessaggiSogeiByUidRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getMessaggiSogeiR"& _ 
            "equest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getMessaggiSogeiR"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getMessag"& _ 
            "giSogei/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getMessaggiSogei(ByVal request As getMessaggiSogeiRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getMessaggiSogeiResponse
        
        ''' <summary>
        ''' The request Action joins getFattureDaProto and collareRequest. The reply and fault
        ''' Actions are both cut after getFatture, giving getFatture with DaProtocollareResponse and
        ''' getFatture with DaProtocollare/Fault/Exception. This operation and the next two keep
        ''' MessageParameterAttribute(Name:="return") on their return value, unlike
        ''' confermaProtocollazione and the three operations after it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFattureDaProto"& _ 
            "collareRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatture"& _ 
            "DaProtocollareResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatture"& _ 
            "DaProtocollare/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getFattureDaProtocollare(ByVal request As getFattureDaProtocollareRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getFattureDaProtocollareResponse
        
        ''' <summary>
        ''' Here the reply Action is cut after only four characters: getF and
        ''' attureAttesaEsitoProtocolloResponse join into
        ''' .../getFattureAttesaEsitoProtocolloResponse. The request joins getFattureAttesa and
        ''' EsitoProtocolloRequest. With names this long, one wrong or missing letter is easy to
        ''' miss by eye. Such a slip in the request Action means the server does not route the
        ''' message to this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFattureAttesa"& _ 
            "EsitoProtocolloRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getF"& _ 
            "attureAttesaEsitoProtocolloResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatture"& _ 
            "AttesaEsitoProtocollo/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getFattureAttesaEsitoProtocollo(ByVal request As getFattureAttesaEsitoProtocolloRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getFattureAttesaEsitoProtocolloResponse
        
        ''' <summary>
        ''' The joins are getFatture with ApprovateRifiutateRequest, getF with
        ''' attureApprovateRifiutateResponse, and getFatture with
        ''' ApprovateRifiutate/Fault/Exception. The contract fixes only the return type,
        ''' getFattureApprovateRifiutateResponse, and names its part return. What the caller can
        ''' read from the reply depends entirely on the members of that type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatture"& _ 
            "ApprovateRifiutateRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getF"& _ 
            "attureApprovateRifiutateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getFatture"& _ 
            "ApprovateRifiutate/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getFattureApprovateRifiutate(ByVal request As getFattureApprovateRifiutateRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getFattureApprovateRifiutateResponse
        
        ''' <summary>
        ''' This operation and the three that follow leave the return value without
        ''' MessageParameterAttribute, unlike the rest of the contract. Their reply is read through
        ''' the response type alone. Any change to how it is read belongs in
        ''' confermaProtocollazioneResponse and its siblings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/confermaProtocoll"& _ 
            "azioneRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/conferma"& _ 
            "ProtocollazioneResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/confermaP"& _ 
            "rotocollazione/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function confermaProtocollazione(ByVal request As confermaProtocollazioneRequest) As confermaProtocollazioneResponse
        
        ''' <summary>
        ''' The joins are setDatiProtocolla with zioneRequest, setDatiP with rotocollazioneResponse,
        ''' and setDatiPr with otocollazione/Fault/Exception. No MessageParameterAttribute sits on
        ''' the return value, so the contract fixes no part name return for this reply. Its shape
        ''' comes from setDatiProtocollazioneResponse alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setDatiProtocolla"& _ 
            "zioneRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setDatiP"& _ 
            "rotocollazioneResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/setDatiPr"& _ 
            "otocollazione/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function setDatiProtocollazione(ByVal request As setDatiProtocollazioneRequest) As setDatiProtocollazioneResponse
        
        ''' <summary>
        ''' This URI spells the identifier "UID" in capitals, while the other operations use "Uid".
        ''' Action strings are compared exactly, so this spelling must not be brought into line with
        ''' the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/deleteProtocolloB"& _ 
            "yUIDRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/deleteProto"& _ 
            "colloByUIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/deleteProto"& _ 
            "colloByUID/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function deleteProtocolloByUID(ByVal request As deleteProtocolloByUIDRequest) As deleteProtocolloByUIDResponse
        
        ''' <summary>
        ''' attendiProtocollazione is the last of the four operations whose return value carries no
        ''' MessageParameterAttribute. The joins are attendiProtocolla with zioneRequest, attendiPro
        ''' with tocollazioneResponse, and attendiPr with otocollazione/Fault/Exception. If the
        ''' reply comes too late, the binding's send timeout ends the wait with a TimeoutException.
        ''' The client then cannot tell whether the server finished the work it was asked to do.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/attendiProtocolla"& _ 
            "zioneRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/attendiPro"& _ 
            "tocollazioneResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/attendiPr"& _ 
            "otocollazione/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function attendiProtocollazione(ByVal request As attendiProtocollazioneRequest) As attendiProtocollazioneResponse
        
        ''' <summary>
        ''' From here on the return value carries MessageParameterAttribute(Name:="return") again.
        ''' The Actions join getMessaggiSogei with ByUidRequest and getMessag with
        ''' giSogeiByUidResponse. The fault Action joins into
        ''' .../getMessaggiSogeiByUid/Fault/Exception, which differs from the fault Action of
        ''' getMessaggiSogei only by ByUid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getMessaggiSogei"& _ 
            "ByUidRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getMessag"& _ 
            "giSogeiByUidResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getMessag"& _ 
            "giSogeiByUid/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getMessaggiSogeiByUid(ByVal request As getMessaggiSogeiByUidRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getMessaggiSogeiByUidResponse
        
        ''' <summary>
        ''' pushSynchronousRemoteItemInvData, pushSynchronousRemoteItemIVA and
        ''' pushSynchronousRemoteItem are three distinct operations. Their URIs differ only by the
        ''' suffix InvData, IVA or none. Each takes its own request type, so with Option Strict On a
        ''' request built for one will not compile as an argument to another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/pushSynchronousRe"& _ 
            "moteItemInvDataRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/pushSynchr"& _ 
            "onousRemoteItemInvDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/pushSynchr"& _ 
            "onousRemoteItemInvData/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function pushSynchronousRemoteItemInvData(ByVal request As pushSynchronousRemoteItemInvDataRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pushSynchronousRemoteItemInvDataResponse
        
        ''' <summary>
        ''' The joins are pushSynchronousRe with moteItemIVARequest, pushSynchr with
        ''' onousRemoteItemIVAResponse, and pushSynchr with onousRemoteItemIVA/Fault/Exception. IVA
        ''' is in capitals in all three strings, and any other casing gives an Action the server
        ''' does not recognise. This contract declares no asynchronous form of any operation, so
        ''' this one blocks like the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/pushSynchronousRe"& _ 
            "moteItemIVARequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/pushSynchr"& _ 
            "onousRemoteItemIVAResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/pushSynchr"& _ 
            "onousRemoteItemIVA/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function pushSynchronousRemoteItemIVA(ByVal request As pushSynchronousRemoteItemIVARequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pushSynchronousRemoteItemIVAResponse
        
        ''' <summary>
        ''' pushSynchronousRemoteItem has the shortest of the three push names. Its Actions join
        ''' pushSynchronousRe with moteItemRequest and pushSynchro with nousRemoteItemResponse. The
        ''' text Request follows RemoteItem directly, so this string departs from
        ''' .../pushSynchronousRemoteItemIVARequest and .../pushSynchronousRemoteItemInvDataRequest
        ''' at that point, and exact matching keeps the three apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/pushSynchronousRe"& _ 
            "moteItemRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/pushSynchro"& _ 
            "nousRemoteItemResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/pushSynchro"& _ 
            "nousRemoteItem/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function pushSynchronousRemoteItem(ByVal request As pushSynchronousRemoteItemRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> pushSynchronousRemoteItemResponse
        
        ''' <summary>
        ''' approvaFatturaCP and rifiutaFatturaCP each travel as a separate request with their own
        ''' wrapper type. Nothing in the contract ties the two together or orders them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/approvaFatturaCPR"& _ 
            "equest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/approvaFatturaCPR"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/approvaFat"& _ 
            "turaCP/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function approvaFatturaCP(ByVal request As approvaFatturaCPRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> approvaFatturaCPResponse
        
        ''' <summary>
        ''' The joins are rifiutaFatturaCPRe with quest, rifiutaFatturaCPRes with ponse, and
        ''' rifiutaFa with tturaCP/Fault/Exception. A call that ends in a timeout or a communication
        ''' exception leaves its outcome unknown to the client. Sending it again makes a new,
        ''' separate request, and nothing in the contract says how the server treats a repeated one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/rifiutaFatturaCPRe"& _ 
            "quest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/rifiutaFatturaCPRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/rifiutaFa"& _ 
            "tturaCP/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function rifiutaFatturaCP(ByVal request As rifiutaFatturaCPRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> rifiutaFatturaCPResponse
        
        ''' <summary>
        ''' The one operation name is cut at three different points: getRicezioneFattu with
        ''' reInErroreRequest, getRi with cezioneFattureInErroreResponse, and getRice with
        ''' zioneFattureInErrore/Fault/Exception. The reply is returned as a
        ''' getRicezioneFattureInErroreResponse, with its part named return as on most operations in
        ''' this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getRicezioneFattu"& _ 
            "reInErroreRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getRi"& _ 
            "cezioneFattureInErroreResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getRice"& _ 
            "zioneFattureInErrore/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getRicezioneFattureInErrore(ByVal request As getRicezioneFattureInErroreRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getRicezioneFattureInErroreResponse
        
        ''' <summary>
        ''' disconosciFattura, getListaFattureDisconosciute and rifiutaFatturaDisconosciuta are
        ''' independent operations with independent fault Actions. Each call is a separate round
        ''' trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/disconosciFatturaR"& _ 
            "equest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/disconosciFattura"& _ 
            "Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/disconosc"& _ 
            "iFattura/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function disconosciFattura(ByVal request As disconosciFatturaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> disconosciFatturaResponse
        
        ''' <summary>
        ''' The joins are getListaFattureDi with sconosciuteRequest, get with
        ''' ListaFattureDisconosciuteResponse, and getList with
        ''' aFattureDisconosciute/Fault/Exception. The request Action starts with the same text as
        ''' getListaFatture's but carries on with Disconosciute before Request. Exact comparison
        ''' therefore keeps the two operations apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaFattureDi"& _ 
            "sconosciuteRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/get"& _ 
            "ListaFattureDisconosciuteResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getList"& _ 
            "aFattureDisconosciute/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getListaFattureDisconosciute(ByVal request As getListaFattureDisconosciuteRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getListaFattureDisconosciuteResponse
        
        ''' <summary>
        ''' The joins are rifiutaFatturaDis with conosciutaRequest, rifiuta with
        ''' FatturaDisconosciutaResponse, and rifiuta with FatturaDisconosciuta/Fault/Exception.
        ''' This is not the same operation as rifiutaFatturaCP. Its request type is different, and
        ''' its Actions leave the rifiutaFatturaCP ones right after rifiutaFattura.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/rifiutaFatturaDis"& _ 
            "conosciutaRequest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/rifiuta"& _ 
            "FatturaDisconosciutaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/rifiuta"& _ 
            "FatturaDisconosciuta/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function rifiutaFatturaDisconosciuta(ByVal request As rifiutaFatturaDisconosciutaRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> rifiutaFatturaDisconosciutaResponse
        
        ''' <summary>
        ''' getListaFatture is declared after the Disconosciute group, not beside getListaFattureCP
        ''' and getListaFattureCA. Its position in the interface has no effect, because WCF matches
        ''' operations by Action, not by declaration order. The joins are getListaFattureRe with
        ''' quest, getListaFattureRes with ponse, and getListaF with atture/Fault/Exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaFattureRe"& _ 
            "quest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaFattureRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getListaF"& _ 
            "atture/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getListaFatture(ByVal request As getListaFattureRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getListaFattureResponse
        
        ''' <summary>
        ''' The joins are getAccountingReq with uest, getAccountingRes with ponse, and getAcco with
        ''' unting/Fault/Exception. The fault contract declares a single fault, named Exception. A
        ''' SOAP fault whose detail does not match it still reaches the caller, but as a plain
        ''' FaultException without the typed detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getAccountingReq"& _ 
            "uest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getAccountingRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getAcco"& _ 
            "unting/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getAccounting(ByVal request As getAccountingRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getAccountingResponse
        
        ''' <summary>
        ''' The joins are exportInvoiceRequ with est, exportInvoiceRespon with se, and exportI with
        ''' nvoice/Fault/Exception. The whole reply is deserialized into one exportInvoiceResponse
        ''' before the method returns. However large the exported content, it reaches the caller
        ''' only as that finished object, never piece by piece.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/exportInvoiceRequ"& _ 
            "est", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/exportInvoiceRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/exportI"& _ 
            "nvoice/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function exportInvoice(ByVal request As exportInvoiceRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> exportInvoiceResponse
        
        ''' <summary>
        ''' The joins are getProcessStatusRe with quest, getProcessStatusRe with sponse, and getProc
        ''' with essStatus/Fault/Exception. The contract has no callback contract, so status changes
        ''' are never pushed to the client. A caller that waits for a status change has to repeat
        ''' this call itself, and each call is an independent round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getProcessStatusRe"& _ 
            "quest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getProcessStatusRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/getProc"& _ 
            "essStatus/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function getProcessStatus(ByVal request As getProcessStatusRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> getProcessStatusResponse
        
        ''' <summary>
        ''' The joins are downloadFromPIDRe with quest, downloadFromPIDRe with sponse, and downlo
        ''' with adFromPID/Fault/Exception. PID is in capitals in every URI and must stay that way.
        ''' No operation in this contract takes or returns a Stream, so the downloaded content
        ''' arrives in full inside downloadFromPIDResponse once the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/downloadFromPIDRe"& _ 
            "quest", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/downloadFromPIDRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/downlo"& _ 
            "adFromPID/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function downloadFromPID(ByVal request As downloadFromPIDRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> downloadFromPIDResponse
        
        ''' <summary>
        ''' Like every other operation, a failure comes back as the declared "Exception" fault or as
        ''' a transport exception, never as a value inside deleteInvoiceResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/deleteInvoiceRequ"& _ 
            "est", ReplyAction:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/deleteInvoiceRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(Exception), Action:="http://v20150303.ws.invoicechannel.ifin.it/InvoiceChannelWebService/deleteI"& _ 
            "nvoice/Fault/Exception", Name:="Exception"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function deleteInvoice(ByVal request As deleteInvoiceRequest) As <System.ServiceModel.MessageParameterAttribute(Name:="return")> deleteInvoiceResponse
        
    End Interface
    
End Namespace
