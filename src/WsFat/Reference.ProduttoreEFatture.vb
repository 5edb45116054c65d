' Defines the data shapes exchanged with a SOAP invoice service: a producer record, an invoice
' summary, a file payload, and two response wrappers that each carry an array of those records.
' Each data class keeps its values in private fields and exposes them through properties. The XML
' serializer reads and writes these properties in the order given by their Order values. Every
' property setter stores the value and then raises PropertyChanged through the class's own
' RaisePropertyChanged, so bound views refresh on every assignment. The response wrappers hold no
' logic and only put the returned array under repeated elements named return.
Option Strict On
Option Explicit On


Namespace WsFat
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objSoggettoProduttore
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for the producer record. They are only read and written through the
        ''' matching public properties, which the XML serializer uses. Writing a field directly
        ''' bypasses the PropertyChanged notification.
        ''' </summary>
        Private idField As String
        
        Private aliasField As String
        
        Private nomeField As String
        
        Private tipoSPField As String
        
        Private pivaField As String
        
        Private cfField As String
        
        Private viaField As String
        
        Private ncivicoField As String
        
        Private capField As String
        
        Private cittaField As String
        
        Private provField As String
        
        Private aliasSPPField As String
        
        Private aliasSEField As String
        
        Private cuuField As String
        
        Private consCicloAttivoField As Boolean
        
        Private consCicloPassivoField As Boolean
        
        Private codiceField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", Order:=0)>  _
        Public Property id() As String
            Get
                ' The schema types this element as xs:integer, but the value is held as a String,
                ' so any digit string passes through without being limited to the range of Integer
                ' or Long.
                Return Me.idField
            End Get
            Set
                ' No equality check is made: assigning the same value again still raises
                ' PropertyChanged. Deserialization assigns through this setter, so it raises one
                ' event per element read.
                Me.idField = value
                ' The string passed here must match the property name exactly, because listeners
                ' such as data bindings compare it with property names. Renaming the property
                ' without changing this string silently breaks those listeners.
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property [alias]() As String
            Get
                ' The brackets are needed because alias is a Visual Basic keyword. The XML element
                ' name and the notified property name are the plain word alias.
                Return Me.aliasField
            End Get
            Set
                Me.aliasField = value
                Me.RaisePropertyChanged("alias")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nome() As String
            Get
                ' The Order values run from 0 to 16 across this class and fix the element sequence
                ' on the wire. The XML serializer requires that if any member sets Order, every
                ' serialized member does, so new members need an Order too.
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property tipoSP() As String
            Get
                Return Me.tipoSPField
            End Get
            Set
                Me.tipoSPField = value
                Me.RaisePropertyChanged("tipoSP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property piva() As String
            Get
                Return Me.pivaField
            End Get
            Set
                Me.pivaField = value
                Me.RaisePropertyChanged("piva")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property cf() As String
            Get
                Return Me.cfField
            End Get
            Set
                Me.cfField = value
                Me.RaisePropertyChanged("cf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
                Me.RaisePropertyChanged("via")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ncivico() As String
            Get
                Return Me.ncivicoField
            End Get
            Set
                Me.ncivicoField = value
                Me.RaisePropertyChanged("ncivico")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property cap() As String
            Get
                Return Me.capField
            End Get
            Set
                Me.capField = value
                Me.RaisePropertyChanged("cap")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property citta() As String
            Get
                Return Me.cittaField
            End Get
            Set
                Me.cittaField = value
                Me.RaisePropertyChanged("citta")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property prov() As String
            Get
                Return Me.provField
            End Get
            Set
                Me.provField = value
                Me.RaisePropertyChanged("prov")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property aliasSPP() As String
            Get
                Return Me.aliasSPPField
            End Get
            Set
                Me.aliasSPPField = value
                Me.RaisePropertyChanged("aliasSPP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property aliasSE() As String
            Get
                Return Me.aliasSEField
            End Get
            Set
                Me.aliasSEField = value
                Me.RaisePropertyChanged("aliasSE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property cuu() As String
            Get
                Return Me.cuuField
            End Get
            Set
                Me.cuuField = value
                Me.RaisePropertyChanged("cuu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property consCicloAttivo() As Boolean
            Get
                ' This Boolean has no matching Specified flag, so it is always written. An
                ' untouched instance sends False rather than omitting the element.
                Return Me.consCicloAttivoField
            End Get
            Set
                Me.consCicloAttivoField = value
                Me.RaisePropertyChanged("consCicloAttivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property consCicloPassivo() As Boolean
            Get
                Return Me.consCicloPassivoField
            End Get
            Set
                Me.consCicloPassivoField = value
                Me.RaisePropertyChanged("consCicloPassivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property codice() As String
            Get
                ' Order 16 makes this the last element in the serialized sequence. An element
                ' inserted before it must shift the numbers to keep the expected sequence.
                Return Me.codiceField
            End Get
            Set
                Me.codiceField = value
                Me.RaisePropertyChanged("codice")
            End Set
        End Property
        
        ''' <summary>
        ''' Single notification event required by INotifyPropertyChanged. All setters in this class
        ''' report through it with their own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are cheap on objects
            ' nobody observes. The sender is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objFattura
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for one invoice entry. The two fields with a Specified suffix are
        ''' companion flags, not data sent to the service.
        ''' </summary>
        Private uidField As String
        
        Private uidSdIField As String
        
        Private numeroField As String
        
        ''' <summary>
        ''' A Date cannot be Nothing, so an untouched value is Date.MinValue. Whether it is sent is
        ''' decided by dataFieldSpecified, not by this value.
        ''' </summary>
        Private dataField As Date
        
        ''' <summary>
        ''' Starts as False, so a new invoice omits the data element until this flag is set.
        ''' </summary>
        Private dataFieldSpecified As Boolean
        
        Private statoField As String
        
        Private isB2BField As Boolean
        
        Private isB2BFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property Uid() As String
            Get
                Return Me.uidField
            End Get
            Set
                Me.uidField = value
                Me.RaisePropertyChanged("Uid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property UidSdI() As String
            Get
                Return Me.uidSdIField
            End Get
            Set
                Me.uidSdIField = value
                Me.RaisePropertyChanged("UidSdI")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property numero() As String
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property data() As Date
            Get
                ' Returns the stored date even when dataSpecified is False. Callers reading a
                ' deserialized object should check that flag before trusting this value.
                Return Me.dataField
            End Get
            Set
                Me.dataField = value
                Me.RaisePropertyChanged("data")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataSpecified() As Boolean
            Get
                ' The XML serializer treats a member named after another member plus Specified as
                ' that member's presence flag. On output, the data element is written only when
                ' this is True. On input, it is set to True when the element is present. XmlIgnore
                ' keeps the flag itself out of the XML.
                Return Me.dataFieldSpecified
            End Get
            Set
                ' Setting data alone does not set this flag. Both must be assigned, for example
                ' data = some date and dataSpecified = True, or the date is dropped when
                ' serialized.
                Me.dataFieldSpecified = value
                Me.RaisePropertyChanged("dataSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property stato() As String
            Get
                Return Me.statoField
            End Get
            Set
                Me.statoField = value
                Me.RaisePropertyChanged("stato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property isB2B() As Boolean
            Get
                ' When isB2BSpecified is False this returns False, whether the element was absent
                ' or explicitly false. Only the Specified flag tells the two apart.
                Return Me.isB2BField
            End Get
            Set
                Me.isB2BField = value
                Me.RaisePropertyChanged("isB2B")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isB2BSpecified() As Boolean
            Get
                ' Same presence rule as dataSpecified: it controls whether the isB2B element is
                ' written and is set True when that element is read.
                Return Me.isB2BFieldSpecified
            End Get
            Set
                Me.isB2BFieldSpecified = value
                Me.RaisePropertyChanged("isB2BSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification path as the other classes. Note that changing a Specified flag
            ' raises its own event, separate from the value property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objFile
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Raw bytes of the transported file, paired with its file name and a hash string.
        ''' </summary>
        Private datiField() As Byte
        
        Private nomefileField As String
        
        Private hashField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=0)>  _
        Public Property dati() As Byte()
            Get
                ' Returns the array reference itself, so changes made by a caller to its elements
                ' alter this object's content without raising PropertyChanged.
                Return Me.datiField
            End Get
            Set
                ' DataType base64Binary makes the serializer encode these bytes as base64 text in
                ' the XML element and decode them back on input.
                Me.datiField = value
                Me.RaisePropertyChanged("dati")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomefile() As String
            Get
                Return Me.nomefileField
            End Get
            Set
                Me.nomefileField = value
                Me.RaisePropertyChanged("nomefile")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property hash() As String
            Get
                ' Nothing in this class computes the hash or checks it against dati. The value is
                ' carried exactly as received or assigned.
                Return Me.hashField
            End Get
            Set
                Me.hashField = value
                Me.RaisePropertyChanged("hash")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised after each of the three setters. Callers replacing dati must assign a new
            ' array through the property to get a notification.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getAllegatiByUidResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getAllegatiByUidResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As objFile
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets the message serializer create the instance before
            ' filling the return field from the response body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As objFile)
            ' IsWrapped makes the body a getAllegatiByUidResponse wrapper element. The array is
            ' written as one unqualified return element per objFile, with no extra container
            ' element around them.
            MyBase.New
            ' Stores the caller's array reference as is, so later edits to that array are visible
            ' through this response.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="getListaFattureCPResponse", WrapperNamespace:="http://v20150303.ws.invoicechannel.ifin.it/", IsWrapped:=true)>  _
    Partial Public Class getListaFattureCPResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As objFattura
        
        '''<remarks/>
        Public Sub New()
            ' Required for deserialization in the same way as the other wrapper: the instance is
            ' created empty and return is assigned afterwards.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As objFattura)
            ' The wrapper element is getListaFattureCPResponse. Each objFattura in the array
            ' becomes one return element inside it, in array order.
            MyBase.New
            ' Keeps the given array reference. Passing Nothing leaves return empty, so no return
            ' elements are written.
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
