''' <summary>
''' Searches clients by the text in one box. Button1 passes it to Form1.BUSQUEDA_CLIENTE_NOMBRE,
''' Button2 passes it to Form1.BUSQUEDA_CLIENTE_apellidos, and Button3 hides the form.
''' </summary>
Public Class form19

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.BUSQUEDA_CLIENTE_NOMBRE(nombre.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.BUSQUEDA_CLIENTE_apellidos(nombre.Text)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
    End Sub
End Class
