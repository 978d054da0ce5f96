''' <summary>
''' Shows the Extra form whenever this form loads, and starts a new FileSearcher's Read on each
''' search click.
''' </summary>
Public Class Main
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Extra.Show()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim searcher As New FileSearcher
        searcher.Read()
    End Sub
End Class
