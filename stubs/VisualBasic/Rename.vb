' Stand-in for one member of Mono's Visual Basic run-time that fails here: Rename. On Windows
' "c:\KS" and "c:\ks" name one folder, and Form8's Rename("c:\KS", "c:\ks") only changes its
' letter case; Mono, where paths are case-sensitive, throws FileNotFoundException. Compiled into
' 学业水平考试模拟, where calls to Rename bind to it; anything else is handed to the run-time's Rename.
Module FileSystemStandIn

    Public Sub Rename(ByVal OldPath As String, ByVal NewPath As String)
        If String.Equals(OldPath, NewPath, StringComparison.OrdinalIgnoreCase) AndAlso (IO.Directory.Exists(NewPath) OrElse IO.File.Exists(NewPath)) Then Return
        Microsoft.VisualBasic.FileSystem.Rename(OldPath, NewPath)
    End Sub

End Module
