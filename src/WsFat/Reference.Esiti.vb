' Defines the data types exchanged with the WsFat web service, each mapped to XML child elements
' in a fixed order inside the service namespace. Exception keeps its content as raw XML nodes and
' serializes itself through IXmlSerializable, with its schema name supplied by ExportSchema. The
' other classes are property bags whose setters store the value and then raise PropertyChanged, so
' bound views refresh on every assignment. Optional Date elements are paired with a Specified flag
' that XmlSerializer checks before writing and sets when reading.
Option Strict On
Option Explicit On


Namespace WsFat

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("ExportSchema"),  _
     System.Xml.Serialization.XmlRootAttribute(IsNullable:=false)>  _
    Partial Public Class Exception
        Inherits Object
        Implements System.Xml.Serialization.IXmlSerializable, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Every child node of the element is kept here unparsed; ReadXml fills it and WriteXml
        ''' emits it, so the content round-trips without a typed model of its structure.
        ''' </summary>
        Private nodesField() As System.Xml.XmlNode

        ''' <summary>
        ''' Shared qualified name returned by ExportSchema; the XmlSchemaProvider attribute on the
        ''' class makes serializers call ExportSchema to learn which schema type this class maps to.
        ''' </summary>
        Private Shared typeName As System.Xml.XmlQualifiedName = New System.Xml.XmlQualifiedName("Exception", "http://v20150303.ws.invoicechannel.ifin.it/")

        Public Property Nodes() As System.Xml.XmlNode()
            Get
                Return Me.nodesField
            End Get
            Set
                ' Only a different array reference counts as a change; editing elements inside the
                ' same array raises no notification.
                If (Object.ReferenceEquals(Me.nodesField, value) <> true) Then
                    Me.nodesField = value
                    Me.RaisePropertyChanged("Nodes")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Assigns the field directly rather than through Nodes, so deserializing never raises
        ''' PropertyChanged.
        ''' </summary>
        Public Sub ReadXml(ByVal reader As System.Xml.XmlReader) Implements System.Xml.Serialization.IXmlSerializable.ReadXml
            Me.nodesField = CType(System.Runtime.Serialization.XmlSerializableServices.ReadNodes(reader),System.Xml.XmlNode())
        End Sub

        ''' <summary>
        ''' Writes whatever Nodes currently holds, which is the same array ReadXml filled unless a
        ''' caller replaced it.
        ''' </summary>
        Public Sub WriteXml(ByVal writer As System.Xml.XmlWriter) Implements System.Xml.Serialization.IXmlSerializable.WriteXml
            System.Runtime.Serialization.XmlSerializableServices.WriteNodes(writer, Me.Nodes)
        End Sub

        ''' <summary>
        ''' Returns Nothing because the schema is supplied by ExportSchema through the
        ''' XmlSchemaProvider attribute, not by this method.
        ''' </summary>
        Public Function GetSchema() As System.Xml.Schema.XmlSchema Implements System.Xml.Serialization.IXmlSerializable.GetSchema
            Return Nothing
        End Function

        ''' <summary>
        ''' Registers a default schema for typeName in the given set and returns that name, as the
        ''' XmlSchemaProvider contract expects of the named method.
        ''' </summary>
        Public Shared Function ExportSchema(ByVal schemas As System.Xml.Schema.XmlSchemaSet) As System.Xml.XmlQualifiedName
            System.Runtime.Serialization.XmlSerializableServices.AddDefaultSchema(schemas, typeName)
            Return typeName
        End Function

        ''' <summary>
        ''' PropertyChangedEvent is the hidden field behind the PropertyChanged event; copying it to
        ''' a local first means a handler removed on another thread between the check and the call
        ''' cannot cause a null invocation.
        ''' </summary>
        Protected Overloads Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objStato
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private valoreField As String

        Private descrizioneField As String

        ''' <summary>
        ''' The Order values fix element sequence: XmlSerializer writes valore before descrizione
        ''' and expects that sequence when reading. Unqualified form writes each child element
        ''' without a namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property valore() As String
            Get
                Return Me.valoreField
            End Get
            Set
                Me.valoreField = value
                ' Raised on every assignment, even when the new value equals the old one, unlike
                ' Exception.Nodes which compares first.
                Me.RaisePropertyChanged("valore")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descrizione() As String
            Get
                Return Me.descrizioneField
            End Get
            Set
                Me.descrizioneField = value
                Me.RaisePropertyChanged("descrizione")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same copy-then-check guard as in Exception, so a handler list emptied between the check
        ''' and the call causes no failure.
        ''' </summary>
        Protected Overloads Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objFatturaDisconosciuta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As String

        Private idPROCProcessoField As String

        Private uIDSdiField As String

        Private aliasSpField As String

        Private invoiceNameField As String

        ''' <summary>
        ''' Byte arrays here and below are stored by reference, so changing the caller's array after
        ''' assignment changes what gets serialized, without any PropertyChanged.
        ''' </summary>
        Private fatturaField() As Byte

        Private invoiceSignedNameField As String

        Private fatturaFirmataField() As Byte

        Private metadatiNameField As String

        Private metadatiField() As Byte

        Private notificaEsitoField() As Byte

        Private scartoEsitoField() As Byte

        ''' <summary>
        ''' DataType integer maps the element to xsd:integer while the value stays a String, so the
        ''' digits are carried as text and no .NET numeric range applies on this side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", Order:=0)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' Also xsd:integer held as text; Order 1 places it directly after id.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", Order:=1)>  _
        Public Property idPROCProcesso() As String
            Get
                Return Me.idPROCProcessoField
            End Get
            Set
                Me.idPROCProcessoField = value
                Me.RaisePropertyChanged("idPROCProcesso")
            End Set
        End Property

        ''' <summary>
        ''' Plain string element, third in sequence; changing any Order value here changes both the
        ''' written order and the order expected on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property uIDSdi() As String
            Get
                Return Me.uIDSdiField
            End Get
            Set
                Me.uIDSdiField = value
                Me.RaisePropertyChanged("uIDSdi")
            End Set
        End Property

        ''' <summary>
        ''' No DataType, so the text is written unchanged at position 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property aliasSp() As String
            Get
                Return Me.aliasSpField
            End Get
            Set
                Me.aliasSpField = value
                Me.RaisePropertyChanged("aliasSp")
            End Set
        End Property

        ''' <summary>
        ''' Each of the name strings at Orders 4, 6 and 8 sits immediately before a byte-array
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property invoiceName() As String
            Get
                Return Me.invoiceNameField
            End Get
            Set
                Me.invoiceNameField = value
                Me.RaisePropertyChanged("invoiceName")
            End Set
        End Property

        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer encode the bytes as base64 text on write and
        ''' decode them on read; a Nothing array leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=5)>  _
        Public Property fattura() As Byte()
            Get
                Return Me.fatturaField
            End Get
            Set
                Me.fatturaField = value
                Me.RaisePropertyChanged("fattura")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property invoiceSignedName() As String
            Get
                Return Me.invoiceSignedNameField
            End Get
            Set
                Me.invoiceSignedNameField = value
                Me.RaisePropertyChanged("invoiceSignedName")
            End Set
        End Property

        ''' <summary>
        ''' Serialized the same way as fattura, as a separate element at Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=7)>  _
        Public Property fatturaFirmata() As Byte()
            Get
                Return Me.fatturaFirmataField
            End Get
            Set
                Me.fatturaFirmataField = value
                Me.RaisePropertyChanged("fatturaFirmata")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property metadatiName() As String
            Get
                Return Me.metadatiNameField
            End Get
            Set
                Me.metadatiNameField = value
                Me.RaisePropertyChanged("metadatiName")
            End Set
        End Property

        ''' <summary>
        ''' Third base64 payload; the remaining two elements follow the same encoding.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=9)>  _
        Public Property metadati() As Byte()
            Get
                Return Me.metadatiField
            End Get
            Set
                Me.metadatiField = value
                Me.RaisePropertyChanged("metadati")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=10)>  _
        Public Property notificaEsito() As Byte()
            Get
                Return Me.notificaEsitoField
            End Get
            Set
                Me.notificaEsitoField = value
                Me.RaisePropertyChanged("notificaEsito")
            End Set
        End Property

        ''' <summary>
        ''' Order 11 closes the sequence, so a new element added here would need Order 12 or above
        ''' to keep the existing layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary", Order:=11)>  _
        Public Property scartoEsito() As Byte()
            Get
                Return Me.scartoEsitoField
            End Get
            Set
                Me.scartoEsitoField = value
                Me.RaisePropertyChanged("scartoEsito")
            End Set
        End Property

        ''' <summary>
        ''' Handlers receive as PropertyName the exact string each setter passes, which matches the
        ''' property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same local-copy guard used by every class here.
        ''' </summary>
        Protected Overloads Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objProcessoRicezioneInErrore
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private pidField As String

        Private logsField() As String

        ''' <summary>
        ''' pid is xsd:integer carried as a String, like the id properties elsewhere in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", Order:=0)>  _
        Public Property pid() As String
            Get
                Return Me.pidField
            End Get
            Set
                Me.pidField = value
                Me.RaisePropertyChanged("pid")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array with no XmlArray attribute writes one logs element per entry with
        ''' no wrapper; IsNullable true writes a Nothing entry as an element marked xsi:nil instead
        ''' of dropping it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("logs", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property logs() As String()
            Get
                Return Me.logsField
            End Get
            Set
                ' Replacing the whole array raises PropertyChanged, but changing entries inside it
                ' does not.
                Me.logsField = value
                Me.RaisePropertyChanged("logs")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overloads Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objItem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private uidField As String

        Private hashField() As String

        ''' <summary>
        ''' Without a timestamp element on read this stays at Date.MinValue, and
        ''' timestampFieldSpecified stays False.
        ''' </summary>
        Private timestampField As Date

        Private timestampFieldSpecified As Boolean

        Private validationErrorsField() As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property uid() As String
            Get
                Return Me.uidField
            End Get
            Set
                Me.uidField = value
                Me.RaisePropertyChanged("uid")
            End Set
        End Property

        ''' <summary>
        ''' Repeated hash elements, one per array entry and nillable like logs; for example a
        ''' three-entry array yields three sibling hash elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("hash", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property hash() As String()
            Get
                Return Me.hashField
            End Get
            Set
                Me.hashField = value
                Me.RaisePropertyChanged("hash")
            End Set
        End Property

        ''' <summary>
        ''' The date is written as xsd:dateTime only when timestampSpecified is True; assigning
        ''' timestamp alone does not set the flag, so the value would be left out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property timestamp() As Date
            Get
                Return Me.timestampField
            End Get
            Set
                Me.timestampField = value
                Me.RaisePropertyChanged("timestamp")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML; XmlSerializer recognises the property name plus
        ''' Specified pattern, sets it True when reading a timestamp element and checks it before
        ''' writing one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property timestampSpecified() As Boolean
            Get
                Return Me.timestampFieldSpecified
            End Get
            Set
                Me.timestampFieldSpecified = value
                Me.RaisePropertyChanged("timestampSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows timestamp at Order 3 and, like hash, repeats once per entry without a wrapper
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("validationErrors", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property validationErrors() As String()
            Get
                Return Me.validationErrorsField
            End Get
            Set
                Me.validationErrorsField = value
                Me.RaisePropertyChanged("validationErrors")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overloads Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objProtocollazioneFattura
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As String

        Private progressivoField As String

        Private tipoDocumentoField As String

        Private classificaField As String

        Private destinatariField As String

        Private dataRicezioneField As Date

        Private dataRicezioneFieldSpecified As Boolean

        Private esitoField As String

        Private messaggioField As String

        Private noteField As String

        Private numFatturaField As String

        Private dataFatturaField As Date

        Private dataFatturaFieldSpecified As Boolean

        Private causaleField As String

        Private mittenteField As String

        ''' <summary>
        ''' id, tipoDocumento, classifica and esito each carry xsd:integer data held as a String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", Order:=0)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' No DataType, so unlike id this is plain string text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property progressivo() As String
            Get
                Return Me.progressivoField
            End Get
            Set
                Me.progressivoField = value
                Me.RaisePropertyChanged("progressivo")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", Order:=2)>  _
        Public Property tipoDocumento() As String
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
                Me.RaisePropertyChanged("tipoDocumento")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", Order:=3)>  _
        Public Property classifica() As String
            Get
                Return Me.classificaField
            End Get
            Set
                Me.classificaField = value
                Me.RaisePropertyChanged("classifica")
            End Set
        End Property

        ''' <summary>
        ''' A single string element, not a repeated one like the array properties in objItem.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property destinatari() As String
            Get
                Return Me.destinatariField
            End Get
            Set
                Me.destinatariField = value
                Me.RaisePropertyChanged("destinatari")
            End Set
        End Property

        ''' <summary>
        ''' Written only when dataRicezioneSpecified is True; absent on read, it stays at
        ''' Date.MinValue with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataRicezione() As Date
            Get
                Return Me.dataRicezioneField
            End Get
            Set
                Me.dataRicezioneField = value
                Me.RaisePropertyChanged("dataRicezione")
            End Set
        End Property

        ''' <summary>
        ''' Excluded from the XML as an element; it is the presence flag for dataRicezione and
        ''' raises its own notification when changed.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataRicezioneSpecified() As Boolean
            Get
                Return Me.dataRicezioneFieldSpecified
            End Get
            Set
                Me.dataRicezioneFieldSpecified = value
                Me.RaisePropertyChanged("dataRicezioneSpecified")
            End Set
        End Property

        ''' <summary>
        ''' xsd:integer text at Order 6, between the optional dataRicezione and messaggio.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer", Order:=6)>  _
        Public Property esito() As String
            Get
                Return Me.esitoField
            End Get
            Set
                Me.esitoField = value
                Me.RaisePropertyChanged("esito")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property messaggio() As String
            Get
                Return Me.messaggioField
            End Get
            Set
                Me.messaggioField = value
                Me.RaisePropertyChanged("messaggio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property note() As String
            Get
                Return Me.noteField
            End Get
            Set
                Me.noteField = value
                Me.RaisePropertyChanged("note")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property numFattura() As String
            Get
                Return Me.numFatturaField
            End Get
            Set
                Me.numFatturaField = value
                Me.RaisePropertyChanged("numFattura")
            End Set
        End Property

        ''' <summary>
        ''' Same rule as dataRicezione: set both the date and dataFatturaSpecified, or the date
        ''' never reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dataFattura() As Date
            Get
                Return Me.dataFatturaField
            End Get
            Set
                Me.dataFatturaField = value
                Me.RaisePropertyChanged("dataFattura")
            End Set
        End Property

        ''' <summary>
        ''' Set True by XmlSerializer when a dataFattura element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFatturaSpecified() As Boolean
            Get
                Return Me.dataFatturaFieldSpecified
            End Get
            Set
                Me.dataFatturaFieldSpecified = value
                Me.RaisePropertyChanged("dataFatturaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property causale() As String
            Get
                Return Me.causaleField
            End Get
            Set
                Me.causaleField = value
                Me.RaisePropertyChanged("causale")
            End Set
        End Property

        ''' <summary>
        ''' Order 12 makes mittente the last element of this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property mittente() As String
            Get
                Return Me.mittenteField
            End Get
            Set
                Me.mittenteField = value
                Me.RaisePropertyChanged("mittente")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same copy-then-invoke guard as the other classes in this file.
        ''' </summary>
        Protected Overloads Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
