Imports System.ServiceModel

''' <summary>
''' Runs 学业水平考试模拟 in the test process: its data in a folder of its own (the program reads
''' da.wb, tmlj.wb, pz\ and tiku\ from its working folder), the exam-service stand-in on this
''' machine, and every message box it opens answered with OK and recorded.
''' </summary>
Public Module ExamClient
    Public ReadOnly Messages As New List(Of String)
    Private hosts As List(Of ServiceHost)
    Private closer As Timer

    Public Sub Start()
        If hosts Is Nothing Then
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
            Environment.CurrentDirectory = folder
        End If
        If hosts Is Nothing OrElse hosts(0).State <> CommunicationState.Opened Then hosts = Server.Program.Start(Path.GetTempPath())
        Messages.Clear()
        If closer Is Nothing Then
            closer = New Timer With {.Interval = 50}
            AddHandler closer.Tick, AddressOf AnswerMessageBoxes
            closer.Start()
        End If
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim texts = f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                    Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))
                Messages.Add(String.Join("|", texts.Where(Function(s) Not String.IsNullOrEmpty(s))))
                f.DialogResult = DialogResult.OK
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
