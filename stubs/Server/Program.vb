' Stand-in for the program's servers, which can't be had: hosts on this machine the update
' service zxsjcx of 在线升级 (serving the files of a folder) and the exam services of
' 学业水平考试模拟 (ExamServices.vb). Not the real servers' code.
' Start: mono Server.exe <folder to serve> [base address, default http://127.0.0.1:8731/]
Imports System.ServiceModel.Channels

Public Module Program

    Public Function Start(folder As String, Optional baseAddress As String = "http://127.0.0.1:8731/") As List(Of ServiceHost)
        Dim hosts As New List(Of ServiceHost)
        UpdateService.Folder = folder
        hosts.Add(Host(GetType(UpdateService), GetType(zxsjcx), baseAddress & "zxsjcx"))
        hosts.Add(Host(GetType(SignInService), GetType(ISignIn), baseAddress & "Service3"))
        hosts.Add(Host(GetType(DataService), GetType(IData), baseAddress & "Service2"))
        Return hosts
    End Function

    Private Function Host(service As Type, contract As Type, address As String) As ServiceHost
        Dim encoding As New TextMessageEncodingBindingElement(MessageVersion.Soap12WSAddressing10, Text.Encoding.UTF8)
        encoding.ReaderQuotas.MaxArrayLength = Integer.MaxValue
        encoding.ReaderQuotas.MaxStringContentLength = Integer.MaxValue
        Dim transport As New HttpTransportBindingElement With {.MaxReceivedMessageSize = Integer.MaxValue, .MaxBufferSize = Integer.MaxValue}
        Dim h As New ServiceHost(service)
        h.AddServiceEndpoint(contract, New CustomBinding(encoding, transport), address)
        h.Open()
        Return h
    End Function

    Sub Main(args As String())
        Dim folder = If(args.Length > 0, args(0), ".")
        If args.Length > 1 Then Start(folder, args(1)) Else Start(folder)
        Console.WriteLine("serving " & Path.GetFullPath(folder))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
