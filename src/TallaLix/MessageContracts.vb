Option Strict On
Option Explicit On

Namespace TallaLix
    
    ''' <summary>
    ''' The debugger steps over this class, and Advanced browsability keeps it out of default
    ''' IntelliSense lists. Because it is wrapped and its only member travels in the SOAP header,
    ''' the body holds nothing but an empty GetVersion wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVersion", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class GetVersionRequest
        
        ''' <summary>
        ''' A MessageHeader member is written into the SOAP header, not the body, qualified by the
        ''' service namespace; all three requests in this file carry the login data this way.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.dorberel.it/")>  _
        Public loginHeader As FatElettronica.TallaLix.loginHeader
        
        ''' <summary>
        ''' Leaves loginHeader as Nothing until the caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given header without checking it, so Nothing is accepted here.
        ''' </summary>
        Public Sub New(ByVal loginHeader As FatElettronica.TallaLix.loginHeader)
            MyBase.New
            Me.loginHeader = loginHeader
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetVersion; its body is read from inside the GetVersionResponse wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetVersionResponse", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class GetVersionResponse
        
        ''' <summary>
        ''' The only body member, at order 0; with no name given, the wire element takes the field's
        ''' name, so renaming the field changes which element is read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public GetVersionResult As String
        
        ''' <summary>
        ''' Leaves the result as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetVersionResult As String)
            MyBase.New
            Me.GetVersionResult = GetVersionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as GetVersionRequest: an empty GetUgr wrapper in the body and the login data in
    ''' the header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUgr", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class GetUgrRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.dorberel.it/")>  _
        Public loginHeader As FatElettronica.TallaLix.loginHeader
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal loginHeader As FatElettronica.TallaLix.loginHeader)
            MyBase.New
            Me.loginHeader = loginHeader
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetUgr, holding a single string result at body order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetUgrResponse", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class GetUgrResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public GetUgrResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetUgrResult As String)
            MyBase.New
            Me.GetUgrResult = GetUgrResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for CopyFile, holding one string result like GetVersion and GetUgr.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CopyFileResponse", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class CopyFileResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public CopyFileResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CopyFileResult As String)
            MyBase.New
            Me.CopyFileResult = CopyFileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The one request in this file with a body member: login data in the SOAP header and path
    ''' inside the DeleteFile wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFile", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class DeleteFileRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://www.dorberel.it/")>  _
        Public loginHeader As FatElettronica.TallaLix.loginHeader
        
        ''' <summary>
        ''' Order 0 makes path the first and only body element; the string is sent exactly as
        ''' stored.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public path As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the message layout, header first and body second; neither is checked,
        ''' so either may be Nothing.
        ''' </summary>
        Public Sub New(ByVal loginHeader As FatElettronica.TallaLix.loginHeader, ByVal path As String)
            MyBase.New
            Me.loginHeader = loginHeader
            Me.path = path
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to DeleteFile, again a single string result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteFileResponse", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class DeleteFileResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public DeleteFileResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteFileResult As String)
            MyBase.New
            Me.DeleteFileResult = DeleteFileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' DownloadFile's result is typed as an XmlNode, so whatever XML the reply holds under its
    ''' wrapper reaches the caller unparsed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DownloadFileResponse", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class DownloadFileResponse
        
        ''' <summary>
        ''' This class gives the node no further shape; callers read its content themselves.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public DownloadFileResult As System.Xml.XmlNode
        
        ''' <summary>
        ''' Leaves the node as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DownloadFileResult As System.Xml.XmlNode)
            MyBase.New
            Me.DownloadFileResult = DownloadFileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to RemoteDownload, carrying its result as a raw XmlNode in the same way as
    ''' DownloadFileResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoteDownloadResponse", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class RemoteDownloadResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public RemoteDownloadResult As System.Xml.XmlNode
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RemoteDownloadResult As System.Xml.XmlNode)
            MyBase.New
            Me.RemoteDownloadResult = RemoteDownloadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to RemoteUpload; like the two download replies, its single result is a raw XmlNode
    ''' rather than a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RemoteUploadResponse", WrapperNamespace:="http://www.dorberel.it/", IsWrapped:=true)>  _
    Public Class RemoteUploadResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://www.dorberel.it/", Order:=0)>  _
        Public RemoteUploadResult As System.Xml.XmlNode
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RemoteUploadResult As System.Xml.XmlNode)
            MyBase.New
            Me.RemoteUploadResult = RemoteUploadResult
        End Sub
    End Class
    
End Namespace
