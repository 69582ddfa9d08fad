' Menu and button handlers on the main form that open report, cash-count and settings dialogs only
' for users with a high enough level, and fill those dialogs from the MySQL connection DBCon. Each
' gated handler copies nivel.Text into nivelusu and calls SHOWacceso with a section number. It
' then reads the required level from nacceso through Val into Nivelmin and opens the dialog only
' when nivelusu is at least Nivelmin. Settings read with recuperar_configuracion are left in
' tvalor, and the handlers compare that value with "1" to set checkboxes. Loaders run before
' ShowDialog because the dialogs show whatever their controls already hold.
Imports System.Management
Imports MySQLDriverCS
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds form8.Combo1 so that index 0 is always the prompt entry, followed by one entry per
    ''' row of articulos. If the query fails, only the prompt remains and no item is selected.
    ''' </summary>
    Public Sub llenararticulos()
        form8.Combo1.Items.Clear()
        form8.Combo1.Items.Add("Escoga Articulo")
        Dim myDataReader As IDataReader
        Dim myCommand As New MySQLCommand()
        myCommand.Connection = DBCon
        myCommand.CommandText = "SELECT id,nombre FROM articulos"

        Try
            myDataReader = myCommand.ExecuteReader()
        Catch error1 As Exception
            MsgBox("Error")
            Exit Sub
        End Try

        While myDataReader.Read()
            ' Entries are id and name joined by " - ", so id 7 named "Cafe" becomes "7 - Cafe".
            form8.Combo1.Items.Add(myDataReader.Item("id") & " - " & myDataReader.Item("nombre"))
        End While

        myDataReader.Close()

        myDataReader = Nothing

        ' Selecting index 0 shows the prompt rather than an article when the dialog opens.
        form8.Combo1.SelectedIndex = 0

    End Sub


    ''' <summary>
    ''' Section 13 gates this search, the article and payment-type searches, and Servicios, so
    ''' changing its level affects all four menus.
    ''' </summary>
    Private Sub BusquedaVentasPorEmpleadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BusquedaVentasPorEmpleadoToolStripMenuItem.Click

        nivelusu = nivel.Text

        SHOWacceso(13)
        Nivelmin = Val(nacceso)

        ' For example, a user at level 3 against a required level of 2 gets the dialog, while a
        ' user at level 1 gets the message.
        If nivelusu >= Nivelmin Then

            llenarempleados()
            form6.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")

        End If
    End Sub

    Private Sub BusquedaVentasPorArticuloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BusquedaVentasPorArticuloToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(13)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then

            llenararticulos()
            form8.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If

    End Sub

    Private Sub BusquedaVentasPorTipoDeCobroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BusquedaVentasPorTipoDeCobroToolStripMenuItem.Click
        nivelusu = nivel.Text

        SHOWacceso(13)
        Nivelmin = Val(nacceso)

        If nivelusu >= Nivelmin Then


            form16.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")

        End If

    End Sub


    ''' <summary>
    ''' Totals the arqueos table into form23, using its text boxes as accumulators. For each row it
    ''' reads the current text back with CDbl, adds the column value and writes the sum back.
    ''' nventas counts rows, and the other boxes sum columns.
    ''' </summary>
    Sub SHOWarqueosDATA()
        Dim myDataReader As IDataReader
        Dim myCommand As MySQLCommand
        ' Resetting to "0" keeps a reopened dialog from adding onto the previous totals and gives
        ' CDbl a number to parse on the first row.
        form23.nventas.Text = "0"
        form23.tmetalico.Text = "0"
        form23.ttc.Text = "0"
        form23.tpr.Text = "0"
        form23.tpc.Text = "0"
        form23.tpromo.Text = "0"
        myCommand = New MySQLCommand()
        myCommand.Connection = DBCon
        myCommand.CommandText = "SELECT * FROM arqueos"


        Try
            myDataReader = myCommand.ExecuteReader()
        Catch error1 As Exception
            MsgBox("Error")
            Exit Sub
        End Try

        While myDataReader.Read()
            ' Two rows with ventas_metalico of 10.5 and 4 leave tmetalico showing 14.5.
            form23.tmetalico.Text = CDbl(form23.tmetalico.Text) + CDbl(myDataReader.Item("ventas_metalico"))
            form23.ttc.Text = CDbl(form23.ttc.Text) + CDbl(myDataReader.Item("ventas_tarjeta"))
            form23.tpr.Text = CDbl(form23.tpr.Text) + CDbl(myDataReader.Item("puntos_regalado"))
            form23.tpc.Text = CDbl(form23.tpc.Text) + CDbl(myDataReader.Item("puntos_restados"))
            form23.tpromo.Text = CDbl(form23.tpromo.Text) + CDbl(myDataReader.Item("Tarjetas_promocion_utilizadas"))
            form23.nventas.Text = Val(form23.nventas.Text) + 1

        End While

        myDataReader.Close()
        myDataReader = Nothing
    End Sub

    Private Sub ArqueosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArqueosToolStripMenuItem.Click

        nivelusu = nivel.Text

        SHOWacceso(14)
        Nivelmin = Val(nacceso)

        If nivelusu >= Nivelmin Then

            ' Setting 13 is the same one that OpcionesToolStripMenuItem_Click shows as
            ' form22.Check2.
            recuperar_configuracion(13)

            If tvalor = "1" Then form23.CheckBox1.Checked = True Else form23.CheckBox1.Checked = False  ' arqueos ; controlamos los decimales

            ' The grid is filled first and the totals afterwards. Both read the full arqueos
            ' table.
            showarqueos()

            SHOWarqueosDATA()
            form23.ShowDialog()

        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If


    End Sub

    ''' <summary>
    ''' Loads all of arqueos into a DataSet and binds its first table's DefaultView to
    ''' form23.DataGrid1. On failure it shows Err.Description and leaves the grid unchanged.
    ''' </summary>
    Private Sub showarqueos()
        Dim myCommand2 As New MySQLCommand()
        myCommand2.Connection = DBCon
        myCommand2.CommandText = "SELECT * FROM arqueos"
        myCommand2.CommandType = CommandType.Text

        myCommand2.Connection = DBCon

        Dim myData As New MySQLDataAdapter(myCommand2)
        Dim myDataSet As New DataSet()

        Try
            myData.Fill(myDataSet)
            form23.DataGrid1.DataSource = myDataSet.Tables(0).DefaultView
        Catch
            MsgBox("Error " & Err.Description)
        End Try

    End Sub


    Private Sub ServiciosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiciosToolStripMenuItem.Click
        nivelusu = nivel.Text

        SHOWacceso(13)
        Nivelmin = Val(nacceso)

        If nivelusu >= Nivelmin Then
            form18.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If

    End Sub

    ''' <summary>
    ''' Settings 6, 7 and 10 are mapped onto forma's check1, check2 and check3.
    ''' </summary>
    Private Sub AccesosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccesosToolStripMenuItem.Click

        nivelusu = nivel.Text

        SHOWacceso(15)
        Nivelmin = Val(nacceso)

        If nivelusu >= Nivelmin Then

            recuperar_configuracion(6)

            If tvalor = "1" Then forma.check1.Checked = True Else forma.check1.Checked = False

            recuperar_configuracion(7)
            If tvalor = "1" Then
                forma.check2.Checked = True
                ' Button2 is enabled only here. When setting 7 is not "1", Button2 keeps whatever
                ' Enabled state it already had.
                forma.Button2.Enabled = True
            Else
                forma.check2.Checked = False
            End If

            recuperar_configuracion(10)
            If tvalor = "1" Then forma.check3.Checked = True Else forma.check3.Checked = False

            forma.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If


    End Sub

    Private Sub OpcionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpcionesToolStripMenuItem.Click

        nivelusu = nivel.Text
        SHOWacceso(16)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            recuperar_configuracion(12)

            If tvalor = "1" Then form22.Check1.Checked = True Else form22.Check1.Checked = False
            recuperar_configuracion(13)

            If tvalor = "1" Then form22.Check2.Checked = True Else form22.Check2.Checked = False
            form22.ShowDialog()

        Else
            MsgBox("No dispone de suficiente nivel de usuario")

        End If

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        formap.comprobacion_huella()
        formap.ShowDialog()
    End Sub

    ''' <summary>
    ''' Loads the services grid, company data and delays, then calls cargar_todo, so form3 is
    ''' complete before it is shown modally.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        SHOWGRIDservicios()
        showempresaventa()
        retrasos()
        form3.cargar_todo()
        form3.ShowDialog()
    End Sub

    Private Sub nivel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nivel.Click


    End Sub


    Private Sub nivel_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nivel.TextChanged
        ' Keeps nivelusu in step with the label, although every gated handler also reassigns it
        ' before checking.
        nivelusu = nivel.Text
    End Sub

    ''' <summary>
    ''' End stops the application at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        End
    End Sub

End Class
