''' <summary>
''' Each time this window becomes visible it has Form1 reload three grids. Button1 and Button2 pass
''' the text boxes to Form1 to create a record, then refresh only the grid that record touches. The
''' numbers are read through Val, so non-numeric text becomes 0. Button3 only hides the window, so
''' the same instance reloads its grids when next shown.
''' </summary>
Public Class Form17

    Private Sub Form17_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            Form1.SHOWGRIDtipos_tarjeta()
            Form1.SHOWGRIDasociacion_local()
            Form1.SHOWGRIDtarjetas_utilizadas()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.crear_tipo_tarjeta(nombre.Text, descuento.Text, Val(numero.Text))
        Form1.SHOWGRIDtipos_tarjeta()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.asociacion_local(nombrel.Text, Val(numerol.Text))
        Form1.SHOWGRIDasociacion_local()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
    End Sub
End Class
