Imports System.Threading
Imports 在线升级.shengji
Public Class Form1
    ''' <summary>
    ''' Worker thread that runs 升级; Form1_Load starts it, and from 升级 control passes to 下载文件 and
    ''' then 复制文件 only while each stage succeeds.
    ''' </summary>
    Dim 升级线程 As New Thread(AddressOf 升级)
    ''' <summary>
    ''' The worker thread cannot touch controls, so every label and progress-bar update goes through
    ''' these delegates with Me.Invoke.
    ''' </summary>
    Public Delegate Sub 状态(ByVal x As String) '声明一个委托
    Public Delegate Sub 进度条(ByVal max As Integer, ByVal value As Integer)
    Dim 改变状态 As New 状态(AddressOf 状态改变)
    ''' <summary>
    ''' Update table indexed (column, row), with rows from 1 up. Column 1 is the file name, 2 the
    ''' path, 3 the server checksum, 4 the local checksum, and 5 is "1" when the file must be
    ''' fetched or "0" when it can be skipped.
    ''' </summary>
    Dim shengji(,) As String
    Dim shu As New zxsjcxClient
    Dim 改变进度条 As New 进度条(AddressOf 进度条改变)
    ''' <summary>
    ''' First row that 下载文件 fetches. It is 1 on a fresh run, or the row number saved in the resume
    ''' file when an earlier run stopped.
    ''' </summary>
    Dim 升级续传 As Integer = 1

    Sub 进度条改变(ByVal max As Integer, ByVal value As Integer)
        ' An Integer compared with Nothing is compared with 0, so passing 0 leaves that setting
        ' unchanged. For example, Invoke(改变进度条, 0, 5) moves only the value.
        If Not max = Nothing Then
            Me.ProgressBar1.Maximum = max
        End If
        If Not value = Nothing Then
            Me.ProgressBar1.Value = value
        End If
    End Sub

    Sub 状态改变(ByVal x As String)
        Me.Label1.Text = x
    End Sub

    Sub 续传()
        Dim neirong As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\update\断点续传.wb")
        Dim shan As String() = Split(neirong, vbNewLine)
        ReDim shengji(7, shan.Length - 1)
        Dim i As Integer = 1
        Dim jiang As String()
        Dim j As Integer
        Do While i <= shan.Length - 1
            jiang = Split(shan(i), "&")
            j = 0
            Do
                shengji(j, i) = jiang(j)
                j += 1
            Loop While j <= 7
            i += 1
        Loop
    End Sub

    Sub 升级()

        Try

            ' When a resume file exists, its number is kept and the server configuration already
            ' saved as fwq.wb is reused instead of downloaded again.
            If IO.File.Exists(Application.StartupPath & "\update\断点续传.wb") = True Then
                升级续传 = Val(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\update\断点续传.wb"))
            Else
                升级续传 = 1
                Me.Invoke(改变状态, "正在下载服务器配置")
                Dim shuju() As Byte = shu.二进制传递("配置.wb")

                If IO.Directory.Exists(Application.StartupPath & "\update") = False Then
                    IO.Directory.CreateDirectory(Application.StartupPath & "\update")
                End If

                If IO.File.Exists(Application.StartupPath & "\update\fwq.wb") = True Then
                    IO.File.Delete(Application.StartupPath & "\update\fwq.wb")
                End If

                ' The bytes go straight to BaseStream, so no text encoding is applied to the
                ' downloaded file.
                Dim up As New IO.StreamWriter(Application.StartupPath & "\update\fwq.wb")
                With up
                    .BaseStream.Write(shuju, 0, shuju.Length)
                    .Close()
                    .Dispose()
                End With

                Me.Invoke(改变状态, "服务器配置下载完毕,正在分析")

            End If

            '----------------------👇分析下载好的配置--------------------------
            Dim wenben As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\update\fwq.wb")
            Dim hang As String() = Split(wenben, vbNewLine)
            ReDim shengji(7, hang.Length - 1)
            Dim e As Integer = 1
            Dim lie As String()
            Do While e <= hang.Length - 1
                lie = Split(hang(e), "&")
                If Not lie.Length = 3 Then
                    Me.Invoke(改变状态, "抱歉，服务器数据已被破坏，已经停止升级，请改日再试。")
                    Exit Sub
                End If

                shengji(1, e) = lie(1) '文件名字
                shengji(2, e) = lie(0) '文件路径
                shengji(3, e) = lie(2) '文件校验码
                ' Every file starts as needing download until the comparison below finds a
                ' matching checksum.
                shengji(5, e) = "1"
                e += 1
            Loop
            '-----------------------👆分析服务器配置完毕👆-----------------------
            Me.Invoke(改变状态, "服务器数据分析完毕，正在对比本地文件")


            ' For each server row, all local config lines are scanned. A line with the same name
            ' stores its checksum in column 4, and an equal checksum marks the row "0". Names
            ' absent locally stay "1".
            If IO.File.Exists(Application.StartupPath & ("\update\配置.wb")) = True Then
                Dim aa As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\update\配置.wb")
                Dim bb As String() = Split(aa, vbNewLine)
                Dim cc As Integer
                Dim dd As String()
                Dim ee As Integer
                For cc = 1 To shengji.GetLength(1) - 1
                    For ee = 0 To bb.Length - 1
                        dd = Split(bb(ee), "&")
                        If dd.Length = 3 Then
                            If shengji(1, cc) = dd(1) Then
                                shengji(4, cc) = dd(2)
                                If shengji(3, cc) = shengji(4, cc) Then
                                    shengji(5, cc) = "0"
                                End If
                            End If
                        End If
                    Next
                Next
            End If

        Catch ex As Exception
            ' Returning here means 下载文件 is never reached, so nothing is downloaded after a failure
            ' to read or compare configurations.
            Me.Invoke(改变状态, "连接服务器出错，可能网络不通或服务器异常。请择日再试。")
            Return
        End Try

        下载文件()

    End Sub

    Sub 下载文件()

        Try

            Dim kk As Integer = 0
            ' The bar maximum is the number of file rows, and later calls move only its value.
            Me.Invoke(改变进度条, shengji.GetLength(1) - 1, 0)

            For kk = 升级续传 To shengji.GetLength(1) - 1

                Me.Invoke(改变状态, "正在验证下载 " & shengji(1, kk))
                If shengji(5, kk) = "1" Then

                    ' The row number is saved before the download, so a crash mid-file makes the
                    ' next run restart from this same row.
                    My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\update\断点续传.wb", kk, False)

                    Dim shuju() As Byte
                    ' A path beginning with "\" is sent to the server together with the name, and
                    ' any other path sends only the name.
                    If Mid(shengji(2, kk), 1, 1) = "\" Then
                        shuju = shu.二进制传递(shengji(2, kk) & shengji(1, kk))
                    Else
                        shuju = shu.二进制传递(shengji(1, kk))
                    End If
                    ' Each file is staged as update\<row>.wb, for example row 3 becomes
                    ' update\3.wb, and 复制文件 finds it under that name.
                    Dim up As New IO.StreamWriter(Application.StartupPath & "\update\" & kk & ".wb")
                    With up
                        .BaseStream.Write(shuju, 0, shuju.Length)
                        .Close()
                        .Dispose()
                    End With
                    Me.Invoke(改变进度条, 0, kk)
                End If

            Next
            Me.Invoke(改变状态, "文件全部下载完毕")
        Catch ex As Exception
            Me.Invoke(改变状态, "文件下载出错，可能服务器繁忙。")
            Return
        End Try

        复制文件()

    End Sub


    Sub 复制文件()
        Try
            Dim kk As Integer
            ' All rows from 1 are copied, including those fetched by an earlier interrupted run,
            ' because their staged files are still in update.
            For kk = 1 To shengji.GetLength(1) - 1
                If shengji(5, kk) = "1" Then
                    Me.Invoke(改变状态, "正在验证并复制" & shengji(1, kk))
                    Me.Invoke(改变进度条, 0, kk)

                    Dim qian As String = Mid(shengji(2, kk), 1, 1)

                    ' The first path character chooses the target. "\" means a folder under the
                    ' startup directory, created if missing. "m" means the startup directory
                    ' itself. Anything else is used as the path as given.
                    If qian = "\" Then
                        If IO.Directory.Exists(Application.StartupPath & shengji(2, kk)) = False Then
                            IO.Directory.CreateDirectory(Application.StartupPath & shengji(2, kk))
                        End If

                        IO.File.Copy(Application.StartupPath & "\update\" & kk & ".wb", Application.StartupPath & shengji(2, kk) & shengji(1, kk), True)
                    ElseIf qian = "m" Then
                        IO.File.Copy(Application.StartupPath & "\update\" & kk & ".wb", Application.StartupPath & "\" & shengji(1, kk), True)
                    Else
                        IO.File.Copy(Application.StartupPath & "\update\" & kk & ".wb", shengji(2, kk) & shengji(1, kk), True)
                    End If

                End If
            Next

            Dim i As Integer
            For i = 1 To shengji.GetLength(1) - 1
                If IO.File.Exists(Application.StartupPath & "\update\" & i & ".wb") Then
                    IO.File.Delete(Application.StartupPath & "\update\" & i & ".wb")
                End If
            Next

            ' The resume file is removed, and fwq.wb replaces 配置.wb, only after every copy has
            ' succeeded. The next run then compares against the new checksums, while a failed copy
            ' leaves the resume state in place.
            IO.File.Delete(Application.StartupPath & "\update\断点续传.wb")
            IO.File.Copy(Application.StartupPath & "\update\fwq.wb", Application.StartupPath & "\update\配置.wb", True)
            IO.File.Delete(Application.StartupPath & "\update\fwq.wb")
            Me.Invoke(改变进度条, 0, shengji.GetLength(1) - 1)
            Me.Invoke(改变状态, "升级完毕")
        Catch ex As Exception
            ' An overwrite fails when the target file is in use, which this message blames on the
            ' running program.
            Me.Invoke(改变状态, "覆盖文件出错，可能您的三叶草模考程序正在运行，请关闭后再运行本程序，或者关机再试。")
        End Try
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The first four characters of the local configuration are shown as the version. A
            ' missing file is ignored, and the update still starts.
            Dim peizhi As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\update\配置.wb")
            Me.Text = "您现有的版本：" & Mid(peizhi, 1, 4)
        Catch ex As Exception

        End Try


        升级线程.Start()

    End Sub

    Sub 备份()
        Dim kehu As New zxsjcxClient
        ' Fetches one fixed file from the service and writes its raw bytes to a fixed local path.
        Dim shuju() As Byte = kehu.二进制传递("setup_9.6.0.2002h.exe")
        Dim up As New IO.StreamWriter("C:\ks\5er.exe")
        With up
            .BaseStream.Write(shuju, 0, shuju.Length)
            .Close()
            .Dispose()
        End With
        MsgBox("完成")
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Appends one configuration line in the path&name&checksum layout, taking path, name and
        ' checksum from TextBox2, TextBox3 and TextBox4.
        Me.TextBox1.Text = Me.TextBox1.Text & vbNewLine & Me.TextBox2.Text & "&" & Me.TextBox3.Text & "&" & Me.TextBox4.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A relative file name, so it is written to the current directory rather than to the
        ' startup folder's update directory.
        My.Computer.FileSystem.WriteAllText("配置.wb", Me.TextBox1.Text, False)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Here TextBox3 is a directory. Each file in it becomes a line with TextBox2 as path and
        ' TextBox4 as third field.
        Dim di As New IO.DirectoryInfo(Me.TextBox3.Text)
        Dim fi() As IO.FileInfo = di.GetFiles()
        Dim f As IO.FileInfo
        For Each f In fi
            Me.TextBox1.Text = Me.TextBox1.Text & vbNewLine & Me.TextBox2.Text & "&" & f.Name & "&" & Me.TextBox4.Text
        Next
    End Sub
End Class
