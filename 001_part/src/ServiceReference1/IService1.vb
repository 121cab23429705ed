' Declares the client-side WCF contract for one remote service. Each method maps to a SOAP
' operation, and a client built for the endpoint named ServiceReference1.IService1 in
' configuration sends its calls through this interface. Option Strict and Option Explicit require
' typed, declared values, so arguments must match the wire types.
Option Strict On
Option Explicit On


Namespace ServiceReference1
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of the client endpoint entry in
    ''' configuration; renaming it here without changing the configuration leaves the endpoint
    ''' unresolved.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference1.IService1")>  _
    Public Interface IService1
        
        ''' <summary>
        ''' Action and ReplyAction must match the server's operation exactly. Parameter names are
        ''' also serialized as message element names, so renaming 用户名 or mima changes the request
        ''' the server sees.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/tuichu", ReplyAction:="http://tempuri.org/IService1/tuichuResponse")>  _
        Function tuichu(ByVal 用户名 As String, ByVal mima As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/denglu", ReplyAction:="http://tempuri.org/IService1/dengluResponse")>  _
        Function denglu(ByVal 用户名 As String, ByVal mima As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/xitong", ReplyAction:="http://tempuri.org/IService1/xitongResponse")>  _
        Function xitong() As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/hedui", ReplyAction:="http://tempuri.org/IService1/heduiResponse")>  _
        Function hedui(ByVal 账号 As String, ByVal 密码 As String) As String
        
        ''' <summary>
        ''' The seven values are sent in this order and read by the server by element name. The
        ''' Integer result comes back as the service returns it, and the caller interprets it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/zhuce", ReplyAction:="http://tempuri.org/IService1/zhuceResponse")>  _
        Function zhuce(ByVal 账号 As String, ByVal 密码 As String, ByVal 学校 As String, ByVal 模块 As Integer, ByVal 身份 As Integer, ByVal 姓名 As String, ByVal 教师 As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/chuantu", ReplyAction:="http://tempuri.org/IService1/chuantuResponse")>  _
        Function chuantu(ByVal value As Integer) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/helloworld", ReplyAction:="http://tempuri.org/IService1/helloworldResponse")>  _
        Function helloworld(ByVal value As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/GetData", ReplyAction:="http://tempuri.org/IService1/GetDataResponse")>  _
        Function GetData(ByVal value As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/GetDataUsingDataContract", ReplyAction:="http://tempuri.org/IService1/GetDataUsingDataContractResponse")>  _
        Function GetDataUsingDataContract(ByVal composite As CompositeType) As CompositeType
    End Interface
    
End Namespace
