' Declares the reply messages for five list operations, each a wrapped message contract whose body
' holds a single array of result objects. When a reply is read, the service model creates the
' matching class through its parameterless constructor. It then fills the [return] field from the
' repeated, namespace-free "return" elements inside a wrapper element named after the response.
' The second constructor builds a reply directly from an existing array. The classes share no
' state and need no particular call order.
Option Strict On
Option Explicit On


Namespace WsFat
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getListaFattureCAResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getListaFattureCAResponse
        
        '''<summary>
        '''Descrizione oggetto return.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", [Order]:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objFattura()
        
        ''' <summary>
        ''' The serializer needs this constructor to create the message before assigning [return].
        ''' The field starts as Nothing and may stay Nothing when the reply has no return elements,
        ''' so readers should check for Nothing as well as an empty array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference without copying it, so later changes to that array
        ''' show through this message. Passing Nothing produces a body with no return elements.
        ''' </summary>
        Public Sub New(ByVal [return] As objFattura())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getSoggettoProduttoreListResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getSoggettoProduttoreListResponse
        
        '''<summary>
        '''Descrizione oggetto return.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", [Order]:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objSoggettoProduttore()
        
        ''' <summary>
        ''' Used when reading a getSoggettoProduttoreListResponse reply. Each incoming return
        ''' element becomes one objSoggettoProduttore in the array, kept in document order.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each array item is written as its own unqualified return element, in array order,
        ''' directly under the getSoggettoProduttoreListResponse wrapper, with no extra container
        ''' element.
        ''' </summary>
        Public Sub New(ByVal [return] As objSoggettoProduttore())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFlussoListResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFlussoListResponse
        
        '''<summary>
        '''Descrizione oggetto return.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", [Order]:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objFlusso()
        
        ''' <summary>
        ''' Needed to instantiate a getFlussoListResponse before deserialization; until then
        ''' [return] is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Order 0 makes this array the first and only body member, so the wrapper holds nothing
        ''' but the return elements built from this array.
        ''' </summary>
        Public Sub New(ByVal [return] As objFlusso())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getGruppoListResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getGruppoListResponse
        
        '''<summary>
        '''Descrizione oggetto return.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", [Order]:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objGruppo()
        
        ''' <summary>
        ''' Used when reading a getGruppoListResponse reply. Repeated return elements are collected
        ''' into one objGruppo array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the same array instance the caller passed, so the caller and this message share
        ''' its items.
        ''' </summary>
        Public Sub New(ByVal [return] As objGruppo())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPersonaListResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getPersonaListResponse
        
        '''<summary>
        '''Descrizione oggetto return.
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", [Order]:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objPeople()
        
        ''' <summary>
        ''' Used when reading a getPersonaListResponse reply. Each return element maps to one
        ''' objPeople entry.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing objPeople array for sending or testing. A zero-length array and
        ''' Nothing both give an empty wrapper on the wire.
        ''' </summary>
        Public Sub New(ByVal [return] As objPeople())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
