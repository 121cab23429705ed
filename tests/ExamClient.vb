Imports System.ServiceModel

''' <summary>
''' Runs 学业水平考试模拟 in the test process: its data in a folder of its own (the program reads
''' da.wb, tmlj.wb, pz\ and tiku\ from its working folder), the exam-service stand-in on this
''' machine, and every message box it opens answered with OK and recorded.
''' </summary>
Public Module ExamClient
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>What to do when a window of a type opens modally; run from the message loop.</summary>
    Public ReadOnly WhenShown As New Dictionary(Of Type, Action(Of Form))
    ''' <summary>The main window, made once: a second one would close the first login window, which ends the program.</summary>
    Public Main As 学业水平考试模拟.Form8
    Public Login As 学业水平考试模拟.shouye
    ''' <summary>The lab server the program connects to (fuwuqi.wb): the stand-in of stubs/LabServer.</summary>
    Public Lab As LabServer.Lab
    Private closer As Timer

    Public Sub Start()
        StandIn.Open(Path.GetTempPath())
        Messages.Clear()
        WhenShown.Clear()
        If closer Is Nothing Then
            closer = New Timer With {.Interval = 50}
            AddHandler closer.Tick, AddressOf AnswerMessageBoxes
            closer.Start()
        End If
        If Main Is Nothing Then
            Lab = New LabServer.Lab("127.0.0.1", 0)
            Environment.CurrentDirectory = DataFolder(Lab)
            Main = New 学业水平考试模拟.Form8()
            Main.Show()
            Login = OpenForm(Of 学业水平考试模拟.shouye)()
        End If
    End Sub

    ''' <summary>A new working folder holding the program's data, with a fuwuqi.wb that points at the lab server.</summary>
    Public Function DataFolder(lab As LabServer.Lab) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "exam-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim built = AppDomain.CurrentDomain.BaseDirectory
        For Each f In {"da.wb", "tmlj.wb"}
            File.Copy(Path.Combine(built, f), Path.Combine(folder, f))
        Next
        For Each d In {"pz", "tiku"}
            Directory.CreateDirectory(Path.Combine(folder, d))
            For Each f In Directory.GetFiles(Path.Combine(built, d))
                File.Copy(f, Path.Combine(folder, d, Path.GetFileName(f)))
            Next
        Next
        File.WriteAllText(Path.Combine(folder, "fuwuqi.wb"), "127.0.0.1," & lab.Port & ",1")
        Return folder
    End Function

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim texts = f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                    Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))
                Messages.Add(String.Join("|", texts.Where(Function(s) Not String.IsNullOrEmpty(s))))
                f.DialogResult = DialogResult.OK
            ElseIf f.Visible AndAlso f.Modal AndAlso WhenShown.ContainsKey(f.GetType()) Then
                Dim act = WhenShown(f.GetType())
                WhenShown.Remove(f.GetType())
                act(f)
            End If
        Next
    End Sub

    ''' <summary>Pumps the message loop until the condition holds or the time is up.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        Dim until = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    ''' <summary>Logs in as guest, as the login window does, unless that was done.</summary>
    Public Sub LogInAsGuest()
        If Not Login.Visible Then Return
        Login.TextBox1.Text = "guest"
        Login.TextBox2.Text = "x"
        Login.TextBox3.Text = Field(Login, "验证码")
        Click(Login.Label2)
    End Sub

    ''' <summary>Picks the built-in paper in the main window's list.</summary>
    Public Sub PickBuiltInPaper()
        Main.ListView1.Items(0).Selected = True
        Click(Main.ListView1)
    End Sub

    ''' <summary>Logs in as guest, picks the built-in paper and opens it in study mode (学习).</summary>
    Public Function StartStudy() As 学业水平考试模拟.Form1
        LogInAsGuest()
        PickBuiltInPaper()
        Click(Main.PictureBox1)
        Return OpenForm(Of 学业水平考试模拟.Form1)()
    End Function

    ''' <summary>The ExamDataSet row of question n: AnswerGrid row 0 is the table, row 1 the row.</summary>
    Public Function Row(n As Integer) As DataRow
        Return Session.GlobalState.ExamDataSet.Tables(Session.GlobalState.AnswerGrid(0, n)).Rows(Session.GlobalState.AnswerGrid(1, n))
    End Function

    ''' <summary>Clicks a control as the user would: its Click event through OnClick.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>A private field of one of the program's forms.</summary>
    Public Function Field(owner As Object, name As String) As Object
        Return owner.GetType().GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(owner)
    End Function

    Public Function OpenForm(Of T As Form)() As T
        WaitFor(Function() Application.OpenForms.OfType(Of T)().Any(Function(f) f.Visible))
        Return Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Visible)
    End Function

End Module

''' <summary>The servers' stand-in (stubs/Server), hosted in the test process for the whole run.</summary>
Public Module StandIn
    Private hosts As List(Of ServiceHost)

    Public Sub Open(servedFolder As String)
        If hosts Is Nothing Then hosts = Server.Program.Start(servedFolder)
        Server.UpdateService.Folder = servedFolder
    End Sub

    Public Sub Close()
        For Each h In hosts
            h.Close()
        Next
        hosts = Nothing
    End Sub
End Module

''' <summary>
''' Tests of 学业水平考试模拟 start it in their constructor: Mono may run the program's module
''' initialisers (which fix its working folder) as soon as a test method that names them is compiled.
''' </summary>
Public MustInherit Class ExamTest
    Protected Sub New()
        ExamClient.Start()
    End Sub
End Class
