' Defines the response message contracts for five operations of a SOAP service whose elements all
' live in one service namespace. Each class maps one wrapped response body to a single array
' field. On receipt, the service framework fills that field from the reply, and callers read it
' afterwards. Three classes have the same shape and carry objProtocollazioneFattura arrays; the
' other two carry objFile arrays.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace WsFat
    
    ''' <summary>
    ''' IsWrapped makes the body a single getMessaggiSogeiResponse element in the service namespace,
    ''' with the members inside it. The DebuggerStepThrough and EditorBrowsable(Advanced) attributes
    ''' only make the debugger step over these members and hide them from default IntelliSense
    ''' listings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getMessaggiSogeiResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class getMessaggiSogeiResponse
        
        ''' <summary>
        ''' The brackets escape the keyword Return so it can serve as the field name. Form
        ''' Unqualified means the "return" child element carries no namespace, although its wrapper
        ''' does, so the element must match the reply exactly for the field to be filled. Order 0
        ''' places it first in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As objFile
        
        ''' <summary>
        ''' Leaves the field Nothing, so callers must check for Nothing before reading an array that
        ''' the reply did not fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as given, not a copy, so later changes to that array
        ''' show through this message.
        ''' </summary>
        Public Sub New(ByVal [return]() As objFile)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same wrapping scheme as above, but this wrapper element is getFattureDaProtocollareResponse
    ''' and the array holds objProtocollazioneFattura items.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFattureDaProtocollareResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class getFattureDaProtocollareResponse
        
        ''' <summary>
        ''' The element name, namespace and Form must stay aligned with the service contract, or the
        ''' array deserializes as Nothing instead of failing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As objProtocollazioneFattura
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As objProtocollazioneFattura)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as getFattureDaProtocollareResponse; only the wrapper element name differs, and
    ''' it alone selects which reply this class accepts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFattureAttesaEsitoProtocolloResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class getFattureAttesaEsitoProtocolloResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As objProtocollazioneFattura
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As objProtocollazioneFattura)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape again, matched by the getFattureApprovateRifiutateResponse wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFattureApprovateRifiutateResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class getFattureApprovateRifiutateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As objProtocollazioneFattura
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As objProtocollazioneFattura)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as getMessaggiSogeiResponse, also carrying objFile items, matched by the
    ''' getMessaggiSogeiByUidResponse wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getMessaggiSogeiByUidResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class getMessaggiSogeiByUidResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like the other array constructors, assigning Nothing here leaves the field empty rather
        ''' than holding an empty array.
        ''' </summary>
        Public Sub New(ByVal [return]() As objFile)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
