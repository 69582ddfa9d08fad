Public Class form6

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Exportar(DataGrid1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hides without disposing the form.
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Holds the list position as text, not the entry itself; with nothing selected it is "-1".
        Dim Empleado As String = Combo1.SelectedIndex
        Form1.SHOWGRID7e(Empleado)
    End Sub
End Class
