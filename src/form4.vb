''' <summary>
''' Lets the user pick two dates from pop-up calendars and hands them to Form1. Clicking fecha1 or
''' fecha2 shows MC1 or MC2, picking a day writes it into the matching box, and the calendar hides
''' when it loses focus. Button1 sends both box texts to Form1.SHOWGRID7fdh, and Button2 passes
''' DataGrid1 to Form1.Exportar.
''' </summary>
Public Class form4

  Private Sub fecha1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha1.Click
    MC1.Visible = True
  End Sub

  Private Sub fecha1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fecha1.KeyPress
    e.KeyChar = ""
  End Sub

  Private Sub fecha1_SystemColorsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha1.SystemColorsChanged

  End Sub

  Private Sub fecha1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha1.TextChanged

  End Sub

  Private Sub MC1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC1.DateChanged
    ' e.Start is the first day of the selected range, written as a four-digit year, two-digit
    ' month and two-digit day joined by hyphens.
    fecha1.Text = e.Start.ToString("yyyy-MM-dd")
  End Sub

  Private Sub MC1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MC1.LostFocus

    ' Closing on focus loss stops the calendar covering the form once the user moves to another
    ' control.
    MC1.Visible = False
  End Sub

  Private Sub MC2_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC2.DateChanged
    fecha2.Text = e.Start.ToString("yyyy-MM-dd")
  End Sub

  Private Sub fecha2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha2.Click
    MC2.Visible = True
  End Sub

  Private Sub fecha2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fecha2.KeyPress
    e.KeyChar = ""
  End Sub

  Private Sub fecha2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha2.TextChanged

  End Sub

  Private Sub MC2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MC2.LostFocus

    MC2.Visible = False
  End Sub

  Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    Form1.Exportar(Me.DataGrid1)
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    With Me
      ' The texts are passed unchecked, so a box the user never set is sent as it stands.
      Form1.SHOWGRID7fdh(.fecha1.Text, .fecha2.Text)
    End With
  End Sub

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    ' Hide leaves the form undisposed, so the chosen dates remain when it is shown again.
    Me.Hide()
  End Sub
End Class
