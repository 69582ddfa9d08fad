Public Class form6

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Exportar(DataGrid1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hides without disposing the form.
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The code at the start of the entry "id - nombre"; the placeholder gives 0.
        Dim Empleado As String = Val(Combo1.Text)
        Form1.SHOWGRID7e(Empleado)
    End Sub
End Class
