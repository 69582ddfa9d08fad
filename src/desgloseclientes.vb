''' <summary>
''' Builds a per-client breakdown for a date range picked through two pop-up calendars, then lets
''' the user export it. Clicking fecha1 or fecha2 shows MC1 or MC2, picking a day writes it into the
''' box, and the calendar hides again when it loses focus. Button1 drives the run through Form1: it
''' prepares temporary storage, steps through client codes, hands each code and both date texts to
''' Form1, and clears the temporary storage at the end. The text boxes cod, nom, nvendidos, importe
''' and puntos carry each client's values between those calls.
''' </summary>
Public Class desgloseclientes


    Private Sub fecha1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha1.Click
        MC1.Visible = True
    End Sub
    Private Sub fecha1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fecha1.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub fecha1_SystemColorsChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha1.SystemColorsChanged

    End Sub
    Private Sub fecha1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha1.TextChanged

    End Sub
    Private Sub MC1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC1.DateChanged
        ' Only the first day of the selected range is kept, written as zero-padded year-month-day
        ' text, which Button1 later passes unchanged to Form1.
        Me.fecha1.Text = (e.Start.ToString("yyyy-MM-dd"))
    End Sub
    ''' <summary>
    ''' Pairs with fecha1_Click: the calendar stays visible only until focus moves elsewhere.
    ''' </summary>
    Private Sub MC1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MC1.LostFocus
        MC1.Visible = False
    End Sub
    Private Sub MC2_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC2.DateChanged
        Me.fecha2.Text = (e.Start.ToString("yyyy-MM-dd"))
    End Sub
    Private Sub fecha2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fecha2.Click
        MC2.Visible = True
    End Sub
    Private Sub fecha2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fecha2.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub fecha2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fecha2.TextChanged

    End Sub
    Private Sub MC2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MC2.LostFocus
        MC2.Visible = False
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Double
        Dim cantidad As Double
        Form1.Temporal_desglose_clientes()
        ' Val reads the leading number, so empty or non-numeric text gives 0 and the loop never
        ' runs, while text such as 3.5 gives 3.5 and the loop visits codes 1, 2 and 3.
        cantidad = Val(nart.Text)
        For i = 1 To cantidad
            cod.Text = i
            ' The next line reads nom, nvendidos, importe and puntos only after these two calls
            ' for the current code, so whatever the calls leave in those boxes is what gets stored
            ' for that client.
            Form1.SHOWDATAnombrecli(cod.Text)
            Form1.SHOWDATAdesgloseclientes(cod.Text, fecha1.Text, fecha2.Text)
            Form1.nuevos_datos_desglose_clientes(cod.Text, nom.Text, nvendidos.Text, importe.Text, puntos.Text)
            Form1.SHOWGRIDdesglose_clientes()
        Next
        ' Export becomes available once a full run has finished.
        Button2.Enabled = True
        Form1.borrar_Temporal_desglose_clientes()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Exportar(DataGrid4)
    End Sub
    Private Sub puntos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puntos.TextChanged

    End Sub
    Private Sub importe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles importe.TextChanged

    End Sub

    Private Sub nvendidos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nvendidos.TextChanged

    End Sub

    Private Sub nom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nom.TextChanged

    End Sub

    Private Sub cod_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cod.TextChanged

    End Sub

    Private Sub nart_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nart.TextChanged

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
    Private Sub DataGrid4_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid4.CellContentClick

    End Sub
End Class
