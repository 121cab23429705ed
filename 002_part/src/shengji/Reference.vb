Option Strict On
Option Explicit On


Namespace shengji
    
    ''' <summary>
    ''' WCF service contract; ConfigurationName is the contract name an endpoint in the application
    ''' configuration must carry for this client to find it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="shengji.zxsjcx")>  _
    Public Interface zxsjcx
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/zxsjcx/二进制传递", ReplyAction:="http://tempuri.org/zxsjcx/二进制传递Response")>  _
        Function 二进制传递(ByVal 文件名 As String) As Byte()
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class zxsjcxClient
        Inherits System.ServiceModel.ClientBase(Of 在线升级.shengji.zxsjcx)
        Implements 在线升级.shengji.zxsjcx
        
        ''' <summary>
        ''' ClientBase looks up the endpoint for this contract in the application configuration, and
        ''' throws InvalidOperationException if none, or more than one, is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Function 二进制传递(ByVal 文件名 As String) As Byte() Implements 在线升级.shengji.zxsjcx.二进制传递
            ' Each call is one request and reply over the channel, which ClientBase opens on first
            ' use.
            Return MyBase.Channel.二进制传递(文件名)
        End Function
    End Class
End Namespace
