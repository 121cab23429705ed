Imports 学业水平考试模拟
Namespace Global.Session
Module GlobalState

    Public LoginWindow As New 学业水平考试模拟.Form1
    Public ResultWindow As 学业水平考试模拟.Form8
    Public HomeWindow As 学业水平考试模拟.shouye
    Public ScreenWindow As 学业水平考试模拟.屏幕
    Public AnswerGrid(,) As Integer
    Public OptionGrid(,) As String
    Public HelpWindow As New 学业水平考试模拟.Form3
    Public FillBlankWindow As New 学业水平考试模拟.tiankong
    Public ConfigWindow As New 学业水平考试模拟.Form2
    Public AboutWindow As New 学业水平考试模拟.Form6
    Public CurrentSelection As String = ""
    Public SelectedChapter As String = ""
    Public ElectiveModuleName As String = "无选修模块"
    Public ExamDataSet As New DataSet
    Public ScoreList() As Integer
    Public PendingAnswer As String = ""
    Public LastInput As String = ""
    ''' <summary>
    ''' Set once when the module initialises, so both database paths below follow the working
    ''' directory at that moment.
    ''' </summary>
    Public AppDirectory As String = Environment.CurrentDirectory
    ''' <summary>
    ''' Jet OLE DB connection to the da.wb file in that directory; the connection object is only
    ''' constructed here, not opened.
    ''' </summary>
    Public BankConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AppDirectory & "/da.wb"
    Public BankConnection As New OleDb.OleDbConnection(BankConnectionString)
    Public UserName As String = ""
    Public UserPassword As String = ""
    Public UserToken As String = ""
    Public StudentName As String = ""
    Public ExamCode As String = ""
    Public ClassName As String = ""
    Public LoginStatus As String = "未登陆"
    Public SessionId As String = ""
    Public ServerAddress As String = ""
    Public LastError As String = ""
    Public DefaultPin As String = "123"
    Public ScoreTotal As Integer = 0
    ''' <summary>
    ''' ParseFormOpen and ActiveParseForm are kept by jiexi: a loading jiexi closes the registered
    ''' form and replaces it, and disposal clears the flag.
    ''' </summary>
    Public ParseFormOpen As Boolean = False
    Public ActiveParseForm As New 学业水平考试模拟.jiexi
    Public UserConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AppDirectory & "/tmlj.wb"
    Public UserConnection As New OleDb.OleDbConnection(UserConnectionString)

    Public Sub RunSingleInstance()
        Dim mObj As Threading.Mutex
        Dim noRun As Boolean
        ' Requests initial ownership of a named mutex; noRun comes back False when the mutex
        ' already existed, meaning another instance holds it, and the method then only shows the
        ' warning.
        mObj = New Threading.Mutex(True, "xyspksmn", noRun)
        If noRun = False Then
            MessageBox.Show("已经一个实例的本程序正在运行。")
            Exit Sub
        End If
        Dim kkk As New 学业水平考试模拟.shouye
        ' The mutex is released when this home window closes, letting a later launch acquire it.
        AddHandler kkk.FormClosed, Sub(s, e) mObj.ReleaseMutex()
        kkk.Show()

    End Sub

End Module
End Namespace
