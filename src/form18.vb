''' <summary>
''' Collects a date range in two text boxes that are filled only by picking a day in a paired month
''' calendar, then has Form1 load a grid and its data for that range. Clicking a date box shows its
''' calendar, and picking a day writes the date as yyyy-MM-dd. Leaving the calendar hides it again.
''' Button3 picks which pair of Form1 queries to run from the check boxes, and Button1 hands
''' DataGrid1 to Form1 for export.
''' </summary>
Public Class form18
    Private Sub fecha1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha1.Click
        MC1.Visible = True
    End Sub

    Private Sub fecha1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fecha1.KeyPress
        ' Setting the character to Chr(0) throws away every keystroke, so the text can only come
        ' from MC1_DateChanged in the fixed format.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub fecha1_SystemColorsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha1.SystemColorsChanged

    End Sub

    Private Sub fecha1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha1.TextChanged

    End Sub

    Private Sub MC1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC1.DateChanged
        ' Only the start of the selection is used, written with a four-digit year, month and day
        ' in a fixed order.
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
        ' Keystrokes are dropped here too, so MC2 is the only source of this text.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub fecha2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha2.TextChanged

    End Sub

    Private Sub MC2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MC2.LostFocus
        MC2.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hide rather than Close keeps this form and its chosen dates for the next time it is
        ' shown.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Check3 lists every service; otherwise check4 sends state "2" and any other choice sends "0".
    ''' CDate needs both boxes filled, so without a date in each calendar it asks for them.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If check3.Checked = True Then
            ' In this branch the texts go through unchecked and the state check boxes play no
            ' part.
            Form1.SHOWGRID7STfdh(fecha1.Text, fecha2.Text)
            Form1.SHOWDATA7sTfdh(fecha1.Text, fecha2.Text)
        Else
            Dim estado As String
            If check4.Checked = False Then
                estado = "0"
            Else
                estado = "2"
            End If
            ' check1 is tested last, so it overrides check4: both checked gives "1", only check4
            ' gives "2", and neither gives "0". check2 has no effect.
            If check1.Checked Then estado = "1"
            If fecha1.Text = "" Or fecha2.Text = "" Then MsgBox("Seleccione las fechas") : Exit Sub
            ' The grid call gets parsed dates, while the data call below gets the original
            ' strings.
            Form1.SHOWGRID7sfdh(estado, CDate(fecha1.Text), CDate(fecha2.Text))
            Form1.SHOWDATA7sfdh(estado, fecha1.Text, fecha2.Text)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This exports whatever DataGrid1 holds now; nothing here reloads it first.
        Form1.Exportar(DataGrid1)
    End Sub

    Private Sub check4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check4.CheckedChanged

    End Sub

    Private Sub check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check1.CheckedChanged

    End Sub

    Private Sub check3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check3.CheckedChanged

    End Sub

    Private Sub check2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check2.CheckedChanged

    End Sub
End Class
