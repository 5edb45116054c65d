Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace TallaLix
    
    ''' <summary>
    ''' ConfigurationName must match the contract attribute of the client endpoint in the
    ''' application configuration, or the proxy cannot find its binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://www.dorberel.example/", ConfigurationName:="TallaLix.ComunicatorSoap")>  _
    Public Interface ComunicatorSoap
        
        ''' <summary>
        ''' Each Action must equal the SOAPAction the service expects, so renaming a method here
        ''' does not rename the remote operation. ReplyAction "*" accepts a reply carrying any
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.dorberel.example/GetVersion", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetVersion(ByVal request As FatElettronica.TallaLix.GetVersionRequest) As FatElettronica.TallaLix.GetVersionResponse
        
        ''' <summary>
        ''' XmlSerializerFormat makes the service model serialize this operation's request and
        ''' response types with XmlSerializer instead of DataContractSerializer, so their wire shape
        ''' follows XmlSerializer rules and attributes; removing it from one operation changes the
        ''' message format of that operation only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.dorberel.example/GetUgr", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetUgr(ByVal request As FatElettronica.TallaLix.GetUgrRequest) As FatElettronica.TallaLix.GetUgrResponse
        
        ''' <summary>
        ''' Every operation here is a synchronous request-reply call: the caller blocks until the
        ''' reply arrives, a binding timeout raises an exception, and a SOAP fault is thrown as an
        ''' exception rather than returned as a response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.dorberel.example/CopyFile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function CopyFile(ByVal request As FatElettronica.TallaLix.CopyFileRequest) As FatElettronica.TallaLix.CopyFileResponse
        
        ''' <summary>
        ''' Each Action is the contract namespace followed by the operation name, and the service
        ''' model sends that string as given, so it must be edited by hand if the remote operation
        ''' changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.dorberel.example/DeleteFile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DeleteFile(ByVal request As FatElettronica.TallaLix.DeleteFileRequest) As FatElettronica.TallaLix.DeleteFileResponse
        
        ''' <summary>
        ''' Each operation takes exactly one request object and returns one response object from the
        ''' FatElettronica.TallaLix namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.dorberel.example/DownloadFile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function DownloadFile(ByVal request As FatElettronica.TallaLix.DownloadFileRequest) As FatElettronica.TallaLix.DownloadFileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.dorberel.example/RemoteDownload", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function RemoteDownload(ByVal request As FatElettronica.TallaLix.RemoteDownloadRequest) As FatElettronica.TallaLix.RemoteDownloadResponse
        
        ''' <summary>
        ''' The interface is public and marked as a service contract, so a ChannelFactory of
        ''' ComunicatorSoap can open a channel to the endpoint directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.dorberel.example/RemoteUpload", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function RemoteUpload(ByVal request As FatElettronica.TallaLix.RemoteUploadRequest) As FatElettronica.TallaLix.RemoteUploadResponse
    End Interface
    
End Namespace
