' Six XML data classes carry records for a web service: a settings record, a person, a user and
' its extended form, a group and a flusso. XmlSerializer maps each public property to an
' unqualified element in the namespace given on the class, written in the sequence set by its
' Order value. Every setter stores into a private backing field and then raises PropertyChanged
' with the property's own name, through a per-class RaisePropertyChanged. Optional Date and
' Boolean members are paired with an ignored Specified flag that decides whether the element is
' written, so callers set both together. objUserExt derives from objUser and reuses its event.
Option Strict On
Option Explicit On


Namespace WsFat
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objConsSettings
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for ciclo, the first element (Order 0) of the settings record. A Nothing
        ''' value is left out of the XML on write rather than sent as an empty element.
        ''' </summary>
        Private cicloField As String
        
        Private folderField As String
        
        Private giorniField As String
        
        ''' <summary>
        ''' A plain Boolean with no Specified companion, so the legalarchive element is always
        ''' written, and an instance where it was never set sends False.
        ''' </summary>
        Private legalarchiveField As Boolean
        
        Private nomeindiceField As String
        
        Private filepropField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ciclo() As String
            Get
                Return Me.cicloField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads ciclo inside
                ' PropertyChanged sees the new value. There is no equality check, so assigning the
                ' same string again still notifies.
                Me.cicloField = value
                ' The literal must match the property name exactly, because binding code compares
                ' this string to find what changed. Renaming the property means renaming this
                ' literal too.
                Me.RaisePropertyChanged("ciclo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property folder() As String
            Get
                Return Me.folderField
            End Get
            Set
                Me.folderField = value
                ' Same pattern as ciclo: store first, then notify with the matching name. Every
                ' setter in this document follows this order.
                Me.RaisePropertyChanged("folder")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property giorni() As String
            Get
                ' giorni is held as String, so whatever text is assigned is serialized unchanged,
                ' with no numeric check or conversion here.
                Return Me.giorniField
            End Get
            Set
                Me.giorniField = value
                Me.RaisePropertyChanged("giorni")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property legalarchive() As Boolean
            Get
                Return Me.legalarchiveField
            End Get
            Set
                Me.legalarchiveField = value
                Me.RaisePropertyChanged("legalarchive")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeindice() As String
            Get
                ' nomeindice and fileprop (Order 4 and 5) close the settings sequence. On read,
                ' XmlSerializer matches them by these element names.
                Return Me.nomeindiceField
            End Get
            Set
                Me.nomeindiceField = value
                Me.RaisePropertyChanged("nomeindice")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property fileprop() As String
            Get
                Return Me.filepropField
            End Get
            Set
                Me.filepropField = value
                Me.RaisePropertyChanged("fileprop")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly. This one event serves every property of the class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so setters in this class and in any derived class can raise the event. It
        ''' passes on whatever name the caller supplies, without checking it against a real
        ''' property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means that a handler removed by another thread
            ' between the test and the call cannot make the invoke hit a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not binds looser than Is, so this reads as Not (propertyChanged Is Nothing). The
            ' event fires only when at least one handler is attached; otherwise a set does nothing
            ' extra.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, so an exception thrown by one
                ' propagates out of the property assignment itself, and later handlers are not
                ' called.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objPeople
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for codiceFiscale, the first element of the person record. Every String
        ''' field here is omitted from the XML when it is Nothing.
        ''' </summary>
        Private codiceFiscaleField As String
        
        Private cognomeField As String
        
        ''' <summary>
        ''' A Date always holds a value, Date.MinValue by default, so on its own it cannot signal
        ''' absence. dataNascitaFieldSpecified does that job.
        ''' </summary>
        Private dataNascitaField As Date
        
        ''' <summary>
        ''' When False, the serializer skips the dataNascita element entirely. When an incoming
        ''' message contains the element, the serializer sets this flag to True.
        ''' </summary>
        Private dataNascitaFieldSpecified As Boolean
        
        Private emailField As String
        
        Private luogoNascitaField As String
        
        Private nomeField As String
        
        Private provinciaField As String
        
        Private sessoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codiceFiscale() As String
            Get
                Return Me.codiceFiscaleField
            End Get
            Set
                Me.codiceFiscaleField = value
                Me.RaisePropertyChanged("codiceFiscale")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cognome() As String
            Get
                Return Me.cognomeField
            End Get
            Set
                Me.cognomeField = value
                Me.RaisePropertyChanged("cognome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dataNascita() As Date
            Get
                Return Me.dataNascitaField
            End Get
            Set
                Me.dataNascitaField = value
                Me.RaisePropertyChanged("dataNascita")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataNascitaSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognises it only
                ' by the name pattern of property name plus Specified.
                Return Me.dataNascitaFieldSpecified
            End Get
            Set
                ' Setting dataNascita does not touch this flag. For example, assigning dataNascita
                ' alone while the flag is still False sends no dataNascita element at all.
                Me.dataNascitaFieldSpecified = value
                ' Flag changes are announced like any other property, so an observer that sets
                ' both value and flag sees two notifications.
                Me.RaisePropertyChanged("dataNascitaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property email() As String
            Get
                ' email through sesso (Order 3 to 7) follow dataNascita. The ignored Specified
                ' flag takes no Order slot, which is why the numbering has no gap.
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
                Me.RaisePropertyChanged("email")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property luogoNascita() As String
            Get
                Return Me.luogoNascitaField
            End Get
            Set
                Me.luogoNascitaField = value
                Me.RaisePropertyChanged("luogoNascita")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property provincia() As String
            Get
                Return Me.provinciaField
            End Get
            Set
                Me.provinciaField = value
                Me.RaisePropertyChanged("provincia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property sesso() As String
            Get
                Return Me.sessoField
            End Get
            Set
                Me.sessoField = value
                Me.RaisePropertyChanged("sesso")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(objUserExt))>  _
    Partial Public Class objUser
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for nome, Order 0 of the user record. When the object is an objUserExt,
        ''' its extra elements are written after all of these.
        ''' </summary>
        Private nomeField As String
        
        ''' <summary>
        ''' tipoauth and stato are plain Integers with no Specified companions, so both elements are
        ''' always written, and 0 is sent when they were never set.
        ''' </summary>
        Private tipoauthField As Integer
        
        Private statoField As Integer
        
        Private passwordField As String
        
        ''' <summary>
        ''' The array is written as repeated sibling elements: gruppi = {"a", "b"} becomes two
        ''' consecutive gruppi elements with no wrapping parent, and Nothing produces none.
        ''' </summary>
        Private gruppiField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property tipoauth() As Integer
            Get
                ' A fresh instance returns 0, which is also what a message without a tipoauth
                ' element deserializes to, so the two cases cannot be told apart here.
                Return Me.tipoauthField
            End Get
            Set
                Me.tipoauthField = value
                Me.RaisePropertyChanged("tipoauth")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property stato() As Integer
            Get
                Return Me.statoField
            End Get
            Set
                Me.statoField = value
                Me.RaisePropertyChanged("stato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                Me.RaisePropertyChanged("password")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("gruppi", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property gruppi() As String()
            Get
                ' Returns the live array, so a caller that changes an element in place alters this
                ' object without any PropertyChanged notification.
                Return Me.gruppiField
            End Get
            Set
                ' Only replacing the whole array raises the event. The reference is kept as
                ' passed, so the caller and this object share the same array afterwards.
                Me.gruppiField = value
                Me.RaisePropertyChanged("gruppi")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objUserExt
        Inherits objUser
        
        ''' <summary>
        ''' Order restarts at 0 because it ranks only this class's own members. XmlSerializer writes
        ''' the inherited elements first, giving nome, tipoauth, stato, password, gruppi, then
        ''' cfPeople, isWebService, dataScadenzaPassword.
        ''' </summary>
        Private cfPeopleField As String
        
        ''' <summary>
        ''' A Boolean without a Specified flag, so isWebService is always sent, as False by default.
        ''' </summary>
        Private isWebServiceField As Boolean
        
        ''' <summary>
        ''' Unlike dataNascita in objPeople, this Date has no Specified flag. The element is
        ''' therefore always written, and an unset instance sends Date.MinValue.
        ''' </summary>
        Private dataScadenzaPasswordField As Date
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cfPeople() As String
            Get
                Return Me.cfPeopleField
            End Get
            Set
                Me.cfPeopleField = value
                ' Calls the RaisePropertyChanged inherited from objUser, so the single
                ' PropertyChanged event on the base class reports both base and derived property
                ' names. objUserExt declares no event of its own.
                Me.RaisePropertyChanged("cfPeople")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property isWebService() As Boolean
            Get
                Return Me.isWebServiceField
            End Get
            Set
                Me.isWebServiceField = value
                Me.RaisePropertyChanged("isWebService")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dataScadenzaPassword() As Date
            Get
                Return Me.dataScadenzaPasswordField
            End Get
            Set
                Me.dataScadenzaPasswordField = value
                Me.RaisePropertyChanged("dataScadenzaPassword")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objGruppo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Three strings, written in the order nomeGruppo, aliasSP, nomeProfilo. Each is dropped
        ''' from the XML when it is Nothing.
        ''' </summary>
        Private nomeGruppoField As String
        
        Private aliasSPField As String
        
        Private nomeProfiloField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeGruppo() As String
            Get
                Return Me.nomeGruppoField
            End Get
            Set
                Me.nomeGruppoField = value
                Me.RaisePropertyChanged("nomeGruppo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property aliasSP() As String
            Get
                Return Me.aliasSPField
            End Get
            Set
                Me.aliasSPField = value
                Me.RaisePropertyChanged("aliasSP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nomeProfilo() As String
            Get
                Return Me.nomeProfiloField
            End Get
            Set
                Me.nomeProfiloField = value
                Me.RaisePropertyChanged("nomeProfilo")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser instead of sharing a base type, so any
        ''' change to notification behaviour has to be repeated in every class here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://v20150303.ws.invoicechannel.ifin.it/")>  _
    Partial Public Class objFlusso
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for aliasFlusso, Order 0. aliasSP below has the same element name as
        ''' objGruppo's, but the two classes share no base type.
        ''' </summary>
        Private aliasFlussoField As String
        
        Private aliasSPField As String
        
        Private tipoAziendaField As String
        
        Private cicloField As String
        
        Private pathField As String
        
        ''' <summary>
        ''' Held as String although the attribute declares the schema type integer, so the value is
        ''' not limited to the range of a .NET Integer.
        ''' </summary>
        Private idCertificatoField As String
        
        ''' <summary>
        ''' confermaInvio and verificaCUU are optional Booleans. Each is written only when its
        ''' Specified companion is True.
        ''' </summary>
        Private confermaInvioField As Boolean
        
        ''' <summary>
        ''' For example, confermaInvio = True with confermaInvioSpecified left False sends no
        ''' confermaInvio element, so the XML looks the same as for an unset value.
        ''' </summary>
        Private confermaInvioFieldSpecified As Boolean
        
        Private versioneField As String
        
        ''' <summary>
        ''' verificaCUU follows versione at Order 8. Its Specified flag takes no Order slot, which
        ''' is why the numbering runs 6, 7, 8 without gaps.
        ''' </summary>
        Private verificaCUUField As Boolean
        
        Private verificaCUUFieldSpecified As Boolean
        
        ''' <summary>
        ''' tipoOperazione is the last element of the flusso record, at Order 9.
        ''' </summary>
        Private tipoOperazioneField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property aliasFlusso() As String
            Get
                Return Me.aliasFlussoField
            End Get
            Set
                Me.aliasFlussoField = value
                Me.RaisePropertyChanged("aliasFlusso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property aliasSP() As String
            Get
                Return Me.aliasSPField
            End Get
            Set
                Me.aliasSPField = value
                Me.RaisePropertyChanged("aliasSP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tipoAzienda() As String
            Get
                Return Me.tipoAziendaField
            End Get
            Set
                Me.tipoAziendaField = value
                Me.RaisePropertyChanged("tipoAzienda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ciclo() As String
            Get
                Return Me.cicloField
            End Get
            Set
                Me.cicloField = value
                Me.RaisePropertyChanged("ciclo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property path() As String
            Get
                Return Me.pathField
            End Get
            Set
                Me.pathField = value
                Me.RaisePropertyChanged("path")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property idCertificato() As String
            Get
                Return Me.idCertificatoField
            End Get
            Set
                Me.idCertificatoField = value
                Me.RaisePropertyChanged("idCertificato")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property confermaInvio() As Boolean
            Get
                Return Me.confermaInvioField
            End Get
            Set
                Me.confermaInvioField = value
                Me.RaisePropertyChanged("confermaInvio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property confermaInvioSpecified() As Boolean
            Get
                ' Read by XmlSerializer before it writes confermaInvio, and set to True by it when
                ' reading a message that includes the element.
                Return Me.confermaInvioFieldSpecified
            End Get
            Set
                Me.confermaInvioFieldSpecified = value
                Me.RaisePropertyChanged("confermaInvioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property versione() As String
            Get
                Return Me.versioneField
            End Get
            Set
                Me.versioneField = value
                Me.RaisePropertyChanged("versione")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property verificaCUU() As Boolean
            Get
                Return Me.verificaCUUField
            End Get
            Set
                Me.verificaCUUField = value
                Me.RaisePropertyChanged("verificaCUU")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property verificaCUUSpecified() As Boolean
            Get
                ' Same role for verificaCUU: while this is False, the element stays out of the
                ' output whatever verificaCUU holds.
                Return Me.verificaCUUFieldSpecified
            End Get
            Set
                Me.verificaCUUFieldSpecified = value
                Me.RaisePropertyChanged("verificaCUUSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoOperazione() As String
            Get
                Return Me.tipoOperazioneField
            End Get
            Set
                Me.tipoOperazioneField = value
                Me.RaisePropertyChanged("tipoOperazione")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same raiser as in the other classes: the delegate is copied to a local, then invoked
        ''' only when handlers exist.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
