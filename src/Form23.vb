''' <summary>
''' Form that exports DataGrid1 through Form1.Exportar, hides itself on Button2, and sends
''' CheckBox1's state as "1" or "0" with 13 to Form1.UPDATE_CONFIGURACION.
''' </summary>
Public Class form23

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Exportar(DataGrid1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hiding instead of closing leaves the form undisposed, so its grid data survives
        ' reopening.
        Me.Hide()
    End Sub

    Private Sub form23_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Dim check As String

        If CheckBox1.Checked Then
            check = "1"
        Else
            check = "0"
        End If

        ' Runs on each CheckedChanged, including changes made from code.
        Form1.UPDATE_CONFIGURACION(check, 13)

    End Sub
End Class
