Public Class form8


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Call Form1.Exportar(DataGrid1)


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Hides rather than closes, so the grid keeps its rows when shown again.
        Me.Hide()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Passes the code at the start of the entry "id - nombre"; the placeholder gives 0.
        Dim id_art As String = Val(Combo1.Text)

        Call Form1.SHOWGRID7a(id_art)
    End Sub
End Class
