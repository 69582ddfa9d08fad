''' <summary>
''' Settings panel. Each change to either checkbox writes configuration slot 12 or 13 through
''' Form1.UPDATE_CONFIGURACION, and Button1 calls Form1.showempresa before opening form21.
''' </summary>
Public Class form22

    ''' <summary>Like forma: every change writes the setting as "1" or "0".</summary>
    Private Sub Check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged
        Form1.UPDATE_CONFIGURACION(IIf(Check1.Checked, "1", "0"), 12)
    End Sub

    Private Sub Check2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check2.CheckedChanged
        Form1.UPDATE_CONFIGURACION(IIf(Check2.Checked, "1", "0"), 13)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.showempresa()
        ' ShowDialog blocks here until form21 is hidden, so this panel waits for the company edit
        ' to finish.
        form21.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
