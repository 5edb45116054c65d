' Defines the SOAP message shapes that a WCF client sends to and receives from an invoice web
' service, with strict and explicit typing turned on. Each request class puts its fields inside
' one XML element named after the operation, and each response class puts the returned data inside
' an element whose name ends in "Response". Body members go on the wire in the sequence given by
' their Order values. The classes hold no logic: the channel fills responses through the
' parameterless constructors and public fields, while callers build requests with the
' field-by-field constructors. getListaFattureEntry is the only plain data type here: a key/value
' pair that tells listeners when either part changes.
Option Strict On
Option Explicit On


Namespace WsFat
    
    ''' <summary>
    ''' Wrapped response whose body is a run of sibling elements all named "return", each read into
    ''' one array item. Callers should check for Nothing as well as for zero length before
    ''' iterating.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getRicezioneFattureInErroreResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class getRicezioneFattureInErroreResponse
        
        ''' <summary>
        ''' The brackets only escape the Return keyword. The element name on the wire comes from the
        ''' explicit "return" in the attribute. Unqualified form means the child elements carry no
        ''' namespace prefix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As FatElettronica.WsFat.objProcessoRicezioneInErrore
        
        ''' <summary>
        ''' Used by the channel to create the object before it fills the fields during
        ''' deserialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array reference is stored as given, not copied, so later changes the caller makes to
        ''' that array show up in the message.
        ''' </summary>
        Public Sub New(ByVal [return]() As FatElettronica.WsFat.objProcessoRicezioneInErrore)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for disconosciFattura, carrying a single process id inside the wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="disconosciFattura", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class disconosciFatturaRequest
        
        ''' <summary>
        ''' DataType "integer" maps the xs:integer schema type onto a String, so the id is never
        ''' parsed into a numeric type here and keeps whatever length the service uses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer")>  _
        Public processId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal processId As String)
            MyBase.New
            Me.processId = processId
        End Sub
    End Class
    
    ''' <summary>
    ''' Response whose "return" elements are each an integer kept as text, so a single call can
    ''' yield several values or none.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="disconosciFatturaResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class disconosciFatturaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer")>  _
        Public [return]() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Two-field request. Both fields are declared nullable, so a Nothing value is written as an
    ''' element marked xsi:nil="true" instead of being left out. processId always comes before id.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getListaFattureDisconosciute", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class getListaFattureDisconosciuteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", IsNullable:=true)>  _
        Public processId As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", IsNullable:=true)>  _
        Public id As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal processId As String, ByVal id As String)
            MyBase.New
            Me.processId = processId
            Me.id = id
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped response holding a sequence of objFatturaDisconosciuta items, one per "return"
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getListaFattureDisconosciuteResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class getListaFattureDisconosciuteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As FatElettronica.WsFat.objFatturaDisconosciuta
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As FatElettronica.WsFat.objFatturaDisconosciuta)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType means the schema defines this type inline inside its parent element rather
    ''' than as a named type. No constructor is declared, so XmlSerializer uses the implicit
    ''' parameterless one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Public Class getListaFattureEntry
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Only the property setters below write these fields, so every change goes through a
        ''' PropertyChanged notification.
        ''' </summary>
        Private keyField As String
        
        Private valueField As String
        
        ''' <summary>
        ''' Order 0 here and Order 1 on value make key come before value in the XML. XmlSerializer
        ''' requires Order on every element member once any one of them uses it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
                ' Raised even when the new value equals the old one, so listeners can get repeated
                ' notifications. The string must match the property name for data binding to pick
                ' it up.
                Me.RaisePropertyChanged("key")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the handler into a local first means a handler removed on another thread
            ' between the check and the call cannot leave the call invoking Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped response holding a sequence of objFattura items read from repeated "return"
    ''' elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getListaFattureResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class getListaFattureResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As FatElettronica.WsFat.objFattura
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As FatElettronica.WsFat.objFattura)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Seven-field request. The Order values 0 to 6 fix the element sequence inside the
    ''' exportInvoice wrapper, and the constructor takes its arguments in the same sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exportInvoice", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class exportInvoiceRequest
        
        ''' <summary>
        ''' Not marked nullable, so if this is Nothing the element is simply omitted instead of
        ''' being sent as nil. The same holds for tipo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public aliasSp As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public operationProfile As String
        
        ''' <summary>
        ''' Each array item becomes its own "stati" element directly inside the wrapper, with no
        ''' container element. IsNullable applies to Nothing items, which are written as nil
        ''' elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute("stati", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public stati() As String
        
        ''' <summary>
        ''' A Nullable(Of Boolean) with IsNullable sends a nil element when it has no value, and
        ''' true or false otherwise.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public isIncrementale As System.Nullable(Of Boolean)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public tipo As String
        
        ''' <summary>
        ''' inizio and fine are independent: either can be Nothing and is then sent as a nil
        ''' element, while a set value is written as an XML dateTime.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=5),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public inizio As System.Nullable(Of Date)
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=6),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public fine As System.Nullable(Of Date)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns each argument to the field of the same name. The stati array is kept by
        ''' reference, just as in the other constructors.
        ''' </summary>
        Public Sub New(ByVal aliasSp As String, ByVal operationProfile As String, ByVal stati() As String, ByVal isIncrementale As System.Nullable(Of Boolean), ByVal tipo As String, ByVal inizio As System.Nullable(Of Date), ByVal fine As System.Nullable(Of Date))
            MyBase.New
            Me.aliasSp = aliasSp
            Me.operationProfile = operationProfile
            Me.stati = stati
            Me.isIncrementale = isIncrementale
            Me.tipo = tipo
            Me.inizio = inizio
            Me.fine = fine
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the disconosciFattura response, this one carries a single integer-as-text value, not
    ''' an array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exportInvoiceResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class exportInvoiceResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer")>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as exportInvoiceResponse: a single "return" element holding an integer as text
    ''' inside the deleteInvoiceResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="deleteInvoiceResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Public Class deleteInvoiceResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer")>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
