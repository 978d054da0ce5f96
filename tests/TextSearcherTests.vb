Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' The forms are the program's default instances, and the tests share them and the working folder:
' they run one at a time, and each leaves fresh forms to the next.
Public Class TextSearcherTests
    Implements IDisposable

    Private Shared Sub InFolder(ByVal ParamArray namesAndTexts() As String)
        Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
        For i = 0 To namesAndTexts.Length - 1 Step 2
            File.WriteAllText(namesAndTexts(i), namesAndTexts(i + 1))
        Next
    End Sub

    ' Shell does not wait for cmd, so the list is awaited.
    Private Shared Sub WaitForList(ByVal ParamArray names() As String)
        Dim expected = String.Concat(names.Select(Function(name) name & vbLf))
        Dim limit = Date.Now.AddSeconds(10)
        While Date.Now < limit AndAlso Not (File.Exists("files.txt") AndAlso File.ReadAllText("files.txt") = expected)
            Application.DoEvents()
        End While
        Assert.Equal(expected, File.ReadAllText("files.txt"))
    End Sub

    Private Shared Function Search(ByVal text As String) As String
        Main.txtFound.Text = ""
        Main.txtSearch.Text = text
        Main.btnSearch.PerformClick()
        Return Main.txtFound.Text
    End Function

    <Fact>
    Public Sub StartShowsExtraAndTheButtonListsEachLineHoldingTheText()
        InFolder("a.vb", "Dim word" & vbCrLf & "Dim other" & vbCrLf & "word again", "b.vb", "nothing")
        Main.Show()
        WaitForList() ' Extra, shown with Main, has listed the .java files: none here
        File.WriteAllText("files.txt", "a.vb" & vbCrLf & "b.vb")
        Assert.Equal(vbCrLf & "Found in: a.vb    (line 1)" & vbCrLf & "          Dim word" &
                     vbCrLf & "Found in: a.vb    (line 3)" & vbCrLf & "          word again", Search("word"))
        Assert.Equal("b.vb", Main.txtJavaFiles.Text)
        Assert.Equal("", Search("WORD"))
        Assert.Equal(4, Search("").Split({"Found in:"}, StringSplitOptions.None).Length - 1)
    End Sub

    <Fact>
    Public Sub EachFileTypeOptionListsJustItsFiles()
        InFolder("A.java", "", "B.java", "", "notes.txt", "", "readme.md", "")
        Extra.Show()
        WaitForList("A.java", "B.java") ' shown, Extra checks .java at once
        Extra.opTxt.Checked = True
        WaitForList("notes.txt")
        Extra.opAll.Checked = True
        WaitForList("A.java", "B.java", "notes.txt")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
        Extra.Dispose()
    End Sub
End Class
