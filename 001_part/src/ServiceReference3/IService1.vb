' Declares a third WCF client contract, bound through the endpoint configured as
' ServiceReference3.IService1, covering account operations such as denglu, newhedui, newtuichu and
' zhuce. Several of its operations share Action names with ServiceReference1 but carry extra
' parameters, so each proxy fits only the service version it was built against. The account
' operations pair 用户名 or 账号 with a password value.
Option Strict On
Option Explicit On


Namespace ServiceReference3
    
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference3.IService1"), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface IService1
        
        ''' <summary>
        ''' Uses the same Action as hedui in ServiceReference1 but adds a third parameter, qt. A
        ''' message from one proxy sent to the other service therefore lacks or adds that element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/hedui", ReplyAction:="http://tempuri.org/IService1/heduiResponse")>  _
        Function hedui(ByVal 账号 As String, ByVal 密码 As String, ByVal qt As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/newtuichu", ReplyAction:="http://tempuri.org/IService1/newtuichuResponse")>  _
        Function newtuichu(ByVal 用户名 As String, ByVal mima As String, ByVal 随机 As Integer, ByVal tcm As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/newhedui", ReplyAction:="http://tempuri.org/IService1/newheduiResponse")>  _
        Function newhedui(ByVal 账号 As String, ByVal 密码 As String, ByVal yz As String, ByVal 随机码 As String, ByVal 电脑码 As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/完善信息", ReplyAction:="http://tempuri.org/IService1/完善信息Response")>  _
        Function 完善信息(ByVal 卡号 As String, ByVal mima As String, ByVal 学校 As String, ByVal 邮箱 As String, ByVal 姓名 As String, ByVal 模块 As Integer) As Integer
        
        ''' <summary>
        ''' Name gm sets the operation's wire name and Action. ChangePassword can be renamed in
        ''' code, but gm and the parameter names 密码, 用户名 and mima must stay.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Name:="gm", Action:="http://tempuri.org/IService1/gm", ReplyAction:="http://tempuri.org/IService1/gmResponse")>  _
        Function ChangePassword(ByVal 密码 As String, ByVal 用户名 As String, ByVal mima As String) As Integer
        
        ''' <summary>
        ''' 随机码 is an Integer here but a String in newhedui. The two operations are independent on
        ''' the wire, so the caller must convert to the type each one declares.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/denglu", ReplyAction:="http://tempuri.org/IService1/dengluResponse")>  _
        Function denglu(ByVal 用户名 As String, ByVal mima As String, ByVal 随机码 As Integer, ByVal 电脑码 As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/xitong", ReplyAction:="http://tempuri.org/IService1/xitongResponse")>  _
        Function xitong() As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/zhuce", ReplyAction:="http://tempuri.org/IService1/zhuceResponse")>  _
        Function zhuce(ByVal 账号 As String, ByVal 密码 As String, ByVal 学校 As String, ByVal 模块 As Integer, ByVal 身份 As Integer, ByVal 姓名 As String, ByVal 教师 As String) As Integer
        
        ''' <summary>
        ''' chuantu returns the whole payload as one Byte array, so its size is bounded by the
        ''' binding's message size limits in configuration.
        ''' </summary>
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
