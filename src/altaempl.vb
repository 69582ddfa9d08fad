''' <summary>
''' Passes two button clicks to Form1's tomar_huella_empleado and guardaraltae_Click routines; the
''' third button only hides this form.
''' </summary>
Public Class altaempl

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Form1.tomar_huella_empleado()

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Form1.guardaraltae_Click()

    End Sub

    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hide leaves this instance undisposed, so its entered values remain if it is shown again.
        Me.Hide()
    End Sub

End Class
