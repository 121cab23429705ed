Imports 学业水平考试模拟
Namespace Global.Cryptography2
Module XorTextHelper

    ''' <summary>
    ''' Pairs each character of str with the key character at the same position, XORs their
    ''' character codes and joins the results, so a second pass with the same key restores the
    ''' input.
    ''' </summary>
    Public Function XorStrings(ByVal str As String, ByVal key As String)
        Dim e(Len(str) - 1) As String
        ' Doubles key until it is longer than str, e.g. str of length 5 with key "ab" grows to
        ' "abababab".
        While Len(key) <= Len(str)
            key = key + key
        End While
        Dim d(Len(key) - 1) As String
        For i As Integer = 0 To Len(str) - 1
            d(i) = Mid(key, i + 1, 1)
        Next
        For a As Integer = 0 To Len(str) - 1
            e(a) = AscW(d(a)) Xor AscW(Mid(str, a + 1, 1))
            e(a) = ChrW(e(a))
        Next
        XorStrings = Join(e, "")
    End Function
    Public Simulator As New 学业水平考试模拟.falsh

End Module
End Namespace
