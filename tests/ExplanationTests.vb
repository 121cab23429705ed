Imports Session

Public Class ExplanationTests
    Inherits ExamTest

    <Fact>
    Public Sub ExplanationOpensForTheQuestionAndSavesAPageAsAnArchive()
        Dim exam = ExamClient.StartStudy()
        exam.Button4.PerformClick()
        Dim explanation = ExamClient.OpenForm(Of 学业水平考试模拟.jiexi)()
        ' The explanation window registers itself as ActiveParseForm; for the first question
        ' BankNumber and timu are expected to be 0 and 2.
        Assert.Same(explanation, GlobalState.ActiveParseForm)
        Assert.Equal({0, 2}, {explanation.BankNumber, explanation.timu})

        Dim page = Path.Combine(GlobalState.AppDirectory, "解析.htm")
        File.WriteAllText(page, "<html><body>解析</body></html>")
        Dim archive = Path.Combine(GlobalState.AppDirectory, "解析.mht")
        explanation.转存(page, archive)
        Dim saved = File.ReadAllText(archive)
        Assert.StartsWith("MIME-Version: 1.0", saved)
        ' 转存 is expected to write a MIME archive with the page's bytes in Base64; line breaks are
        ' removed before the search because the encoded body may be wrapped.
        Assert.Contains(Convert.ToBase64String(File.ReadAllBytes(page)), saved.Replace(vbCrLf, ""))
        explanation.Close()
    End Sub

End Class
