' Declares a two-operation file contract: UploadFile sends a RemoteFileInfo, and DownloadFile
' sends a DownloadRequest and returns a RemoteFileInfo, so the same type carries file data in both
' directions.
Namespace ElraDor.IxvibexFileTransferService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="IxvibexFileTransferService.IFileTransferService")>  _
    Public Interface IFileTransferService
        
        ''' <summary>
        ''' This is a Sub, but it is not one-way: it has a ReplyAction, so the caller blocks until
        ''' the service replies, and service faults reach it as exceptions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFileTransferService/UploadFile", ReplyAction:="http://tempuri.org/IFileTransferService/UploadFileResponse")>  _
        Sub UploadFile(ByVal request As ElraDor.IxvibexFileTransferService.RemoteFileInfo)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IFileTransferService/DownloadFile", ReplyAction:="http://tempuri.org/IFileTransferService/DownloadFileResponse")>  _
        Function DownloadFile(ByVal request As ElraDor.IxvibexFileTransferService.DownloadRequest) As ElraDor.IxvibexFileTransferService.RemoteFileInfo
        
    End Interface
    
End Namespace
