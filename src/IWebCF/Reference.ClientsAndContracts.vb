' Provides client-side WCF proxies and the SOAP message types for several web services that share
' one authentication header. WebUserManagerClient and WebSVNControlClient inherit ClientBase over
' their service interfaces. Each operation comes in two forms. The interface-implementing form
' hands a whole request message straight to the channel. The convenience overload builds that
' request object from loose arguments, calls the interface form by casting Me to the interface,
' and returns only the response's Value field. The interfaces fix the Action and ReplyAction
' strings and the namespaces that the remote service must match exactly.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel

Namespace IWebCF
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class WebUserManagerClient
        Inherits System.ServiceModel.ClientBase(Of SVNControlIWebCF.IWebCF.IWebUserManager)
        Implements SVNControlIWebCF.IWebCF.IWebUserManager
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint in application configuration under
        ''' the contract's ConfigurationName, IWebCF.IWebUserManager, so that configuration must
        ''' resolve to an endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, for when more than one endpoint
        ''' serves this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding of the named endpoint but sends calls to the address given here
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all, because the caller supplies both the binding and the
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the raw message-contract form. It returns the whole response wrapper, and
        ''' EditorBrowsable Advanced hides it from default IntelliSense listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUser(ByVal request As SVNControlIWebCF.IWebCF.IWebRequestOf_String1) As SVNControlIWebCF.IWebCF.IWebResponseOf_UserInfoDataContract Implements SVNControlIWebCF.IWebCF.IWebUserManager.GetUser
            Return MyBase.Channel.GetUser(request)
        End Function
        
        ''' <summary>
        ''' Wraps Header and Parameter1 in an IWebRequestOf_String1, sends it through the interface
        ''' implementation, and returns only the UserInfoDataContract held in the response's Value.
        ''' </summary>
        Public Function GetUser(ByVal Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader, ByVal Parameter1 As String) As SVNControlIWebCF.IWebCF.UserInfoDataContract
            Dim inValue As SVNControlIWebCF.IWebCF.IWebRequestOf_String1 = New SVNControlIWebCF.IWebCF.IWebRequestOf_String1()
            inValue.Header = Header
            inValue.Parameter1 = Parameter1
            ' Casting Me to the interface makes the call go to the Implements member, and through
            ' it to MyBase.Channel, rather than to this overload.
            Dim retVal As SVNControlIWebCF.IWebCF.IWebResponseOf_UserInfoDataContract = CType(Me,SVNControlIWebCF.IWebCF.IWebUserManager).GetUser(inValue)
            Return retVal.Value
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateUser(ByVal request As SVNControlIWebCF.IWebCF.CreateUserRequest) As SVNControlIWebCF.IWebCF.IWebResponseOf_String2 Implements SVNControlIWebCF.IWebCF.IWebUserManager.CreateUser
            Return MyBase.Channel.CreateUser(request)
        End Function
        
        ''' <summary>
        ''' Copies all six user fields plus the header into one CreateUserRequest, so the service
        ''' receives them together in a single message. The string returned is whatever the service
        ''' put in the response's Value.
        ''' </summary>
        Public Function CreateUser(ByVal Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader, ByVal DisplayName As String, ByVal Email As String, ByVal FirstName As String, ByVal LastName As String, ByVal Password As String, ByVal Username As String) As String
            Dim inValue As SVNControlIWebCF.IWebCF.CreateUserRequest = New SVNControlIWebCF.IWebCF.CreateUserRequest()
            inValue.Header = Header
            inValue.DisplayName = DisplayName
            inValue.Email = Email
            inValue.FirstName = FirstName
            inValue.LastName = LastName
            inValue.Password = Password
            inValue.Username = Username
            ' Sends the request through the interface implementation; only the string Value from
            ' IWebResponseOf_String2 is passed back to the caller.
            Dim retVal As SVNControlIWebCF.IWebCF.IWebResponseOf_String2 = CType(Me,SVNControlIWebCF.IWebCF.IWebUserManager).CreateUser(inValue)
            Return retVal.Value
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SVNModuleUpdateRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class SVNModuleUpdateRequest
        
        ''' <summary>
        ''' Header travels as a SOAP header in the IWebSVNControl namespace, outside the
        ''' SVNModuleUpdateRequest body wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
        
        ''' <summary>
        ''' TabModuleId is the only body member, at position 0 inside the wrapper. It stays 0 when
        ''' the parameterless constructor is used and the field is never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl", Order:=0)>  _
        Public TabModuleId As Integer
        
        ''' <summary>
        ''' RequestSVNModuleUpdate uses this empty form and then assigns Header and TabModuleId one
        ''' at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both members in one step. It is equivalent to the parameterless form followed by
        ''' setting the two fields.
        ''' </summary>
        Public Sub New(ByVal Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader, ByVal TabModuleId As Integer)
            MyBase.New
            Me.Header = Header
            Me.TabModuleId = TabModuleId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_ListOf_String", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class IWebResponseOf_ListOf_String
        
        ''' <summary>
        ''' The returned list of strings is the only body member. The wrapper element on the wire is
        ''' named IWebResponseOf_ListOf_String.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl", Order:=0)>  _
        Public Value As System.Collections.Generic.List(Of String)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Value As System.Collections.Generic.List(Of String))
            MyBase.New
            Me.Value = Value
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebRequest", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class IWebRequest2
        
        ''' <summary>
        ''' The request carries only this header and has no body member, so its wrapped body is an
        ''' empty IWebRequest element. The class is named IWebRequest2 while its wire wrapper is
        ''' named IWebRequest, and the WrapperNamespace keeps it apart from other IWebRequest
        ''' messages.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl")>  _
        Public Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader)
            MyBase.New
            Me.Header = Header
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IWebResponseOf_ListOf_SVNConfigInstance", WrapperNamespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class IWebResponseOf_ListOf_SVNConfigInstance
        
        ''' <summary>
        ''' Value carries the SVNConfigInstance list that the GetSVNModuleConfigs convenience
        ''' overload hands back unwrapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl", Order:=0)>  _
        Public Value As System.Collections.Generic.List(Of SVNControlIWebCF.IWebCF.SVNConfigInstance)
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Value As System.Collections.Generic.List(Of SVNControlIWebCF.IWebCF.SVNConfigInstance))
            MyBase.New
            Me.Value = Value
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class WebSVNControlClient
        Inherits System.ServiceModel.ClientBase(Of SVNControlIWebCF.IWebCF.IWebSVNControl)
        Implements SVNControlIWebCF.IWebCF.IWebSVNControl
        
        ''' <summary>
        ''' These five constructors follow the same endpoint rules as those of WebUserManagerClient,
        ''' here keyed to the ConfigurationName IWebCF.IWebSVNControl.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The raw form passes an already built SVNModuleUpdateRequest to the channel and returns
        ''' the full response wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RequestSVNModuleUpdate(ByVal request As SVNControlIWebCF.IWebCF.SVNModuleUpdateRequest) As SVNControlIWebCF.IWebCF.IWebResponseOf_ListOf_String Implements SVNControlIWebCF.IWebCF.IWebSVNControl.RequestSVNModuleUpdate
            Return MyBase.Channel.RequestSVNModuleUpdate(request)
        End Function
        
        ''' <summary>
        ''' Example: with TabModuleId 42, the message has Header as a SOAP header and a body wrapper
        ''' SVNModuleUpdateRequest holding TabModuleId 42. The caller then gets back the List(Of
        ''' String) taken from the response's Value.
        ''' </summary>
        Public Function RequestSVNModuleUpdate(ByVal Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader, ByVal TabModuleId As Integer) As System.Collections.Generic.List(Of String)
            Dim inValue As SVNControlIWebCF.IWebCF.SVNModuleUpdateRequest = New SVNControlIWebCF.IWebCF.SVNModuleUpdateRequest()
            inValue.Header = Header
            inValue.TabModuleId = TabModuleId
            Dim retVal As SVNControlIWebCF.IWebCF.IWebResponseOf_ListOf_String = CType(Me,SVNControlIWebCF.IWebCF.IWebSVNControl).RequestSVNModuleUpdate(inValue)
            Return retVal.Value
        End Function
        
        ''' <summary>
        ''' This member implements IWebSVNControl.GetSVNModuleConfigs under a different public name.
        ''' Through the class it is reached as IWebCF_IWebSVNControl_GetSVNModuleConfigs, and
        ''' through the interface as GetSVNModuleConfigs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function IWebCF_IWebSVNControl_GetSVNModuleConfigs(ByVal request As SVNControlIWebCF.IWebCF.IWebRequest2) As SVNControlIWebCF.IWebCF.IWebResponseOf_ListOf_SVNConfigInstance Implements SVNControlIWebCF.IWebCF.IWebSVNControl.GetSVNModuleConfigs
            Return MyBase.Channel.GetSVNModuleConfigs(request)
        End Function
        
        Public Function GetSVNModuleConfigs(ByVal Header As SVNControlIWebCF.IWebCF.IWebAuthenticationHeader) As System.Collections.Generic.List(Of SVNControlIWebCF.IWebCF.SVNConfigInstance)
            Dim inValue As SVNControlIWebCF.IWebCF.IWebRequest2 = New SVNControlIWebCF.IWebCF.IWebRequest2()
            inValue.Header = Header
            ' The cast is needed because, on the class itself, the name GetSVNModuleConfigs refers
            ' to this one-argument overload and not to the member that implements the interface.
            Dim retVal As SVNControlIWebCF.IWebCF.IWebResponseOf_ListOf_SVNConfigInstance = CType(Me,SVNControlIWebCF.IWebCF.IWebSVNControl).GetSVNModuleConfigs(inValue)
            Return retVal.Value
        End Function
    End Class
    
    ''' <summary>
    ''' The Action values here are bare names such as PortalsOnServer, while the ReplyActions are
    ''' full URIs. The service must dispatch on exactly these strings.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/CoreService", ConfigurationName:="IWebCF.IWebCoreService")>  _
    Public Interface IWebCoreService
        
        ''' <summary>
        ''' Both operations of this contract take the same IWebRequest1 message and return a string
        ''' wrapped in IWebResponseOf_String1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="PortalsOnServer", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/CoreService/IWebCoreService/PortalsOnServerResponse")>  _
        Function PortalsOnServer(ByVal request As IWebRequest1) As IWebResponseOf_String1
        
        <System.ServiceModel.OperationContractAttribute(Action:="GetVersion", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/CoreService/IWebCoreService/GetVersionResponse")>  _
        Function GetVersion(ByVal request As IWebRequest1) As IWebResponseOf_String1
    End Interface
    
    ''' <summary>
    ''' Unlike the other contracts, every Action in this one is a full URI. Each URI is built from
    ''' the namespace, the interface name and the operation name.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager", ConfigurationName:="IWebCF.IWebFileManager")>  _
    Public Interface IWebFileManager
        
        ''' <summary>
        ''' The &amp; _ pieces join at compile time into one unbroken URI, so a split point never
        ''' adds a character to the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/AddF"& _ 
            "older", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/AddFol"& _ 
            "derResponse")>  _
        Function AddFolder(ByVal request As AddFolderRequest) As AddFolderResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/CopyFi"& _ 
            "le", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/CopyFile"& _ 
            "Response")>  _
        Function CopyFile(ByVal request As CopyFileRequest) As IWebResponseOf_String
        
        ''' <summary>
        ''' This operation takes the same FolderIdRequest as the folder lookups but returns a
        ''' Boolean wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/Defaul"& _ 
            "tProtectedFolders", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileM"& _ 
            "anager/DefaultProtectedFoldersResponse")>  _
        Function DefaultProtectedFolders(ByVal request As FolderIdRequest) As IWebResponseOf_Boolean
        
        ''' <summary>
        ''' GetFilesByFolder, GetFoldersByParent and GetFolderById all take a FolderIdRequest. They
        ''' differ in reply type: a list of files, a list of folders, or a single folder.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/GetFil"& _ 
            "esByFolder", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/"& _ 
            "GetFilesByFolderResponse")>  _
        Function GetFilesByFolder(ByVal request As FolderIdRequest) As IWebResponseOf_ListOf_FileInfoDataContract
        
        ''' <summary>
        ''' This operation takes FileIdRequest1, a different type from the FileIdRequest used by
        ''' DownloadFile in the transfer contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/GetFil"& _ 
            "eById", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/GetFil"& _ 
            "eByIdResponse")>  _
        Function GetFileById(ByVal request As FileIdRequest1) As IWebResponseOf_FileInfoDataContract
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/GetFol"& _ 
            "dersByParent", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManage"& _ 
            "r/GetFoldersByParentResponse")>  _
        Function GetFoldersByParent(ByVal request As FolderIdRequest) As IWebResponseOf_ListOf_FolderInfoDataContract
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/GetFol"& _ 
            "derById", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/Get"& _ 
            "FolderByIdResponse")>  _
        Function GetFolderById(ByVal request As FolderIdRequest) As IWebResponseOf_FolderInfoDataContract
        
        ''' <summary>
        ''' The length comes back as a 64-bit integer inside IWebResponseOf_Int64, so values above
        ''' Int32.MaxValue fit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/GetMax"& _ 
            "RequestLength", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManag"& _ 
            "er/GetMaxRequestLengthResponse")>  _
        Function GetMaxRequestLength(ByVal request As IWebRequest) As IWebResponseOf_Int64
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/GetPor"& _ 
            "talRootFolders", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileMana"& _ 
            "ger/GetPortalRootFoldersResponse")>  _
        Function GetPortalRootFolders(ByVal request As IWebRequest) As IWebResponseOf_ListOf_FolderInfoDataContract
        
        ''' <summary>
        ''' The request carries a Boolean, while the reported space used comes back as a string
        ''' rather than a number.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/GetPor"& _ 
            "talSpaceUsed", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManage"& _ 
            "r/GetPortalSpaceUsedResponse")>  _
        Function GetPortalSpaceUsed(ByVal request As IWebRequestOf_Boolean) As IWebResponseOf_String
        
        ''' <summary>
        ''' The file type to check is sent as a string in IWebRequestOf_String, and the answer comes
        ''' back as a Boolean wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager/IsFile"& _ 
            "TypeAllowed", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileManager/IWebFileManager"& _ 
            "/IsFileTypeAllowedResponse")>  _
        Function IsFileTypeAllowed(ByVal request As IWebRequestOf_String) As IWebResponseOf_Boolean
    End Interface
    
    ''' <summary>
    ''' File bytes cross the wire through this contract, separately from the folder and metadata
    ''' operations of IWebFileManager.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager", ConfigurationName:="IWebCF.IWebFileTransferManager")>  _
    Public Interface IWebFileTransferManager
        
        ''' <summary>
        ''' UploadFile pairs its own UploadFileRequest and UploadFileResponse types, and its Action
        ''' is the bare name UploadFile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="UploadFile", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager/IWebFileTransf"& _ 
            "erManager/UploadFileResponse")>  _
        Function UploadFile(ByVal request As UploadFileRequest) As UploadFileResponse
        
        ''' <summary>
        ''' DownloadFile returns the file content as a byte array inside a single response message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="DownloadFile", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebFileTransferManager/IWebFileTra"& _ 
            "nsferManager/DownloadFileResponse")>  _
        Function DownloadFile(ByVal request As FileIdRequest) As IWebResponseOf_ArrayOfByte
    End Interface
    
    ''' <summary>
    ''' WebSVNControlClient implements this contract, and ClientBase uses its ConfigurationName to
    ''' find the endpoint in configuration.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl", ConfigurationName:="IWebCF.IWebSVNControl")>  _
    Public Interface IWebSVNControl
        
        ''' <summary>
        ''' The request carries a TabModuleId, and the reply is a list of strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="RequestSVNModuleUpdate", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl/IWebSVNCon"& _ 
            "trol/RequestSVNModuleUpdateResponse")>  _
        Function RequestSVNModuleUpdate(ByVal request As SVNModuleUpdateRequest) As IWebResponseOf_ListOf_String
        
        ''' <summary>
        ''' The request has only the authentication header, and the reply lists SVNConfigInstance
        ''' items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetSVNModuleConfigs", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebSVNControl/IWebSVNCon"& _ 
            "trol/GetSVNModuleConfigsResponse")>  _
        Function GetSVNModuleConfigs(ByVal request As IWebRequest2) As IWebResponseOf_ListOf_SVNConfigInstance
    End Interface
    
    ''' <summary>
    ''' WebUserManagerClient implements this contract, and its ConfigurationName
    ''' IWebCF.IWebUserManager is the key for endpoint lookup.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager", ConfigurationName:="IWebCF.IWebUserManager")>  _
    Public Interface IWebUserManager
        
        ''' <summary>
        ''' The string parameter goes in IWebRequestOf_String1, and the reply wraps a single
        ''' UserInfoDataContract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="GetUser", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager/IWebUserManager/G"& _ 
            "etUserResponse")>  _
        Function GetUser(ByVal request As IWebRequestOf_String1) As IWebResponseOf_UserInfoDataContract
        
        ''' <summary>
        ''' The reply to CreateUser is a single string carried in IWebResponseOf_String2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="CreateUser", ReplyAction:="http://webservices.DotNetNuke.com/2007/12/IWebUserManager/IWebUserMana"& _ 
            "ger/CreateUserResponse")>  _
        Function CreateUser(ByVal request As CreateUserRequest) As IWebResponseOf_String2
    End Interface
    
End Namespace
