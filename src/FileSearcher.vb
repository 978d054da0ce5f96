' Searches each file listed in files.txt, which an Extra option must create first, for
' Main.txtSearch's text and appends every matching line with its file and line number to
' Main.txtFound.
Imports System.IO
Public Class FileSearcher
    Public Sub Read()
        Using rdrFile As StreamReader = New StreamReader("files.txt")
        While Not rdrFile.EndOfStream
            Dim strFile As String
            strFile = rdrFile.ReadLine
            Main.txtJavaFiles.Text = strFile
            Using rdr As StreamReader = New StreamReader(Main.txtJavaFiles.Text)
            Dim lineCnt As Integer
            lineCnt = 0
            While Not rdr.EndOfStream
                ' Counting before the read makes the first line number 1.
                lineCnt += 1
                Dim strLine As String
                strLine = rdr.ReadLine
                If (strLine.Contains(Main.txtSearch.Text)) Then
                    Main.txtFound.Text = Main.txtFound.Text & vbCrLf & "Found in: " & Main.txtJavaFiles.Text & "    " & "(line " & lineCnt & ")" & vbCrLf & "          " & strLine
                End If
            End While
            End Using
        End While
        End Using
    End Sub
End Class
