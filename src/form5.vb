Public Class form5

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Both ends are included. A decimal comma is read as a point.
        Form1.SHOWGRID7idh(Val(Replace(importe1.Text, ",", ".")), Val(Replace(importe2.Text, ",", ".")))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Exportar(DataGrid1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
