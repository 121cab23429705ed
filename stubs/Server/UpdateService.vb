' Stand-in for the update server's service zxsjcx: 二进制传递 answers the bytes of a file of the
' folder it serves. Names come as "name" or "\sub\name".
<ServiceContract(Name:="zxsjcx", [Namespace]:="http://tempuri.org/")>
Public Interface zxsjcx
    <OperationContract(Action:="http://tempuri.org/zxsjcx/二进制传递", ReplyAction:="http://tempuri.org/zxsjcx/二进制传递Response")>
    Function 二进制传递(文件名 As String) As Byte()
End Interface

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, IncludeExceptionDetailInFaults:=True)>
Public Class UpdateService
    Implements zxsjcx

    Public Shared Folder As String

    Public Function 二进制传递(文件名 As String) As Byte() Implements zxsjcx.二进制传递
        Dim parts = 文件名.Split({"\"c, "/"c}, StringSplitOptions.RemoveEmptyEntries)
        Return File.ReadAllBytes(Path.Combine({Folder}.Concat(parts).ToArray()))
    End Function

End Class
