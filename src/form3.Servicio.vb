' Shows, edits and closes services on a form: double-clicking a grid row reads one row of the
' servicios table into the frame3 panel, and that panel's buttons save, cancel or finish the
' service through routines on Form1. All of these actions read the same controls and the
' form-level tipo2 payment type set while loading, so a row must be loaded before they act.
' Quantity changes in Combo5 recompute the amount, points spent and points earned from per-unit
' values. Other buttons close the session with a cash count, look up a card by its composed
' number, or open the comments panel.
Partial Public Class form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the same steps as DataGrid1_CellDoubleClick, so a change to one must also be made to
    ''' the other. The panel is cleared before anything else, so it is empty even when nothing is
    ''' loaded.
    ''' </summary>
    Private Sub DataGrid1_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellContentDoubleClick
        Call limpiar_servicios()
        ' A header row gives RowIndex -1, and nothing is loaded.
        If e.RowIndex < 0 Then
        Else
            ' The first cell holds the service ID used as the key.
            Dim ID = DataGrid1.Rows(e.RowIndex).Cells(0).Value
            Dim corecto As Boolean = True
            ' Server and password are read from Form1's text boxes, so Form1 must hold them before
            ' a row is opened.
            Dim conec As New MySQLDriverCS.MySQLConnection(New MySQLDriverCS.MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)
            Try
                conec.Open()
            Catch ex As MySQLDriverCS.MySQLException
                MsgBox(ex.Message)
                corecto = False
            End Try
            ' When opening fails, the message is shown and the panel stays cleared but is not
            ' shown.
            If Not corecto Then Exit Sub
            Dim comando_servicio As New MySQLDriverCS.MySQLCommand
            comando_servicio.Connection = conec
            ' Val followed by Str turns the cell into a number, and Str puts a space before a
            ' positive value, so ID 42 is sent as ' 42' inside the quotes.
            comando_servicio.CommandText = "SELECT * FROM servicios WHERE `ID`='" & Str(Val(ID)) & "';"
            comando_servicio.CommandType = CommandType.Text

            Dim Reader As System.Data.IDataReader
            Reader = comando_servicio.ExecuteReader()
            ' Each row read overwrites every field, so if more than one row matched, the last one
            ' read stays.
            While (Reader.Read())
                nservicio.Text = Reader.Item("id")
                Label63.Text = Reader.Item("fecha") & " " & Reader.Item("hora")
                codemp2.Text = Reader.Item("vendedor")
                codcli2.Text = Reader.Item("cliente")
                ncli2.Text = Reader.Item("nombre_cliente")
                ' The count picks a list position, not a list text, so n_articulos 3 selects index
                ' 3, and a count past the last item throws. Setting it raises
                ' Combo5_SelectedIndexChanged, whose recomputed totals are then replaced by the
                ' stored importe and points read below.
                Combo5.SelectedIndex = Val(Reader.Item("n_articulos"))
                ' Only this read has its error swallowed, leaving codart2 with whatever text it
                ' had; any other failing column stops the handler.
                Try
                    codart2.Text = Reader.Item("articulo")
                Catch ex As Exception
                    ' ARTICULO ELIMINADO
                End Try
                Combo4.Text = Reader.Item("nombre_articulo")
                Combo6.Text = Reader.Item("vehiculo")
                ' tipo2 stays in the form after loading and is passed on by finish, save and
                ' cancel.
                tipo2 = Reader.Item("T_cobro")
                ' Only the two spellings of Metalico select option7; any other payment type,
                ' Puntos included, selects option8.
                If tipo2 = "Metalico" Or tipo2 = "metalico" Then
                    option7.Checked = True
                Else
                    option8.Checked = True
                End If
                Label64.Text = Reader.Item("importe")
                Label66.Text = Reader.Item("p_restados")
                Label69.Text = Reader.Item("p_sumados")
                Text9.Text = Reader.Item("direccion")
                Text10.Text = Reader.Item("observaciones")
                Text1.Text = Reader.Item("telefono")
                Text11.Text = Reader.Item("empleado")
            End While
            conec.Close()
            frame3.Visible = True
            ' Form1.CodeSearch6 runs only for a client code that is neither empty nor '--'.
            If codcli2.Text <> "" And codcli2.Text <> "--" Then
                'buscar 
                Form1.CodeSearch6(codcli2.Text)
            End If
            ' With a service loaded, save, finish and cancel are enabled and regnserv is not.
            guarser.Enabled = True
            finser.Enabled = True
            regnserv.Enabled = False
            aser.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs for a double-click anywhere in a cell, with the same steps as the content double-click
    ''' handler.
    ''' </summary>
    Private Sub DataGrid1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellDoubleClick
        Call limpiar_servicios()
        If e.RowIndex < 0 Then
        Else
            Dim ID = DataGrid1.Rows(e.RowIndex).Cells(0).Value
            Dim corecto As Boolean = True
            Dim conec As New MySQLDriverCS.MySQLConnection(New MySQLDriverCS.MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)
            Try
                conec.Open()
            Catch ex As MySQLDriverCS.MySQLException
                MsgBox(ex.Message)
                corecto = False
            End Try
            If Not corecto Then Exit Sub
            Dim comando_servicio As New MySQLDriverCS.MySQLCommand
            comando_servicio.Connection = conec
            comando_servicio.CommandText = "SELECT * FROM servicios WHERE `ID`='" & Str(Val(ID)) & "';"
            comando_servicio.CommandType = CommandType.Text

            Dim Reader As System.Data.IDataReader
            Reader = comando_servicio.ExecuteReader()
            While (Reader.Read())
                nservicio.Text = Reader.Item("id")
                Label63.Text = Reader.Item("fecha") & " " & Reader.Item("hora")
                codemp2.Text = Reader.Item("vendedor")
                codcli2.Text = Reader.Item("cliente")
                ncli2.Text = Reader.Item("nombre_cliente")
                Combo5.SelectedIndex = Val(Reader.Item("n_articulos"))
                Try
                    codart2.Text = Reader.Item("articulo")
                Catch ex As Exception
                    ' ARTICULO ELIMINADO
                End Try
                Combo4.Text = Reader.Item("nombre_articulo")
                Combo6.Text = Reader.Item("vehiculo")
                tipo2 = Reader.Item("T_cobro")
                If tipo2 = "Metalico" Or tipo2 = "metalico" Then
                    option7.Checked = True
                Else
                    option8.Checked = True
                End If
                Label64.Text = Reader.Item("importe")
                Label66.Text = Reader.Item("p_restados")
                Label69.Text = Reader.Item("p_sumados")
                Text9.Text = Reader.Item("direccion")
                Text10.Text = Reader.Item("observaciones")
                Text1.Text = Reader.Item("telefono")
                Text11.Text = Reader.Item("empleado")
            End While
            conec.Close()
            frame3.Visible = True
            If codcli2.Text <> "" And codcli2.Text <> "--" Then
                'buscar 
                Form1.CodeSearch6(codcli2.Text)
            End If
            guarser.Enabled = True
            finser.Enabled = True
            regnserv.Enabled = False
            aser.Enabled = True
        End If
    End Sub

    Private Sub Panel7_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel7.Paint

    End Sub

    ''' <summary>
    ''' Closes the panel without saving anything.
    ''' </summary>
    Private Sub isButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton5.Click
        frame3.Visible = False
        Call limpiar_servicios()

    End Sub

    Private Sub aser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aser.Click
        Dim respuesta As Integer = MsgBox("¿ Esta seguro de querer Anular este servicio ?", MsgBoxStyle.OkCancel, _
        "JALRENOR - Anular Servicio?")
        If respuesta = vbOK Then
            ' The buttons are disabled before the reason is asked, so the loaded service cannot be
            ' cancelled twice.
            guarser.Enabled = False
            finser.Enabled = False
            aser.Enabled = False

            ' Closing the input box with Cancel returns an empty string, which is still passed on
            ' as the reason.
            motivo = InputBox("Anote el motivo de la Anulacion del servicio", "Incidencia de Servicio", "No se encontaba el Cliente")
            ' nservicio names the row to mark as cancelled, and Label70 is passed along with the
            ' loaded fields.
            Form1.Guardar_servicio_anulado(codcli2.Text, ncli2.Text, Combo5.Text, Combo4.Text, codart2.Text, Combo6.Text, tipo2, Label64.Text, Label66.Text, Label69.Text, Text9.Text, Text10.Text, Text1.Text, Text11.Text, Label70.Text, motivo, nservicio.Text)
            Call limpiar_servicios()
            frame3.Visible = False
            Form1.SHOWGRIDservicios()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub finser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles finser.Click
        Dim ACTUALIZAR As String
        ' A points payment subtracts the points spent: balance 50 and cost 30 gives 20, while cost
        ' 60 gives -10 and stops below. Any other payment adds the earned points: 50 plus 12 gives
        ' 62.
        If tipo2 = "Puntos" Then
            'verfica que tenga stock
            ACTUALIZAR = Val(puntos2.Text) - Val(Label66.Text)
            If ACTUALIZAR < 0 Then
                MsgBox("El Cliente no dispone de suficientes puntos")
                Exit Sub
            End If
        Else
            ' CDbl throws on empty or non-numeric text, where Val in the points branch would give
            ' 0.
            ACTUALIZAR = CStr(CDbl(puntos2.Text) + CDbl(Label69.Text))
        End If
        ' Labels the ticket with the service number, for example 'Servicio-42'.
        Dim ocs As String = "Servicio-" & nservicio.Text
        Dim respuesta As Integer = MsgBox("¿ Esta seguro de querer finalizar este servicio ?", MsgBoxStyle.OkCancel, _
   "JALRENOR - Finalizar Servicio Sesion")
        If respuesta = vbOK Then
            ' The new balance is written only after OK, before the service and ticket are closed.
            Form1.act_puntos_usuario(codcli2.Text, ACTUALIZAR)
            guarser.Enabled = False
            finser.Enabled = False
            Dim stato As Integer = 0
            Form1.fin_servicio(codcli2.Text, ncli2.Text, Combo5.Text, Combo4.Text, codart2.Text, Combo6.Text, tipo2, Label64.Text, Label66.Text, Label69.Text, Text9.Text, Text10.Text, Text1.Text, Text11.Text, stato, nservicio.Text, "1")

            Dim fecha2 As String = Format(Now, "yyyy/MM/dd")
            Dim hora2 As String = Format(Now, "HH:mm:ss")
            ' The ticket is written under the current session and ticket numbers, which are then
            ' advanced below.
            Form1.cerrar_ticket_servicio(nsesion.Text, nticket.Text, fecha2, hora2, codemp2.Text, codcli2.Text, Combo5.Text, codart2.Text, Combo6.Text, tipo2, Label64.Text, Label66.Text, Label69.Text, ocs)

            ' aqui actualiza los datos de la sesion
            Form1.UPDATE_CONFIGURACION(1, 5)
            ' Between writing 1 and then 0 under configuration key 5, the ticket number is raised
            ' by one and stored under key 4, so ticket 17 becomes 18 for the next sale.
            nticket.Text = Val(nticket.Text) + 1
            Form1.UPDATE_CONFIGURACION(nticket.Text, 4)
            Form1.UPDATE_CONFIGURACION(0, 5)
            frame3.Visible = False
            Form1.SHOWGRIDservicios()
            Call limpiar_servicios()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Saves without finishing. The buttons are disabled first, so one click sends one save.
    ''' </summary>
    Private Sub guarser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles guarser.Click
        guarser.Enabled = False
        finser.Enabled = False
        aser.Enabled = False
        Dim status_work As Integer
        ' Val gives 0 for empty or non-numeric text, so that is the status sent in that case.
        status_work = Val(Label70.Text)
        Form1.Guardar_servicio(codcli2.Text, ncli2.Text, Combo5.Text, Combo4.Text, codart2.Text, Combo6.Text, tipo2, Label64.Text, Label66.Text, Label69.Text, Text9.Text, Text10.Text, Text1.Text, Text11.Text, status_work, nservicio.Text)
        Call limpiar_servicios()
        frame3.Visible = False
        Form1.SHOWGRIDservicios()
    End Sub

    ''' <summary>
    ''' Recomputes from unit values when the list is clicked: price 12.5 and quantity 3 give amount
    ''' 37.5, and a zero price also zeroes the earned points.
    ''' </summary>
    Private Sub Combo5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo5.Click

        'and multiply;
        If Val(precio2.Text) <> 0 Then
            Label64.Text = precio2.Text * Val(Combo5.Text)
            Label69.Text = Val(po2.Tag) * Val(Combo5.Text)
        Else
            Label64.Text = 0
            Label69.Text = 0
        End If

        ' Points spent are the per-unit cost times the quantity, so 10 and 3 give 30.
        If Val(cp2.Text) <> 0 Then
            Label66.Text = Val(cp2.Text) * Val(Combo5.Text)
        Else
            Label66.Text = 0
        End If
    End Sub

    Private Sub Combo5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo5.KeyPress

        e.KeyChar = ""

    End Sub

    Private Sub Combo5_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Combo5.KeyUp

    End Sub

    ''' <summary>
    ''' Runs on every index change, including the one made while a row is loaded.
    ''' </summary>
    Private Sub Combo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo5.SelectedIndexChanged
        ' Only the exact texts '0' and '--' count as no price, so '0.0' still goes to the
        ' multiplication.
        If precio2.Text <> "0" And precio2.Text <> "--" Then
            Label64.Text = precio2.Text * Val(Combo5.Text)
            Label69.Text = Val(po2.Text) * Val(Combo5.Text)
        Else
            Label64.Text = 0
            Label69.Text = 0
        End If

        ' Points spent follow the same rule, with '0' or '--' in cp2 giving 0.
        If cp2.Text <> "0" And cp2.Text <> "--" Then
            Label66.Text = Val(cp2.Text) * Val(Combo5.Text)
        Else
            Label66.Text = 0
        End If
    End Sub

    Private Sub codcli2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles codcli2.Click

    End Sub

    Private Sub codcli2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles codcli2.TextChanged

    End Sub

    ''' <summary>
    ''' Closes the session after OK: Form1 counts the session's sales and cards, the totals are
    ''' stored with the date and time, then the session number moves on and the window hides.
    ''' </summary>
    Private Sub isButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton13.Click
        Dim respuesta As Integer = MsgBox("¿ Esta seguro de querer cerrar Sesion y Arquear ?", MsgBoxStyle.OkCancel, _
        "JALRENOR - Cerrar Sesion")
        If respuesta = vbOK Then
            ' The sum below reads vmetalico and vtarjeta after these two Form1 routines have run
            ' for this session number.
            Form1.arqueo(nsesion.Text)
            'buscar todos los vales utilizados
            Form1.recuento_tarjetas(nsesion.Text)
            ' Cash and card are added, so 120 and 30 give 150; points are not included. CDbl
            ' throws if either box is empty.
            totalefectivo.Text = CStr(CDbl(vmetalico.Text) + CDbl(vtarjeta.Text))
            'guarda el arqueo
            Dim fecha2 As String = Format(Now, "yyyy/MM/dd")
            Dim hora2 As String = Format(Now, "HH:mm:ss")
            Form1.Guardar_arqueo(vmetalico.Text, vtarjeta.Text, vpuntos.Text, pregalados.Text, prestados.Text, fecha2, hora2, tarjetas.Text, nventas.Text, totalefectivo.Text)
            'aqui actualiza los datos de la sesion
            nsesion.Text = Val(nsesion.Text) + 1
            Form1.UPDATE_CONFIGURACION(nsesion.Text, 2) ' NSESSION
            Form1.UPDATE_CONFIGURACION(0, 3) ' FLAG SESION ABIERTA (3)
            ' Hide keeps the form and its control values for when it is shown again.
            Form1.actualizar_sesion()
            Me.Hide()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub isButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton4.Click
        ' ShowDialog blocks this form until form19 is closed.
        form19.ShowDialog()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        comentarios.Hide()
    End Sub

    Private Sub isButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton14.Click
        ' Any error is skipped and the next line runs. Val turns a non-numeric locali into 0, a
        ' shop that is not found.
        On Error Resume Next
        'BUSCAR SI LA TARJETA YA SE UTILIZO

        num_tarjeta.Text = Numeroini.Text + tipot.Text + locali.Text

        'buscar si la tarjeta existe y si no se uso
        Form1.buscar_TARJETAS_UTILIZADAS(num_tarjeta.Text)
        ' num_tarjeta is the three texts joined, so '100', '2' and '7' give '10027'. A '1' in
        ' sin_us after the lookup means the card was used, and nothing else is filled.
        If sin_us.Text = "1" Then
            MsgBox("La tarjeta ya fue utilizada")
            Exit Sub
        End If


        'buscar tipo tarjeta y asociacion al local

        tarjetaventa.Text = num_tarjeta.Text
        ' An earlier card's type and shop are cleared, so a card not found keeps none of them.
        dtotarjeta.Text = "" : localtarjeta.Text = "" : tipotarjeta.Text = ""


        ' Type and shop lookups take the numeric parts, and Val turns blank text into 0.
        Form1.buscar_tipo_tarjeta(Val(tipot.Text))

        Form1.buscar_asociacion_local(CInt(Val(locali.Text)))
        ' The card panel is hidden even when neither lookup finds a match.
        frame4.Visible = False
    End Sub

    Private Sub Combo6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo6.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub Combo6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo6.SelectedIndexChanged

    End Sub

    Private Sub comen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comen.Click

    End Sub

    Private Sub comen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comen.TextChanged
        ' Any non-empty text opens the comments panel, and emptying it does not hide the panel;
        ' Button10 does.
        If comen.Text <> "" Then
            comentarios.Visible = True
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        comentarios.Visible = True
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

    End Sub
End Class
