Imports MySQLDriverCS
Imports System.Data.OleDb
Imports System.Drawing.Printing


Partial Public Class form3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Drives the sale and service screens and keeps the session, ticket and service counters in
    ''' Form1's configuration slots, which are read through recuperar_configuracion and returned in
    ''' Form1.tvalor. cargar_todo must run before a sale: slots 12 and 13 set the visibility of
    ''' isButton3 and isButton7, and the session (slot 2) and ticket (slot 4) numbers are advanced
    ''' by one when their flags (slots 3 and 5) read 1. For example, slot 2 = "41" with slot 3 = 1
    ''' shows session 42, then writes 42 back and sets slot 3 to 0. Button9 validates the form,
    ''' updates client points, closes the ticket through Form1 and advances the ticket counter.
    ''' Button11 and the grid click handlers fill the frame3 service panel, either for a new service
    ''' or from a stored row of the servicios table. The fields tipo and tipo2 hold the payment mode
    ''' for sales and for services.
    ''' </summary>
    Public Sub cargar_todo()
        Form1.recuperar_configuracion(12)
        If Form1.tvalor = "1" Then
            isButton3.Visible = True
        Else
            isButton3.Visible = False
        End If
        Form1.recuperar_configuracion(13)
        If Form1.tvalor = "1" Then
            isButton7.Visible = True
        Else
            isButton7.Visible = False
        End If
        Label11.Text = Now
        Me.rellenar_combo2()

        option7.Checked = True


        'nsesion
        Form1.recuperar_configuracion(2)

        nusesion = Form1.tvalor
        Form1.recuperar_configuracion(3)
        If (Form1.tvalor = 1) Then
            nsesion.Text = Val(nusesion) + 1
        Else
            nsesion.Text = nusesion
        End If

        'nticket
        Form1.recuperar_configuracion(4)
        nuticket = Form1.tvalor
        Form1.recuperar_configuracion(5)
        If (Form1.tvalor = 1) Then
            nticket.Text = Val(nuticket) + 1
        Else
            nticket.Text = nuticket
        End If

        Form1.UPDATE_CONFIGURACION(nsesion.Text, 2) 'grabar siguiente sesion
        Form1.UPDATE_CONFIGURACION(0, 3)
        Form1.UPDATE_CONFIGURACION(nticket.Text, 4)
        Form1.UPDATE_CONFIGURACION(0, 5)

        option1.Checked = True
        tipo = "Metalico"
        Form1.SHOWDATA5("Metalico")


    End Sub

    Private Sub form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
    ''' <summary>
    ''' Replacing every typed character with Chr(0) blocks typing, so the vehicle can only be picked
    ''' from the list; Combo2 and Combo4 use the same handler body.
    ''' </summary>
    Private Sub Combo3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo3.KeyPress
        e.KeyChar = Chr(0)



    End Sub

    Private Sub Combo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo3.SelectedIndexChanged
        ' nomveh mirrors the chosen vehicle, and the placeholder text shows as a red "(vacio)" so
        ' a missing vehicle is visible before Button9 rejects the sale.
        If Combo3.Text <> "Seleccione vehiculo" Then
            nomveh.Text = Combo3.Text
            nomveh.ForeColor = Color.DarkGreen
        Else
            nomveh.Text = "(vacio)"
            nomveh.ForeColor = Color.Red
        End If


    End Sub

    Private Sub isButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton12.Click

        ' Showing frame4 is this button's only effect.
        frame4.Visible = True


    End Sub

    Private Sub option3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles option3.CheckedChanged
    End Sub

    ''' <summary>
    ''' Resets the service panel without touching codart2; limpiar_servicios clears that field as
    ''' well. Combo4 is set to index 1 only when it has more than one item, so a list with one item
    ''' or none is left as it is.
    ''' </summary>
    Public Sub limpiar_servicios2()
        codemp2.Text = ""
        nemp2.Text = ""
        codcli2.Text = ""
        ncli2.Text = ""
        If Combo4.Items.Count > 1 Then Combo4.SelectedIndex = 1
        Combo5.SelectedIndex = 0
        Combo6.Items.Clear()
        Text9.Text = ""
        Text10.Text = ""
        Text1.Text = ""
        Text11.Text = ""
        nservicio.Text = ""
    End Sub
    ''' <summary>
    ''' The grid handlers call this full reset before loading a record, so the fields of the
    ''' previous record never remain.
    ''' </summary>
    Public Sub limpiar_servicios()
        limpiar_servicios2()
        codart2.Text = ""

    End Sub

    ''' <summary>
    ''' Opens the panel for a new service. The service number comes from slot 8 and is advanced when
    ''' slot 9 reads 1; for example, slot 8 = "15" with flag 1 shows 16, while flag 0 shows 15.
    ''' Unlike cargar_todo, nothing is written back here.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        limpiar_servicios2()
        frame3.Visible = True
        Label63.Text = Now
        option7.Checked = True
        Timer3.Enabled = True
        Form1.recuperar_configuracion(8)
        nuserv.Text = Form1.tvalor
        Form1.recuperar_configuracion(9)
        If Form1.tvalor = 1 Then
            nservicio.Text = Val(nuserv.Text) + 1

        Else
            nservicio.Text = nuserv.Text


        End If
        ' Only regnserv stays enabled for a new service; the grid handlers reverse these four
        ' states when an existing record is loaded.
        regnserv.Enabled = True
        guarser.Enabled = False
        finser.Enabled = False
        aser.Enabled = False


    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Hide keeps the form instance and all of its field values, so reopening it resumes the
        ' same session and ticket numbers.
        Me.Hide()
    End Sub

    Private Sub option7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles option7.CheckedChanged
        ' option6 and option7 both map to "Metalico" and any other state maps to "Puntos". A radio
        ' switch raises CheckedChanged on both the old and the new button, so SHOWDATA7 can run
        ' twice for one change.
        If option7.Checked = True Or option6.Checked = True Then
            tipo2 = "Metalico"
        Else
            tipo2 = "Puntos"
        End If

        Form1.SHOWDATA7(tipo2)
    End Sub

    Private Sub isButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton2.Click
        Dim verify2 As String
        ' Clears the client fields before identification, so codcli stays empty unless
        ' UserIdentify3 fills it; SHOWDATA6 then runs with whatever codcli holds.
        Form1.cmdLoadDB_Click()
        codcli.Text = ""
        ncli.Text = ""
        verify2 = NSDK.NSDK_GetHuella()
        Form1.UserIdentify3(verify2)
        Form1.SHOWDATA6(codcli.Text)

    End Sub

    Private Sub isButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton9.Click
        form14.ShowDialog()

    End Sub

    Private Sub isButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton10.Click

        Dim verify2 As String
        ' Same fingerprint flow as isButton2, but for the service panel's employee fields, using
        ' cmdLoadDB_Click2 and UserIdentify4.
        Form1.cmdLoadDB_Click2()
        codemp2.Text = ""
        nemp2.Text = ""
        verify2 = NSDK.NSDK_GetHuella()
        Form1.UserIdentify4(verify2)

    End Sub

    Private Sub isButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton11.Click
        form15.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same mapping as option7_CheckedChanged.
    ''' </summary>
    Private Sub option6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles option6.CheckedChanged
        If option7.Checked = True Or option6.Checked = True Then
            tipo2 = "Metalico"
        Else
            tipo2 = "Puntos"
        End If

        Form1.SHOWDATA7(tipo2)
    End Sub

    ''' <summary>
    ''' Same mapping as option7_CheckedChanged; checking option8 gives "Puntos" unless option6 or
    ''' option7 is also checked.
    ''' </summary>
    Private Sub option8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles option8.CheckedChanged
        If option7.Checked = True Or option6.Checked = True Then
            tipo2 = "Metalico"
        Else
            tipo2 = "Puntos"
        End If

        Form1.SHOWDATA7(tipo2)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' The checks run in this order: session and ticket, employee, article, client, vehicle.
        ' The first one that fails shows its message, and nothing is written.
        If nsesion.Text = "" Or nticket.Text = "" Then
            MsgBox("Error Sesion o ticket", MsgBoxStyle.OkOnly)

        Else
            If (codemp.Text = "" Or codemp.Text = "----") Then
                MsgBox("Error en la Identificacion de Empleado", MsgBoxStyle.OkOnly)

            Else
                If Combo1.Text = "Seleccione Articulo" Then
                    MsgBox("Seleccione Articulo", MsgBoxStyle.OkOnly)

                    Exit Sub
                Else
                    If (codcli.Text = "" Or codcli.Text = "----") Then
                        MsgBox("Error en la Identificacion de Cliente", MsgBoxStyle.OkOnly)

                    Else

                        If Combo3.Text = "Seleccione vehiculo" Then
                            MsgBox("Seleccione vehiculo", MsgBoxStyle.OkOnly)

                            Exit Sub
                        Else
                            Dim re As String
                            Dim fech, hora As String
                            Dim saldopuntos As String
                            ' In "Puntos" mode the ticket's point cost is taken from the remaining
                            ' points, e.g. 150 - 120 = 30 is stored. A negative result, e.g. 100 -
                            ' 120, aborts the sale before any write. In any other mode the balance
                            ' becomes puntos plus the earned puntosregalo, e.g. 80 + 10 = 90.
                            If tipo = "Puntos" Then
                                saldopuntos = puntosobrantes.Text - costepuntost.Text
                                If saldopuntos < 0 Then
                                    MsgBox("El Cliente no dispone de suficientes puntos", MsgBoxStyle.OkOnly)
                                    Exit Sub
                                End If
                                Form1.act_puntos_usuario(codcli.Text, saldopuntos)
                            Else
                                saldopuntos = CDbl(puntos.Text) + CDbl(puntosregalo.Text)
                                Form1.act_puntos_usuario(codcli.Text, saldopuntos)
                            End If

                            re = "Venta"
                            ' In a custom format "/" is the culture's date separator, so the
                            ' stored date text follows the machine's regional settings.
                            fech = Format(Now, "yyyy/MM/dd")
                            hora = Format(Now, "HH:mm:ss")

                            Form1.cerrar_ticket(nsesion.Text, nticket.Text, fech, hora, codemp.Text, codcli.Text, Combo2.Text, codart.Text, nomveh.Text, tipo, costepuntost.Text, puntosregalo.Text, re, tarjetaventa.Text, localtarjeta.Text, tipotarjeta.Text, costepreciot.Text, dtotarjeta.Text)

                            ' A card use is recorded only when a card discount is present.
                            If Not (dtotarjeta.Text = "") Then
                                Form1.Guardar_tarjeta_utilizada(tarjetaventa.Text, tipo, dtotarjeta.Text, ncli.Text, nemp.Text, fech, hora, nticket.Text, nsesion.Text)
                            End If
                            If option3.Checked = True Then
                                imprimir_ticket()
                            End If

                            ' Slot 5 is set to 1 once the ticket is closed and is cleared only
                            ' after the advanced number is saved. If the program stops in between,
                            ' the next cargar_todo sees the flag and shows the next number; e.g.
                            ' ticket 7 closed leaves slot 4 at 7, and the form loads with 8.
                            Form1.UPDATE_CONFIGURACION(1, 5)

                            ' Clears the sale fields for the next ticket while keeping nsesion, so
                            ' one session spans many tickets. Emptying puntos makes its
                            ' TextChanged handler put "0" back.
                            codemp.Text = ""
                            nemp.Text = ""
                            codcli.Text = ""
                            ncli.Text = ""
                            Combo1.SelectedIndex = 1
                            Combo2.SelectedIndex = 0
                            Combo3.Items.Clear()
                            puntos.Text = ""
                            tarjetaventa.Text = ""
                            dtotarjeta.Text = ""
                            localtarjeta.Text = ""
                            tipotarjeta.Text = ""
                            nticket.Text = Val(nticket.Text) + 1
                            Form1.UPDATE_CONFIGURACION(nticket.Text, 4)
                            Form1.UPDATE_CONFIGURACION(0, 5)
                        End If
                    End If
                End If
            End If
        End If


    End Sub


    Private Sub puntosobrantes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puntosobrantes.Click

    End Sub

    Private Sub puntosobrantes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puntosobrantes.TextChanged
        ' Keeps the field numeric for the subtraction in Button9.
        If puntosobrantes.Text = "" Then
            puntosobrantes.Text = "0"
        End If
    End Sub

    Private Sub puntos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puntos.Click

    End Sub

    Private Sub puntos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puntos.TextChanged
        ' Keeps the field numeric for the sum in Button9.
        If puntos.Text = "" Then
            puntos.Text = "0"
        End If
    End Sub

    Private Sub Combo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo2.Click
        ' Copying the quantity into numart and numart2 fires their TextChanged handlers, which
        ' recompute the money and point totals.
        numart.Text = Combo2.Text
        numart2.Text = Combo2.Text
    End Sub

    Private Sub Combo2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo2.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub Combo2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo2.SelectedIndexChanged
        ' Same copy as Combo2_Click, so the totals follow list selections as well as clicks.
        numart.Text = Combo2.Text
        numart2.Text = Combo2.Text
    End Sub

    Private Sub numart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numart.Click

    End Sub

    Private Sub numart2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numart2.Click

    End Sub

    Private Sub numart_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numart.TextChanged
        ' Works out the line total and the points earned, then applies dtoventa as a percentage.
        ' For example, quantity 3 at costeprecio 5 gives 15, and a 10 discount removes 1.5,
        ' leaving 13.5; with po = 2, puntosregalo becomes 6. A conversion error stops the
        ' calculation midway, leaving the fields set so far.
        Try
            costepreciot.Text = Val(numart.Text) * costeprecio.Text
            puntosregalo.Text = Val(numart.Text) * po.Text
            If Not (dtoventa.Text = "0") Then
                Dim descuento As Double
                descuento = costepreciot.Text * (dtoventa.Text / 100)
                costepreciot.Text = costepreciot.Text - descuento
            Else
            End If

        Catch

        End Try

    End Sub
    Private Sub numart2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numart2.TextChanged
        Try

            ' Point cost of the sale, e.g. quantity 3 at costepuntos 40 gives 120, which Button9
            ' subtracts in "Puntos" mode.
            costepuntost.Text = Val(numart2.Text) * costepuntos.Text
        Catch

        End Try
    End Sub

    Private Sub Combo4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo4.KeyPress
        e.KeyChar = Chr(0)
    End Sub

    Private Sub Combo4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo4.SelectedIndexChanged
        ' Each article change passes the article name to Form1.precioa2.
        Form1.precioa2(Combo4.Text)


    End Sub


    Private Sub DataGrid1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellClick
        ' The panel is cleared first, so a click on the header row (RowIndex -1) leaves it empty.
        ' The ID is read from the first cell of the clicked row.
        limpiar_servicios()
        If e.RowIndex < 0 Then Return
        Dim id As Object = DataGrid1.Rows(e.RowIndex).Cells(0).Value
        Dim conectado As Boolean = True
        Dim connection As New MySQLConnection(New MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)
        Try
            connection.Open()

        Catch ex As MySQLException
            MsgBox(ex.Message)
            conectado = False
        End Try
        ' When the connection fails, the error message is shown and the panel stays cleared.
        If Not conectado Then Exit Sub
        Dim command As New MySQLCommand
        command.Connection = connection
        ' Str gives a positive number a leading space, e.g. 12 becomes " 12" inside the quotes.
        command.CommandText = "SELECT * FROM servicios WHERE `ID`='" & Str(id) & "';"

        command.CommandType = CommandType.Text
        Dim dataReader As IDataReader = command.ExecuteReader()

        ' Each matching row overwrites the fields, so if there were several, the last one's values
        ' remain.
        While dataReader.Read()

            nservicio.Text = dataReader.Item("id")
            Label63.Text = dataReader.Item("fecha") & " " & dataReader.Item("hora")
            codemp2.Text = dataReader.Item("vendedor")
            codcli2.Text = dataReader.Item("cliente")
            ncli2.Text = dataReader.Item("nombre_cliente")
            ' The combo index equals the stored article count, e.g. n_articulos 2 selects the
            ' third entry.
            Combo5.SelectedIndex = Val(dataReader.Item("n_articulos"))
            ' articulo is read in its own Try, so a value that cannot be assigned leaves codart2
            ' empty without stopping the load.
            Try
                codart2.Text = dataReader.Item("articulo")

            Catch
            End Try
            Combo4.Text = dataReader.Item("nombre_articulo")
            Combo6.Text = dataReader.Item("vehiculo")
            tipo2 = dataReader.Item("T_cobro")
            ' Only "Metalico" and "metalico" select option7, and any other value selects option8.
            ' Checking an option fires its handler, which recomputes tipo2 from the radio buttons
            ' and calls SHOWDATA7.
            If tipo2 = "Metalico" Or tipo2 = "metalico" Then
                option7.Checked = True
            Else
                option8.Checked = True
            End If

            Label64.Text = dataReader.Item("importe")
            Label66.Text = dataReader.Item("p_restados")
            Label69.Text = dataReader.Item("p_sumados")

            Text9.Text = dataReader.Item("direccion")
            Text10.Text = dataReader.Item("observaciones")
            Text1.Text = dataReader.Item("telefono")
            Text11.Text = dataReader.Item("empleado")

        End While
        connection.Close()
        frame3.Visible = True

        ' The client search runs only for a real code, not for an empty one or "--".
        If Not codcli2.Text = "" And Not codcli2.Text = "--" Then
            Form1.CodeSearch6(codcli2.Text)
        End If

        ' A loaded record can be saved, finished or acted on, while a new service cannot be
        ' started until Button11 resets the panel.
        guarser.Enabled = True
        finser.Enabled = True
        regnserv.Enabled = False
        aser.Enabled = True

    End Sub


    Private Sub DataGrid1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellContentClick
        ' Same load as DataGrid1_CellClick. A click on a cell's content raises both events, so the
        ' record can be loaded twice for one click.
        limpiar_servicios()
        If e.RowIndex < 0 Then Return
        Dim id As Object = DataGrid1.Rows(e.RowIndex).Cells(0).Value
        Dim conectado As Boolean = True
        Dim connection As New MySQLConnection(New MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)
        Try
            connection.Open()

        Catch ex As MySQLException
            MsgBox(ex.Message)
            conectado = False
        End Try
        If Not conectado Then Exit Sub
        Dim command As New MySQLCommand
        command.Connection = connection
        command.CommandText = "SELECT * FROM servicios WHERE `ID`='" & Str(id) & "';"

        command.CommandType = CommandType.Text
        Dim dataReader As IDataReader = command.ExecuteReader()

        While dataReader.Read()

            nservicio.Text = dataReader.Item("id")
            Label63.Text = dataReader.Item("fecha") & " " & dataReader.Item("hora")
            codemp2.Text = dataReader.Item("vendedor")
            codcli2.Text = dataReader.Item("cliente")
            ncli2.Text = dataReader.Item("nombre_cliente")
            Combo5.SelectedIndex = Val(dataReader.Item("n_articulos"))
            Try
                codart2.Text = dataReader.Item("articulo")

            Catch
            End Try
            Combo4.Text = dataReader.Item("nombre_articulo")
            Combo6.Text = dataReader.Item("vehiculo")
            tipo2 = dataReader.Item("T_cobro")
            If tipo2 = "Metalico" Or tipo2 = "metalico" Then
                option7.Checked = True
            Else
                option8.Checked = True
            End If

            Label64.Text = dataReader.Item("importe")
            Label66.Text = dataReader.Item("p_restados")
            Label69.Text = dataReader.Item("p_sumados")

            Text9.Text = dataReader.Item("direccion")
            Text10.Text = dataReader.Item("observaciones")
            Text1.Text = dataReader.Item("telefono")
            Text11.Text = dataReader.Item("empleado")

        End While
        connection.Close()
        frame3.Visible = True

        If Not codcli2.Text = "" And Not codcli2.Text = "--" Then
            Form1.CodeSearch6(codcli2.Text)
        End If

        guarser.Enabled = True
        finser.Enabled = True
        regnserv.Enabled = False
        aser.Enabled = True

    End Sub

End Class
