' Client-side proxy for a SOAP service, built on WCF. Each operation is sent as a message
' contract: a named wrapper element holds the body members in a fixed order, and a loginHeader
' object travels as a SOAP header. The client class has two methods per operation. A convenience
' overload fills a request object, calls the interface implementation through a cast of Me, and
' returns the single result field of the response. The interface implementation passes the request
' unchanged to the Channel that ClientBase manages, which is the only state shared across calls.
Namespace TallaLix
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.dorberel.it/")>  _
    Public Class loginHeader
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the password element. It is sent as plain string content inside the
        ''' SOAP header, so it is only as protected as the binding's transport or message security.
        ''' </summary>
        Private headerPasswordField As String
        
        Private headerUserNameField As String
        
        ''' <summary>
        ''' Collects attributes on the header element that match no declared member, so they are
        ''' kept when a header is deserialized and re-serialized rather than dropped.
        ''' </summary>
        Private anyAttrField() As System.Xml.XmlAttribute
        
        ''' <summary>
        ''' Order 0 puts the password element before the user name element (Order 1) in the
        ''' serialized header, and the receiving schema expects that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property HeaderPassword() As String
            Get
                Return Me.headerPasswordField
            End Get
            Set
                Me.headerPasswordField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners must tolerate repeated notifications.
                Me.RaisePropertyChanged("HeaderPassword")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property HeaderUserName() As String
            Get
                Return Me.headerUserNameField
            End Get
            Set
                Me.headerUserNameField = value
                Me.RaisePropertyChanged("HeaderUserName")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAnyAttribute binds to the array as a whole, so replacing individual entries in place
        ''' raises no change notification.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
        Public Property AnyAttr() As System.Xml.XmlAttribute()
            Get
                Return Me.anyAttrField
            End Get
            Set
                Me.anyAttrField = value
                Me.RaisePropertyChanged("AnyAttr")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only through RaisePropertyChanged. If there are no subscribers, RaiseEvent does
        ''' nothing, so setting a property never fails for lack of a handler.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived header type can notify for its own added properties, using
        ''' the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped means the two body members are written as children of a CopyFile element in the
    ''' service namespace. The loginHeader field goes into the SOAP header instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CopyFile", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class CopyFileRequest
        
        ''' <summary>
        ''' Marked as a message header, not a body member, so credentials reach the service outside
        ''' the operation's wrapper element. This matches every request class in this file.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.dorberel.it/")>  _
        Public loginHeader As FatElettronica.TallaLix.loginHeader
        
        ''' <summary>
        ''' The Order values fix the sequence of body elements: source name first, destination name
        ''' second.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public sourceFileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=1)>  _
        Public destFileName As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create the message when reading it.
        ''' Every field stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal sourceFileName As String, ByVal destFileName As String)
            MyBase.New
            Me.loginHeader = loginHeader
            Me.sourceFileName = sourceFileName
            Me.destFileName = destFileName
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped request for DownloadFile. It carries one file name and two integers in the body,
    ''' plus the login header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadFile", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class DownloadFileRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.dorberel.it/")>  _
        Public loginHeader As FatElettronica.TallaLix.loginHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public sourceFileName As String
        
        ''' <summary>
        ''' With the parameterless constructor, both integers default to 0 rather than Nothing, so a
        ''' request built that way still sends explicit zero values.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=1)>  _
        Public PackIndex As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=2)>  _
        Public PackLenght As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal sourceFileName As String, ByVal PackIndex As Integer, ByVal PackLenght As Integer)
            MyBase.New
            Me.loginHeader = loginHeader
            Me.sourceFileName = sourceFileName
            Me.PackIndex = PackIndex
            Me.PackLenght = PackLenght
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped request for RemoteDownload. It has three string body members in the order RemoteDb,
    ''' JSql, TabName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoteDownload", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class RemoteDownloadRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.dorberel.it/")>  _
        Public loginHeader As FatElettronica.TallaLix.loginHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public RemoteDb As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=1)>  _
        Public JSql As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=2)>  _
        Public TabName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal RemoteDb As String, ByVal JSql As String, ByVal TabName As String)
            MyBase.New
            Me.loginHeader = loginHeader
            Me.RemoteDb = RemoteDb
            Me.JSql = JSql
            Me.TabName = TabName
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped request for RemoteUpload. It has the same layout as RemoteDownloadRequest, except
    ''' that the middle body member is an XML node rather than a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoteUpload", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class RemoteUploadRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.dorberel.it/")>  _
        Public loginHeader As FatElettronica.TallaLix.loginHeader
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public RemoteDb As String
        
        ''' <summary>
        ''' The node is embedded as raw XML inside the wrapper element, so its content is sent as-is
        ''' and not converted to a schema-typed object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=1)>  _
        Public NodeDataSet As System.Xml.XmlNode
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=2)>  _
        Public TabName As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal RemoteDb As String, ByVal NodeDataSet As System.Xml.XmlNode, ByVal TabName As String)
            MyBase.New
            Me.loginHeader = loginHeader
            Me.RemoteDb = RemoteDb
            Me.NodeDataSet = NodeDataSet
            Me.TabName = TabName
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds both the interface contract and friendlier per-operation overloads to the WCF
    ''' ClientBase. One instance shares a single channel across all calls.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ComunicatorSoapClient
        Inherits System.ServiceModel.ClientBase(Of FatElettronica.TallaLix.ComunicatorSoap)
        Implements FatElettronica.TallaLix.ComunicatorSoap
        
        ''' <summary>
        ''' Uses the default endpoint for the contract from the application configuration.
        ''' Construction fails if there is no matching endpoint or there is more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration, for when more than one is defined.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviour settings from the named configuration entry but overrides
        ''' its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, hidden from IntelliSense by EditorBrowsable Advanced.
        ''' It forwards the whole request to the channel, which ClientBase opens on first use if it
        ''' is not already open.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TallaLix_ComunicatorSoap_GetVersion(ByVal request As FatElettronica.TallaLix.GetVersionRequest) As FatElettronica.TallaLix.GetVersionResponse Implements FatElettronica.TallaLix.ComunicatorSoap.GetVersion
            Return MyBase.Channel.GetVersion(request)
        End Function
        
        ''' <summary>
        ''' The caller passes only credentials. The request object is built here, and only the
        ''' string result is returned.
        ''' </summary>
        Public Function GetVersion(ByVal loginHeader As FatElettronica.TallaLix.loginHeader) As String
            Dim inValue As FatElettronica.TallaLix.GetVersionRequest = New FatElettronica.TallaLix.GetVersionRequest()
            inValue.loginHeader = loginHeader
            ' The cast to the interface routes the call through the interface mapping to the
            ' explicit implementation above. No exception handling is present, so communication
            ' and fault exceptions reach the caller directly.
            Dim retVal As FatElettronica.TallaLix.GetVersionResponse = CType(Me,FatElettronica.TallaLix.ComunicatorSoap).GetVersion(inValue)
            Return retVal.GetVersionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TallaLix_ComunicatorSoap_GetUgr(ByVal request As FatElettronica.TallaLix.GetUgrRequest) As FatElettronica.TallaLix.GetUgrResponse Implements FatElettronica.TallaLix.ComunicatorSoap.GetUgr
            Return MyBase.Channel.GetUgr(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern as GetVersion: it builds a request that holds only the header,
        ''' calls through the interface, and unwraps the string result.
        ''' </summary>
        Public Function GetUgr(ByVal loginHeader As FatElettronica.TallaLix.loginHeader) As String
            Dim inValue As FatElettronica.TallaLix.GetUgrRequest = New FatElettronica.TallaLix.GetUgrRequest()
            inValue.loginHeader = loginHeader
            Dim retVal As FatElettronica.TallaLix.GetUgrResponse = CType(Me,FatElettronica.TallaLix.ComunicatorSoap).GetUgr(inValue)
            Return retVal.GetUgrResult
        End Function
        
        ''' <summary>
        ''' CopyFile has two overloads. This one takes the full message contract, and the other
        ''' takes the individual values. The parameter types keep them apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CopyFile(ByVal request As FatElettronica.TallaLix.CopyFileRequest) As FatElettronica.TallaLix.CopyFileResponse Implements FatElettronica.TallaLix.ComunicatorSoap.CopyFile
            Return MyBase.Channel.CopyFile(request)
        End Function
        
        ''' <summary>
        ''' The overload resolves by arguments: three values select this method, and a single
        ''' CopyFileRequest selects the interface implementation.
        ''' </summary>
        Public Function CopyFile(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal sourceFileName As String, ByVal destFileName As String) As String
            Dim inValue As FatElettronica.TallaLix.CopyFileRequest = New FatElettronica.TallaLix.CopyFileRequest()
            inValue.loginHeader = loginHeader
            inValue.sourceFileName = sourceFileName
            inValue.destFileName = destFileName
            ' Casting Me to the interface selects the message-contract CopyFile explicitly, so
            ' this overload cannot end up calling itself.
            Dim retVal As FatElettronica.TallaLix.CopyFileResponse = CType(Me,FatElettronica.TallaLix.ComunicatorSoap).CopyFile(inValue)
            Return retVal.CopyFileResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteFile(ByVal request As FatElettronica.TallaLix.DeleteFileRequest) As FatElettronica.TallaLix.DeleteFileResponse Implements FatElettronica.TallaLix.ComunicatorSoap.DeleteFile
            Return MyBase.Channel.DeleteFile(request)
        End Function
        
        ''' <summary>
        ''' Fills the request's path member along with the header and returns the service's string
        ''' result unchanged.
        ''' </summary>
        Public Function DeleteFile(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal path As String) As String
            Dim inValue As FatElettronica.TallaLix.DeleteFileRequest = New FatElettronica.TallaLix.DeleteFileRequest()
            inValue.loginHeader = loginHeader
            inValue.path = path
            Dim retVal As FatElettronica.TallaLix.DeleteFileResponse = CType(Me,FatElettronica.TallaLix.ComunicatorSoap).DeleteFile(inValue)
            Return retVal.DeleteFileResult
        End Function
        
        ''' <summary>
        ''' Passes the DownloadFile message straight to the channel. The response carries an XML
        ''' node, not a string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DownloadFile(ByVal request As FatElettronica.TallaLix.DownloadFileRequest) As FatElettronica.TallaLix.DownloadFileResponse Implements FatElettronica.TallaLix.ComunicatorSoap.DownloadFile
            Return MyBase.Channel.DownloadFile(request)
        End Function
        
        ''' <summary>
        ''' Returns the response's XML node unchanged. Its structure is whatever the service sends,
        ''' and this method does not parse it.
        ''' </summary>
        Public Function DownloadFile(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal sourceFileName As String, ByVal PackIndex As Integer, ByVal PackLenght As Integer) As System.Xml.XmlNode
            Dim inValue As FatElettronica.TallaLix.DownloadFileRequest = New FatElettronica.TallaLix.DownloadFileRequest()
            inValue.loginHeader = loginHeader
            inValue.sourceFileName = sourceFileName
            inValue.PackIndex = PackIndex
            ' The two integers are copied as given, with no range check, so zero or negative
            ' values go to the service unaltered.
            inValue.PackLenght = PackLenght
            Dim retVal As FatElettronica.TallaLix.DownloadFileResponse = CType(Me,FatElettronica.TallaLix.ComunicatorSoap).DownloadFile(inValue)
            Return retVal.DownloadFileResult
        End Function
        
        ''' <summary>
        ''' Explicit implementation of RemoteDownload. It forwards the message to the channel
        ''' without changing it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RemoteDownload(ByVal request As FatElettronica.TallaLix.RemoteDownloadRequest) As FatElettronica.TallaLix.RemoteDownloadResponse Implements FatElettronica.TallaLix.ComunicatorSoap.RemoteDownload
            Return MyBase.Channel.RemoteDownload(request)
        End Function
        
        ''' <summary>
        ''' The three strings go into the body in the order RemoteDb, JSql, TabName, as the
        ''' request's Order values require. The result is returned as an XML node.
        ''' </summary>
        Public Function RemoteDownload(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal RemoteDb As String, ByVal JSql As String, ByVal TabName As String) As System.Xml.XmlNode
            Dim inValue As FatElettronica.TallaLix.RemoteDownloadRequest = New FatElettronica.TallaLix.RemoteDownloadRequest()
            inValue.loginHeader = loginHeader
            inValue.RemoteDb = RemoteDb
            inValue.JSql = JSql
            inValue.TabName = TabName
            Dim retVal As FatElettronica.TallaLix.RemoteDownloadResponse = CType(Me,FatElettronica.TallaLix.ComunicatorSoap).RemoteDownload(inValue)
            Return retVal.RemoteDownloadResult
        End Function
        
        ''' <summary>
        ''' Explicit implementation of RemoteUpload. The node in the request travels inside the body
        ''' wrapper as it is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RemoteUpload(ByVal request As FatElettronica.TallaLix.RemoteUploadRequest) As FatElettronica.TallaLix.RemoteUploadResponse Implements FatElettronica.TallaLix.ComunicatorSoap.RemoteUpload
            Return MyBase.Channel.RemoteUpload(request)
        End Function
        
        ''' <summary>
        ''' Takes the data as an XML node and returns another XML node from the response. Neither is
        ''' inspected here.
        ''' </summary>
        Public Function RemoteUpload(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal RemoteDb As String, ByVal NodeDataSet As System.Xml.XmlNode, ByVal TabName As String) As System.Xml.XmlNode
            Dim inValue As FatElettronica.TallaLix.RemoteUploadRequest = New FatElettronica.TallaLix.RemoteUploadRequest()
            inValue.loginHeader = loginHeader
            inValue.RemoteDb = RemoteDb
            inValue.NodeDataSet = NodeDataSet
            inValue.TabName = TabName
            ' This is the final call path for the upload. A failure in the channel or a SOAP fault
            ' raises an exception before any result is read.
            Dim retVal As FatElettronica.TallaLix.RemoteUploadResponse = CType(Me,FatElettronica.TallaLix.ComunicatorSoap).RemoteUpload(inValue)
            Return retVal.RemoteUploadResult
        End Function
    End Class
End Namespace
