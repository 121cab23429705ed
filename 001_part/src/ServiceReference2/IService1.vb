' Declares a second WCF client contract, bound through the endpoint configured as
' ServiceReference2.IService1, whose operations return strings, integers, byte arrays and DataSet
' objects. Several calls send a yz string and an 账号 string first, followed by numeric or text
' selectors, so callers pass the same pair to each of those operations. DataSet results carry
' their schema with them, so the caller can read the tables without a separate data contract.
Option Strict On
Option Explicit On


Namespace ServiceReference2
    
    ''' <summary>
    ''' Shares the interface name IService1 with the other service references, but the distinct
    ''' namespace and ConfigurationName keep the three proxies apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference2.IService1")>  _
    Public Interface IService1
        
        ''' <summary>
        ''' Non-ASCII operation names are sent unchanged in the Action header and element names, so
        ''' both sides must agree on the exact characters. The file content comes back as one byte
        ''' array, not as a stream.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/二进制传递", ReplyAction:="http://tempuri.org/IService1/二进制传递Response")>  _
        Function 二进制传递(ByVal 文件名 As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/ceshi", ReplyAction:="http://tempuri.org/IService1/ceshiResponse")>  _
        Function ceshi(ByVal suijishu As String, ByVal suijishu1 As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/解析", ReplyAction:="http://tempuri.org/IService1/解析Response")>  _
        Function 解析(ByVal yz As String, ByVal 账号 As String, ByVal 题库 As Integer, ByVal 题号 As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/加入解析", ReplyAction:="http://tempuri.org/IService1/加入解析Response")>  _
        Function 加入解析(ByVal 账号 As String, ByVal 题库 As Integer, ByVal 题号 As Integer, ByVal 地址 As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/系统设置", ReplyAction:="http://tempuri.org/IService1/系统设置Response")>  _
        Function 系统设置(ByVal value As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a DataSet rather than a typed array, so a change to the server's table layout
        ''' reaches the caller only as different columns at run time, with no compile-time check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/最新记录", ReplyAction:="http://tempuri.org/IService1/最新记录Response")>  _
        Function 最新记录(ByVal yz As String, ByVal 账号 As String, ByVal 条数 As Integer, ByVal 页号 As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/传前3", ReplyAction:="http://tempuri.org/IService1/传前3Response")>  _
        Function 传前3(ByVal yz As String, ByVal 账号 As String, ByVal value As Integer, ByVal 学校 As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/记录考试", ReplyAction:="http://tempuri.org/IService1/记录考试Response")>  _
        Function 记录考试(ByVal yz As String, ByVal 账号 As String, ByVal 套题 As String, ByVal 学校 As String, ByVal 姓名 As String, ByVal 时间 As Integer, ByVal 分数 As Integer) As Integer
        
        ''' <summary>
        ''' 题库 is a String here, while 解析 and 加入解析 send it as an Integer. Each signature must keep
        ''' the type the server declares for that operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/载入答题", ReplyAction:="http://tempuri.org/IService1/载入答题Response")>  _
        Function 载入答题(ByVal yz As String, ByVal 账号 As String, ByVal 题库 As String, ByVal 套题 As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/记录试题", ReplyAction:="http://tempuri.org/IService1/记录试题Response")>  _
        Function 记录试题(ByVal yz As String, ByVal 账号 As String, ByVal 题库号 As Integer, ByVal 题号 As Integer, ByVal 得分 As Integer) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/GetData", ReplyAction:="http://tempuri.org/IService1/GetDataResponse")>  _
        Function GetData(ByVal value As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IService1/GetDataUsingDataContract", ReplyAction:="http://tempuri.org/IService1/GetDataUsingDataContractResponse")>  _
        Function GetDataUsingDataContract(ByVal composite As CompositeType) As CompositeType
    End Interface
    
End Namespace
