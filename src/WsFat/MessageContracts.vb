Option Strict On
Option Explicit On


Namespace WsFat
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getStatoByUid", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getStatoByUidRequest
        
        ''' <summary>
        ''' First and only body element inside the getStatoByUid wrapper. Under XmlSerializer, whose
        ''' attribute this is, the Unqualified form writes it as a plain arg0 with no namespace even
        ''' though the wrapper is namespaced; changing the form or the field name changes the XML on
        ''' the wire. A Nothing string is left out of the message entirely.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, so a request sent unchanged is just the empty wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the value in with no check; an empty string is still written, as an empty arg0
        ''' element, unlike Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As String)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getStatoByUidResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getStatoByUidResponse
        
        ''' <summary>
        ''' The field is bracketed because Return is a Visual Basic keyword; the explicit name
        ''' return in the XmlElement attribute fixes the wire element, so renaming the field would
        ''' not change what is read. The element is unqualified, like the request's arguments.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        ''' <summary>
        ''' Leaves [return] as Nothing until a reply is read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFatturaByUid", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFatturaByUidRequest
        
        ''' <summary>
        ''' Order 0: the string comes first inside the getFatturaByUid wrapper, unqualified and
        ''' named arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' A Boolean at order 1. Being a value type with no companion Specified field, it is always
        ''' written, as true or false, so an unset arg1 sends false rather than leaving the element
        ''' out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        ''' <summary>
        ''' Leaves arg0 Nothing and arg1 False; sent unchanged, only arg1 appears on the wire, as
        ''' false.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the Order values: New(s, True) yields arg0 holding s, then arg1 holding
        ''' true.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFatturaByUidResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFatturaByUidResponse
        
        ''' <summary>
        ''' The reply's single element, named return and typed objFile; its inner layout comes from
        ''' that type, not from this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objFile)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getMetadatiByUid", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getMetadatiByUidRequest
        
        ''' <summary>
        ''' Order 0 of the getMetadatiByUid wrapper, unqualified like every body element in this
        ''' file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' A second string at order 1. Each of the two is omitted when Nothing, so the service sees
        ''' only the values that were set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(a, b) places a in arg0 and b in arg1, matching their order on the wire.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getMetadatiByUidResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getMetadatiByUidResponse
        
        ''' <summary>
        ''' Reply element return typed objFile, the same type getFatturaByUid returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objFile)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getAllegatiByUid", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getAllegatiByUidRequest
        
        ''' <summary>
        ''' getAllegatiByUid has the same two-string layout as getMetadatiByUid; only its wrapper
        ''' name differs on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        ''' <summary>
        ''' Leaves both strings Nothing, so neither element is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 and arg1 in wire order, with no checks.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFatturaByUidSdI", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFatturaByUidSdIRequest
        
        ''' <summary>
        ''' Same layout as getFatturaByUidRequest, a string then a Boolean, under the
        ''' getFatturaByUidSdI wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' As with arg1 of getFatturaByUid, this Boolean is always written, false when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(s, False) sends arg0 holding s and arg1 as false.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFatturaByUidSdIResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFatturaByUidSdIResponse
        
        ''' <summary>
        ''' Reply element return, again typed objFile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objFile)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getListaFattureCP", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getListaFattureCPRequest
        
        ''' <summary>
        ''' First of five body members of getListaFattureCP; the Order values 0 to 4 fix the element
        ''' sequence arg0, arg1, arg2, arg3, arg4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' A Date at order 1. Dates are value types, so an unset arg1 is still written, as
        ''' Date.MinValue. XmlSerializer writes it as an xs:dateTime, appending Z for a Utc value,
        ''' the local offset for a Local one and nothing for Unspecified, so the Kind of the value
        ''' passed in changes the text sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Date
        
        ''' <summary>
        ''' The second Date, at order 2, follows the same rules as arg1; the two are sent as given,
        ''' with no check on how they relate to each other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Date
        
        ''' <summary>
        ''' Integers are always written; an unset arg3 goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg3 As Integer
        
        ''' <summary>
        ''' Last element, order 4; like arg3 it is sent as 0 when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg4 As Integer
        
        ''' <summary>
        ''' Leaves arg0 Nothing, both dates at Date.MinValue and both integers at 0; of these only
        ''' arg0 is left out of the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow wire order: New(s, d1, d2, 0, 20) sends arg0=s, arg1=d1, arg2=d2,
        ''' arg3=0, arg4=20.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As Date, ByVal arg2 As Date, ByVal arg3 As Integer, ByVal arg4 As Integer)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
            Me.arg3 = arg3
            Me.arg4 = arg4
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getListaFattureCA", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getListaFattureCARequest
        
        ''' <summary>
        ''' getListaFattureCA has the same types and order as getListaFattureCP, but its members
        ''' carry names, so the elements go out as aliasSP, dataInizio, dataFine, start and length
        ''' instead of arg0 to arg4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public aliasSP As String
        
        ''' <summary>
        ''' Same Date rules as arg1 of getListaFattureCP: always sent, Date.MinValue when unset,
        ''' with the Kind deciding the offset text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dataInizio As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public dataFine As Date
        
        ''' <summary>
        ''' start and length are Integers, both always written, each as 0 when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public start As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public length As Integer
        
        ''' <summary>
        ''' Leaves aliasSP Nothing, the two dates at Date.MinValue and start and length at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(s, d1, d2, 0, 50) gives aliasSP=s, dataInizio=d1, dataFine=d2, start=0, length=50,
        ''' in that order on the wire.
        ''' </summary>
        Public Sub New(ByVal aliasSP As String, ByVal dataInizio As Date, ByVal dataFine As Date, ByVal start As Integer, ByVal length As Integer)
            MyBase.New
            Me.aliasSP = aliasSP
            Me.dataInizio = dataInizio
            Me.dataFine = dataFine
            Me.start = start
            Me.length = length
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFatturaPDFByUid", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFatturaPDFByUidRequest
        
        ''' <summary>
        ''' Only body element of getFatturaPDFByUid, an unqualified arg0 string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the string with no check; Nothing leaves the wrapper empty.
        ''' </summary>
        Public Sub New(ByVal arg0 As String)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFatturaPDFByUidResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFatturaPDFByUidResponse
        
        ''' <summary>
        ''' The reply's return element, typed objFile like the other file-returning replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objFile)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getSoggettoProduttoreList", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getSoggettoProduttoreListRequest
        
        ''' <summary>
        ''' First of three strings in getSoggettoProduttoreList, followed by two integers; Order 0
        ''' to 4 gives the sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        ''' <summary>
        ''' arg2 is the last string, at order 2; like arg0 and arg1 it is omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As String
        
        ''' <summary>
        ''' arg3 and arg4 are Integers and are always written, 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg3 As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg4 As Integer
        
        ''' <summary>
        ''' With no arguments, only arg3 and arg4 reach the wire, both as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(a, b, c, 0, 10) sends arg0=a, arg1=b, arg2=c, arg3=0, arg4=10.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As String, ByVal arg3 As Integer, ByVal arg4 As Integer)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
            Me.arg3 = arg3
            Me.arg4 = arg4
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFlussoList", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFlussoListRequest
        
        ''' <summary>
        ''' Single string of getFlussoList, sent as an unqualified arg0 and left out when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As String)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setSoggettoProduttore", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setSoggettoProduttoreRequest
        
        ''' <summary>
        ''' A whole objSoggettoProduttore sent as one unqualified arg0 element; its inner elements
        ''' come from that type's own serialization attributes, not from this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As objSoggettoProduttore
        
        ''' <summary>
        ''' Leaves arg0 Nothing, so the setSoggettoProduttore wrapper goes out empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the object without checking it.
        ''' </summary>
        Public Sub New(ByVal arg0 As objSoggettoProduttore)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setSoggettoProduttoreResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setSoggettoProduttoreResponse
        
        ''' <summary>
        ''' Reply element return typed objStato, the result type shared by every set reply in this
        ''' file that returns a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setGruppo", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setGruppoRequest
        
        ''' <summary>
        ''' setGruppo sends one objGruppo as arg0, laid out by that type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As objGruppo
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the object as given; Nothing leaves the body empty.
        ''' </summary>
        Public Sub New(ByVal arg0 As objGruppo)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setGruppoResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setGruppoResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setUserExt", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setUserExtRequest
        
        ''' <summary>
        ''' setUserExt sends one objUserExt as arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As objUserExt
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As objUserExt)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setUserExtResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setUserExtResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setUser", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setUserRequest
        
        ''' <summary>
        ''' setUser sends one objUser as arg0, in the same shape as setUserExt with a different type
        ''' and wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As objUser
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As objUser)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setUserResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setUserResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getGruppoList", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getGruppoListRequest
        
        ''' <summary>
        ''' getGruppoList takes one string, arg0, omitted when Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As String)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getPersonaList", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getPersonaListRequest
        
        ''' <summary>
        ''' getPersonaList takes one string, arg0, laid out exactly like getGruppoList; only the
        ''' wrapper name differs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As String)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setControlliFlusso", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setControlliFlussoRequest
        
        ''' <summary>
        ''' setControlliFlusso sends a string followed by two Booleans, at orders 0, 1 and 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' Both Booleans are always written; unset, each goes out as false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Boolean
        
        ''' <summary>
        ''' Sent unchanged, the message carries only arg1 and arg2, both false.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(s, True, False) sends arg0=s, arg1=true, arg2=false.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As Boolean, ByVal arg2 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setControlliFlussoResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setControlliFlussoResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setSPConsProperties", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setSPConsPropertiesRequest
        
        ''' <summary>
        ''' setSPConsProperties pairs a string at order 0 with an objConsSettings object at order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' The settings object is written as one unqualified arg1 element, shaped by its own type;
        ''' Nothing leaves it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As objConsSettings
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 and arg1 in wire order, with no checks.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As objConsSettings)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setSPConsPropertiesResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setSPConsPropertiesResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setFlusso", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setFlussoRequest
        
        ''' <summary>
        ''' setFlusso sends one objFlusso as arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As objFlusso
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As objFlusso)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setFlussoResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setFlussoResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setFlussoWithRepository", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setFlussoWithRepositoryRequest
        
        ''' <summary>
        ''' setFlussoWithRepository sends the same objFlusso type as setFlusso at order 0, plus a
        ''' string at order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As objFlusso
        
        ''' <summary>
        ''' The extra string, arg1, is omitted when Nothing, and the body then carries only arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(f, s) places f in arg0 and s in arg1.
        ''' </summary>
        Public Sub New(ByVal arg0 As objFlusso, ByVal arg1 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setFlussoWithRepositoryResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setFlussoWithRepositoryResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getStato", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getStatoRequest
        
        ''' <summary>
        ''' getStato takes two strings and a Date, at orders 0, 1 and 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        ''' <summary>
        ''' The Date is always sent, as Date.MinValue when unset, with its Kind deciding whether a
        ''' Z, an offset or nothing follows the time.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(a, b, d) sends arg0=a, arg1=b, arg2=d.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As Date)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getStatoResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getStatoResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFattura", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFatturaRequest
        
        ''' <summary>
        ''' getFattura extends the getStato layout: two strings, a Date and a Boolean, at orders 0
        ''' to 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Date
        
        ''' <summary>
        ''' The Boolean at order 3 is always written, false when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg3 As Boolean
        
        ''' <summary>
        ''' With no arguments, arg2 goes out as Date.MinValue and arg3 as false; the two strings are
        ''' left out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(a, b, d, True) sends arg0=a, arg1=b, arg2=d, arg3=true.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As Date, ByVal arg3 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
            Me.arg3 = arg3
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFatturaResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFatturaResponse
        
        ''' <summary>
        ''' Reply element return, an objFile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objFile)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getMessaggiSogei", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getMessaggiSogeiRequest
        
        ''' <summary>
        ''' Same two-strings-and-a-Date layout as getStatoRequest, under this request's own wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        ''' <summary>
        ''' As in getStato, this Date is always written, Date.MinValue when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the three members in wire order.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As Date)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFattureDaProtocollare", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFattureDaProtocollareRequest
        
        ''' <summary>
        ''' getFattureDaProtocollare has no body members, so the request is only the empty wrapper
        ''' element; the wrapper name alone selects the operation.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFattureAttesaEsitoProtocollo", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFattureAttesaEsitoProtocolloRequest
        
        ''' <summary>
        ''' Another memberless request: only an empty getFattureAttesaEsitoProtocollo wrapper is
        ''' sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getFattureApprovateRifiutate", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getFattureApprovateRifiutateRequest
        
        ''' <summary>
        ''' Another memberless request: only an empty getFattureApprovateRifiutate wrapper is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confermaProtocollazione", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class confermaProtocollazioneRequest
        
        ''' <summary>
        ''' confermaProtocollazione takes one string, arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As String)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="confermaProtocollazioneResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class confermaProtocollazioneResponse
        
        ''' <summary>
        ''' The reply has no members, so a call returns no data; the caller learns only that a reply
        ''' arrived rather than a fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setDatiProtocollazione", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setDatiProtocollazioneRequest
        
        ''' <summary>
        ''' setDatiProtocollazione sends a string, a Date and a string, at orders 0, 1 and 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' The Date between the two strings is always written, Date.MinValue when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(a, d, b) sends arg0=a, arg1=d, arg2=b; the Date sits in the middle, so the two
        ''' strings must not be swapped with it.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As Date, ByVal arg2 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="setDatiProtocollazioneResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class setDatiProtocollazioneResponse
        
        ''' <summary>
        ''' Empty reply, as with confermaProtocollazione.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteProtocolloByUID", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class deleteProtocolloByUIDRequest
        
        ''' <summary>
        ''' deleteProtocolloByUID takes one string, arg0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As String)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteProtocolloByUIDResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class deleteProtocolloByUIDResponse
        
        ''' <summary>
        ''' Empty reply: nothing is read back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="attendiProtocollazione", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class attendiProtocollazioneRequest
        
        ''' <summary>
        ''' attendiProtocollazione sends a string and an Integer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' The Integer is always written; unset, it is 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(s, 30) sends arg0=s and arg1=30.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As Integer)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="attendiProtocollazioneResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class attendiProtocollazioneResponse
        
        ''' <summary>
        ''' Empty reply, no data returned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getMessaggiSogeiByUid", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getMessaggiSogeiByUidRequest
        
        ''' <summary>
        ''' One string, arg0, sent in this request's own wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As String)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pushSynchronousRemoteItemInvData", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class pushSynchronousRemoteItemInvDataRequest
        
        ''' <summary>
        ''' pushSynchronousRemoteItemInvData sends two strings and an objFile, at orders 0, 1 and 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        ''' <summary>
        ''' The file object is written as an unqualified arg2 element shaped by objFile, the same
        ''' type several replies here return; Nothing leaves it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(a, b, f) sends arg0=a, arg1=b, arg2=f.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As objFile)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pushSynchronousRemoteItemInvDataResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class pushSynchronousRemoteItemInvDataResponse
        
        ''' <summary>
        ''' Reply element return, typed objItem; all three push replies in this file use that type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objItem)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pushSynchronousRemoteItemIVA", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class pushSynchronousRemoteItemIVARequest
        
        ''' <summary>
        ''' Same layout as pushSynchronousRemoteItemInvData; only the wrapper name differs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the three members in wire order.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As objFile)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pushSynchronousRemoteItemIVAResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class pushSynchronousRemoteItemIVAResponse
        
        ''' <summary>
        ''' Reply element return, an objItem.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objItem)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pushSynchronousRemoteItem", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class pushSynchronousRemoteItemRequest
        
        ''' <summary>
        ''' Same two-strings-and-objFile layout once more, under the pushSynchronousRemoteItem
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the three members in wire order.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As objFile)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pushSynchronousRemoteItemResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class pushSynchronousRemoteItemResponse
        
        ''' <summary>
        ''' Reply element return, an objItem.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objItem)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="approvaFatturaCP", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class approvaFatturaCPRequest
        
        ''' <summary>
        ''' approvaFatturaCP sends two strings, at orders 0 and 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(a, b) sends arg0=a then arg1=b.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="approvaFatturaCPResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class approvaFatturaCPResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="rifiutaFatturaCP", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class rifiutaFatturaCPRequest
        
        ''' <summary>
        ''' rifiutaFatturaCP has the same two-string layout as approvaFatturaCP; the wrapper name is
        ''' the only difference on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 and arg1 in wire order.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="rifiutaFatturaCPResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class rifiutaFatturaCPResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRicezioneFattureInErrore", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getRicezioneFattureInErroreRequest
        
        ''' <summary>
        ''' getRicezioneFattureInErrore is a memberless request: only the empty wrapper is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="rifiutaFatturaDisconosciuta", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class rifiutaFatturaDisconosciutaRequest
        
        ''' <summary>
        ''' Unlike the arg-numbered requests, this one names its elements: id at order 0, then
        ''' noteApprovazione.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public id As String
        
        ''' <summary>
        ''' Omitted when Nothing; an empty string is still sent, as an empty noteApprovazione
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public noteApprovazione As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(i, n) sends id=i then noteApprovazione=n.
        ''' </summary>
        Public Sub New(ByVal id As String, ByVal noteApprovazione As String)
            MyBase.New
            Me.id = id
            Me.noteApprovazione = noteApprovazione
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="rifiutaFatturaDisconosciutaResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class rifiutaFatturaDisconosciutaResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getListaFatture", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getListaFattureRequest
        
        ''' <summary>
        ''' getListaFatture sends two strings, two integers and a list of entries, at orders 0 to 4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As String
        
        ''' <summary>
        ''' arg2 and arg3 are always written, each 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg3 As Integer
        
        ''' <summary>
        ''' With XmlElement on an array, XmlSerializer writes the entries flat: one arg4 element per
        ''' item, with no enclosing list element. An empty array and Nothing both send no arg4 at
        ''' all, so the two cannot be told apart on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg4 As getListaFattureEntry()
        
        ''' <summary>
        ''' Leaves arg4 Nothing, so no entries are sent, while arg2 and arg3 still go out as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(a, b, 0, 10, e) with a two-item e sends arg0=a, arg1=b, arg2=0, arg3=10, then two
        ''' arg4 elements.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As String, ByVal arg2 As Integer, ByVal arg3 As Integer, ByVal arg4 As getListaFattureEntry())
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            Me.arg2 = arg2
            Me.arg3 = arg3
            Me.arg4 = arg4
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getAccounting", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getAccountingRequest
        
        ''' <summary>
        ''' getAccounting sends a string and a Boolean, like getFatturaByUid but under its own
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As String
        
        ''' <summary>
        ''' Always written; false when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets arg0 and arg1 in wire order.
        ''' </summary>
        Public Sub New(ByVal arg0 As String, ByVal arg1 As Boolean)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getAccountingResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getAccountingResponse
        
        ''' <summary>
        ''' Reply element return, an objFile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objFile)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getProcessStatus", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getProcessStatusRequest
        
        ''' <summary>
        ''' getProcessStatus takes one Integer, named pid on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pid As Integer
        
        ''' <summary>
        ''' pid is always written, so even this empty instance sends pid as 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(7) sends pid=7.
        ''' </summary>
        Public Sub New(ByVal pid As Integer)
            MyBase.New
            Me.pid = pid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getProcessStatusResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getProcessStatusResponse
        
        ''' <summary>
        ''' Reply element return, an objStato.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objStato
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objStato)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="downloadFromPID", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class downloadFromPIDRequest
        
        ''' <summary>
        ''' downloadFromPID takes the same single Integer pid as getProcessStatus, always written, 0
        ''' when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public pid As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal pid As Integer)
            MyBase.New
            Me.pid = pid
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="downloadFromPIDResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class downloadFromPIDResponse
        
        ''' <summary>
        ''' Reply element return, an objFile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As objFile
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As objFile)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteInvoice", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class deleteInvoiceRequest
        
        ''' <summary>
        ''' deleteInvoice names its elements: aliasSp at order 0, then the uids.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public aliasSp As String
        
        ''' <summary>
        ''' An array under XmlElement is written flat, so three uids give three sibling uids
        ''' elements after aliasSp; an empty array and Nothing both send none.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public uids() As String
        
        ''' <summary>
        ''' Leaves both members Nothing, so the deleteInvoice wrapper goes out empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(s, {u1, u2}) sends aliasSp=s, then two uids elements in array order.
        ''' </summary>
        Public Sub New(ByVal aliasSp As String, ByVal uids() As String)
            MyBase.New
            Me.aliasSp = aliasSp
            Me.uids = uids
        End Sub
    End Class
    
End Namespace
