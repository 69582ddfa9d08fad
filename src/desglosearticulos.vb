''' <summary>
''' Builds a per-article breakdown over a date range by driving Form1. The two date boxes are filled
''' only from the MC1 and MC2 calendars, which appear when their box is clicked and hide again on
''' losing focus. Button1 walks article codes 1 to nart, passing each code with both dates to Form1,
''' then enables Button2, which exports DataGrid4.
''' </summary>
Public Class desglosearticulos
    Dim x As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Temporal_desglose runs once before the loop and borrar_Temporal_desglose once after it,
        ' bracketing every per-code call.
        Form1.Temporal_desglose()

        ' Val returns 0 for empty or non-numeric text, so the body is skipped but the calls around
        ' it still run; nart "3" gives codes 1, 2 and 3.
        For x = 1 To Val(nart.Text)
            cod.Text = x
            Form1.SHOWDATAnombreart(cod.Text)
            Form1.SHOWDATAdesglose(cod.Text, fecha1.Text, fecha2.Text)
            ' nom, nvendidos, importe and puntos are read only after both SHOWDATA calls for the
            ' same code have run.
            Form1.nuevos_datos_desglose(cod.Text, nom.Text, nvendidos.Text, importe.Text, puntos.Text)
            Form1.SHOWGRIDdesglose()
        Next
        Form1.borrar_Temporal_desglose()
        Button2.Enabled = True
    End Sub

    Private Sub fecha1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha1.Click
        MC1.Visible = True
    End Sub

    Private Sub fecha1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fecha1.KeyPress
        ' Typed keys are replaced with a null character, so the text comes from the calendar.
        e.KeyChar = Nothing
    End Sub

    Private Sub fecha1_SystemColorsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha1.SystemColorsChanged

    End Sub

    Private Sub fecha1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha1.TextChanged

    End Sub

    Private Sub MC1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC1.DateChanged
        ' Only the start of the selected range is kept, formatted year-month-day.
        fecha1.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub

    Private Sub MC1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MC1.LostFocus
        MC1.Visible = False
    End Sub

    Private Sub MC2_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC2.DateChanged
        fecha2.Text = e.Start.ToString("yyyy-MM-dd")
    End Sub

    Private Sub fecha2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha2.Click
        MC2.Visible = True
    End Sub

    Private Sub fecha2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fecha2.KeyPress
        e.KeyChar = Nothing
    End Sub

    Private Sub fecha2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha2.TextChanged

    End Sub

    Private Sub MC2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MC2.LostFocus
        MC2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Exportar(DataGrid4)
    End Sub
End Class
