' Stand-in for the COM libraries CDO and ADODB, which Mono has no COM for. Only what jiexi.转存
' calls: CreateMHTMLBody reads the page it is given, and the stream saves it as a single-file
' web archive (MHTML: one MIME part holding the page).
Namespace Global.CDO

    Public Enum CdoMHTMLFlags
        cdoSuppressNone = 0
        cdoSuppressAll = 31
    End Enum

    Public Class Configuration
    End Class

    Public Class Message
        Public Property Configuration As Configuration
        Private archive As String

        Public Sub CreateMHTMLBody(URL As String, Optional Flags As CdoMHTMLFlags = CdoMHTMLFlags.cdoSuppressNone)
            Dim page As Byte()
            Using client As New Net.WebClient
                page = client.DownloadData(URL)
            End Using
            Const Boundary As String = "----=_NextPart_000_0000"
            archive = "MIME-Version: 1.0" & vbCrLf &
                "Content-Type: multipart/related; type=""text/html""; boundary=""" & Boundary & """" & vbCrLf & vbCrLf &
                "--" & Boundary & vbCrLf &
                "Content-Type: text/html" & vbCrLf &
                "Content-Transfer-Encoding: base64" & vbCrLf &
                "Content-Location: " & URL & vbCrLf & vbCrLf &
                Convert.ToBase64String(page, Base64FormattingOptions.InsertLineBreaks) & vbCrLf & vbCrLf &
                "--" & Boundary & "--" & vbCrLf
        End Sub

        Public Function GetStream() As ADODB.Stream
            Return New ADODB.Stream(archive)
        End Function
    End Class

End Namespace

Namespace Global.ADODB

    Public Enum SaveOptionsEnum
        adSaveCreateNotExist = 1
        adSaveCreateOverWrite = 2
    End Enum

    Public Class Stream
        Private ReadOnly content As String

        Friend Sub New(content As String)
            Me.content = content
        End Sub

        Public Sub SaveToFile(FileName As String, Optional Options As SaveOptionsEnum = SaveOptionsEnum.adSaveCreateNotExist)
            If Options = SaveOptionsEnum.adSaveCreateNotExist AndAlso IO.File.Exists(FileName) Then Throw New IO.IOException("file exists: " & FileName)
            IO.File.WriteAllText(FileName, content, Global.System.Text.Encoding.ASCII)
        End Sub
    End Class

End Namespace
