''' <summary>
''' When an option is checked, a hidden cmd dir writes the bare names of matching files in the
''' working directory to files.txt, one per line, for FileSearcher.Read to open in turn.
''' </summary>
Public Class Extra
    Private Sub opJava_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opJava.CheckedChanged
        If opJava.Checked Then
            ' Shell gets no wait argument here, so this handler can return while dir is still
            ' writing files.txt.
            Shell("cmd /c dir *.java /b > files.txt", AppWinStyle.Hide)
        End If
    End Sub

    Private Sub opTxt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opTxt.CheckedChanged
        If opTxt.Checked Then
            ' The redirect makes files.txt before dir runs, so once cmd ends the list loses its own name.
            Shell("cmd /c dir *.txt /b > files.txt", AppWinStyle.Hide, True)
            IO.File.WriteAllLines("files.txt", Array.FindAll(IO.File.ReadAllLines("files.txt"), Function(name) name <> "files.txt"))
        End If
    End Sub

    Private Sub opAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opAll.CheckedChanged
        If opAll.Checked Then
            ' The third argument True waits for cmd to exit, so the filter below reads the
            ' finished list rather than a partial or still-open file.
            Shell("cmd /c dir *.java + *.txt /b > files.txt", AppWinStyle.Hide, True)
            IO.File.WriteAllLines("files.txt", Array.FindAll(IO.File.ReadAllLines("files.txt"), Function(name) name <> "files.txt"))
        End If
    End Sub
End Class
