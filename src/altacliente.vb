''' <summary>
''' Client registration form whose buttons hand work to routines on Form1. The checkbox shows or
''' hides a panel, and three text controls ignore typed characters. The card check joins three text
''' parts into one number and looks it up as used before it looks up the type and the association.
''' The yo flag is set on this form around one Form1 call.
''' </summary>
Public Class altacliente

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged
        If Check1.Checked = True Then
            Panel1.Visible = True
        Else
            Panel1.Visible = False
        End If
    End Sub

    Private Sub local_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles local.KeyPress
        ' Setting KeyChar to Nothing drops each typed character, so typing never changes this
        ' control; tipot and dto work the same way.
        e.KeyChar = Nothing
    End Sub

    Private Sub local_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles local.TextChanged

    End Sub

    Private Sub tipot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tipot.KeyPress
        e.KeyChar = Nothing
    End Sub

    Private Sub tipot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tipot.TextChanged

    End Sub

    Private Sub dto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dto.KeyPress
        e.KeyChar = Nothing
    End Sub

    Private Sub dto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dto.TextChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any runtime error makes execution go on at the next statement, so a failing lookup does
        ' not stop this handler.
        On Error Resume Next
        Dim num_t As String
        Dim z As Boolean
        ' For example, "12", "3" and "45" give "12345".
        num_t = Text3.Text & Text4.Text & Text5.Text
        Call Form1.buscar_TARJETAS_UTILIZADAS_alta(num_t)
        ' Val gives 0 for empty or non-numeric text, so that case counts as unused.
        z = Val(sin_usar.Text) > 0
        If z = True Then
            MsgBox("La tarjeta ya fue utilizada")
            Exit Sub
        Else
            ' With the example parts, the type lookup gets 3 and the association lookup gets 45.
            Call Form1.buscar_tipo_tarjeta_alta(CInt(Val(Text4.Text)))
            Call Form1.buscar_asociacion_local_alta(CInt(Val(Text5.Text)))
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        yo.Text = "0"
        Call Form1.Avehiculos_Click()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' yo reads "0" during the Form1 call and "1" afterwards.
        yo.Text = "0"

        Call Form1.Command4_Click()

        yo.Text = "1"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call Form1.guardaralta_Click()
        ' Disabled after one save, so a second click cannot save again.
        Button3.Enabled = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Hiding keeps the form instance, so its field values stay for the next time it is shown.
        Me.Hide()
    End Sub
End Class
