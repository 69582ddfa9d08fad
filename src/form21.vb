Public Class form21

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Row 1 of empresa, printed on tickets and service sheets.
        Form1.update_empresa(nempresa.Text, Nif.Text, direccion.Text, Telefono.Text)
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
