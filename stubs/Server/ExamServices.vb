' Stand-in for the exam site's two services (the program's ServiceReference3 and ServiceReference2).
' The sign-in and licence side is not rebuilt: it refuses every account. The data side keeps, in
' memory, the exams it is told about and answers from them. Only the operations the program reaches.

' Sign-in service (ServiceReference3.IService1)
<ServiceContract(Name:="IService1", [Namespace]:="http://tempuri.org/")>
Public Interface ISignIn
    <OperationContract(Action:="http://tempuri.org/IService1/xitong", ReplyAction:="http://tempuri.org/IService1/xitongResponse")>
    Function xitong() As String
    <OperationContract(Action:="http://tempuri.org/IService1/newhedui", ReplyAction:="http://tempuri.org/IService1/newheduiResponse")>
    Function newhedui(账号 As String, 密码 As String, yz As String, 随机码 As String, 电脑码 As String) As String
    <OperationContract(Action:="http://tempuri.org/IService1/newtuichu", ReplyAction:="http://tempuri.org/IService1/newtuichuResponse")>
    Function newtuichu(用户名 As String, mima As String, 随机 As Integer, tcm As String) As Integer
    <OperationContract(Action:="http://tempuri.org/IService1/完善信息", ReplyAction:="http://tempuri.org/IService1/完善信息Response")>
    Function 完善信息(卡号 As String, mima As String, 学校 As String, 邮箱 As String, 姓名 As String, 模块 As Integer) As Integer
End Interface

' Data service (ServiceReference2.IService1)
<ServiceContract(Name:="IService1", [Namespace]:="http://tempuri.org/")>
Public Interface IData
    <OperationContract(Action:="http://tempuri.org/IService1/系统设置", ReplyAction:="http://tempuri.org/IService1/系统设置Response")>
    Function 系统设置(value As Integer) As DataSet
    <OperationContract(Action:="http://tempuri.org/IService1/ceshi", ReplyAction:="http://tempuri.org/IService1/ceshiResponse")>
    Function ceshi(suijishu As String, suijishu1 As String) As String
    <OperationContract(Action:="http://tempuri.org/IService1/记录考试", ReplyAction:="http://tempuri.org/IService1/记录考试Response")>
    Function 记录考试(yz As String, 账号 As String, 套题 As String, 学校 As String, 姓名 As String, 时间 As Integer, 分数 As Integer) As Integer
    <OperationContract(Action:="http://tempuri.org/IService1/传前3", ReplyAction:="http://tempuri.org/IService1/传前3Response")>
    Function 传前3(yz As String, 账号 As String, value As Integer, 学校 As String) As DataSet
End Interface

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class SignInService
    Implements ISignIn

    ''' <summary>The notice: 公告$R%更新时间$R%照片地址$R%授权码, read from 公告.txt beside the stand-in.</summary>
    Public Function xitong() As String Implements ISignIn.xitong
        Return File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "公告.txt")).Trim()
    End Function

    ''' <summary>Refuses: "0", XORed with the account as the client decodes replies.</summary>
    Public Function newhedui(账号 As String, 密码 As String, yz As String, 随机码 As String, 电脑码 As String) As String Implements ISignIn.newhedui
        Dim key = 账号
        If key = "" Then Return "0"
        Do While key.Length <= 1
            key &= key
        Loop
        Return ChrW(AscW(key(0)) Xor AscW("0"c))
    End Function

    Public Function newtuichu(用户名 As String, mima As String, 随机 As Integer, tcm As String) As Integer Implements ISignIn.newtuichu
        Return 0
    End Function

    Public Function 完善信息(卡号 As String, mima As String, 学校 As String, 邮箱 As String, 姓名 As String, 模块 As Integer) As Integer Implements ISignIn.完善信息
        Return 0
    End Function
End Class

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class DataService
    Implements IData

    Private ReadOnly exams As New List(Of (账号 As String, 套题 As String, 学校 As String, 姓名 As String, 时间 As Integer, 分数 As Integer))

    ''' <summary>How many exams were recorded per paper, and 试题记录数, all of them.</summary>
    Public Function 系统设置(value As Integer) As DataSet Implements IData.系统设置
        Dim table As New DataTable("系统设置")
        table.Columns.Add("名称")
        table.Columns.Add("数值", GetType(Integer))
        SyncLock exams
            For Each paper In exams.GroupBy(Function(x) x.套题)
                table.Rows.Add(paper.Key, paper.Count())
            Next
            table.Rows.Add("试题记录数", exams.Count)
        End SyncLock
        Dim result As New DataSet
        result.Tables.Add(table)
        Return result
    End Function

    ''' <summary>The licence token: the licence side refuses every account.</summary>
    Public Function ceshi(suijishu As String, suijishu1 As String) As String Implements IData.ceshi
        Throw New FaultException("未授权")
    End Function

    Public Function 记录考试(yz As String, 账号 As String, 套题 As String, 学校 As String, 姓名 As String, 时间 As Integer, 分数 As Integer) As Integer Implements IData.记录考试
        SyncLock exams
            exams.Add((账号, 套题, 学校, 姓名, 时间, 分数))
        End SyncLock
        Return 0
    End Function

    ''' <summary>The best value exams by score, then by time: the province's (学校 "全省") and the school's.</summary>
    Public Function 传前3(yz As String, 账号 As String, value As Integer, 学校 As String) As DataSet Implements IData.传前3
        Dim table As New DataTable("前三")
        table.Columns.Add("学校")
        table.Columns.Add("名次", GetType(Integer))
        table.Columns.Add("姓名")
        table.Columns.Add("时间", GetType(Integer))
        SyncLock exams
            Dim ranked = exams.OrderByDescending(Function(x) x.分数).ThenBy(Function(x) x.时间).ToList()
            For Each x In ranked.Take(value).Select(Function(e, i) (e, i))
                table.Rows.Add("全省", x.i + 1, x.e.姓名, x.e.时间)
            Next
            For Each x In ranked.Where(Function(e) e.学校 = 学校).Take(value).Select(Function(e, i) (e, i))
                table.Rows.Add(学校, x.i + 1, x.e.姓名, x.e.时间)
            Next
        End SyncLock
        Dim result As New DataSet
        result.Tables.Add(table)
        Return result
    End Function
End Class
