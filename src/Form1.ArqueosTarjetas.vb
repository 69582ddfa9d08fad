' Fills controls on other forms from MySQL tables over the shared DBCon connection and writes
' cash-count and card records back. Article price and points go into Form3 fields, and vehicle and
' article lists go into Form3 combos. Session totals go into Form3 labels, per-article breakdowns
' into desglosearticulos, and card grids into Form17. Queries are built by concatenating text,
' with string values passed through EscaparSQL. Reads catch failures, show "Error" and return,
' while writes carry no handler, so database errors reach the caller. The breakdown table is
' created by Temporal_desglose, filled by nuevos_datos_desglose, shown by SHOWGRIDdesglose and
' dropped by borrar_Temporal_desglose.
Imports MySQLDriverCS
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Para rellenar los datos del precio sobre el combo de seleccion del articulo -2
    Public Sub precioa(ByVal tipo As String)
        'limpia los precios e id 
        Form3.precio.Text = 0
        'Si seleccione articulo selecciona esto de momento no hay salida
        If tipo = "Seleccione Articulo" Then


        Else
            ' Looks up the ARTICULOS row whose nombre equals the chosen text. If several rows
            ' match, the loop leaves the values of the last one. If none match, precio stays 0,
            ' while po, cp and codart keep whatever they held before, because only precio was
            ' reset.
            Dim myReader As IDataReader
            Dim cmd As MySQLCommand
            cmd = New MySQLCommand
            cmd.Connection = DBCon
            cmd.CommandText = "SELECT * FROM ARTICULOS where nombre= '" & EscaparSQL(tipo) & "' "
            Try
                ' On failure the message is shown and the sub returns with precio already set to
                ' 0.
                myReader = cmd.ExecuteReader
            Catch
                MsgBox("Error")
                Exit Sub
            End Try
            'Aquí tendrás todos los datos en el iDataReader
            While myReader.Read
                Form3.precio.Text = myReader.Item("precio")
                Form3.po.Text = myReader.Item("puntos_que_otorga")
                Form3.cp.Text = myReader.Item("puntos_que_resta")
                Form3.codart.Text = myReader.Item("id")
            End While
            myReader.Close()
            myReader = Nothing

        End If


    End Sub

    ''' <summary>
    ''' Rebuilds Combo6 with the vehicles of one client, with the placeholder always at index 0.
    ''' </summary>
    Public Sub SHOWDATA8(ByVal cliente As String)
        'limpia los combo
        Form3.Combo6.Items.Clear()
        Form3.Combo6.Items.Add("Seleccione vehiculo")
        'Manda un mensaje de error en este caso
        If cliente = "----" Then
            ' "----" is the marker for an unknown client, so no query runs and the combo holds
            ' only the placeholder.
            MsgBox("Cliente no encontrado")

        Else
            Dim myReader As IDataReader
            Dim cmd As MySQLCommand
            cmd = New MySQLCommand
            cmd.Connection = DBCon
            ' Each client has its own table, named "tv" followed by the client text; for client
            ' "12" the query reads `tv12`. Backticks in the name are doubled so they stay inside
            ' the quoted identifier.
            cmd.CommandText = "SELECT * FROM `tv" & Replace(cliente, "`", "``") & "` ;"
            Try
                myReader = cmd.ExecuteReader
            Catch
                MsgBox("Error")
                Exit Sub
            End Try
            'Aquí tendrás todos los datos en el iDataReader
            While myReader.Read
                ' Each item is shown as "marca - modelo - matricula".
                Form3.Combo6.Items.Add(myReader.Item("marca") & " - " & myReader.Item("modelo") & " - " & myReader.Item("matricula"))
            End While
            myReader.Close()
            myReader = Nothing
            ' Index 1 is the first vehicle because index 0 holds the placeholder; with no vehicle
            ' the placeholder stays.
            If Form3.Combo6.Items.Count > 1 Then Form3.Combo6.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as precioa but writes to the second set of fields (precio2, po2, cp2, codart2),
    ''' so Form3 can price two articles independently. Unlike precioa, the reset writes the string
    ''' "0".
    ''' </summary>
    Public Sub precioa2(ByVal tipo As String)
        'Blanquea el precio
        Form3.precio2.Text = "0"
        If tipo = "Seleccione Articulo" Then
            'Deja en blanco los campos de cuando selecciones el articulo
        Else
            Dim myReader As IDataReader
            Dim cmd As MySQLCommand
            cmd = New MySQLCommand
            cmd.Connection = DBCon
            cmd.CommandText = "SELECT * FROM ARTICULOS where nombre= '" & EscaparSQL(tipo) & "';"
            Try
                myReader = cmd.ExecuteReader
            Catch
                MsgBox("Error")
                Exit Sub
            End Try
            'Aquí tendrás todos los datos en el iDataReader
            While myReader.Read
                Form3.precio2.Text = myReader.Item("precio")
                Form3.po2.Text = myReader.Item("puntos_que_otorga")
                Form3.cp2.Text = myReader.Item("puntos_que_resta")
                Form3.codart2.Text = myReader.Item("id")
            End While
            myReader.Close()
            myReader = Nothing

        End If


    End Sub

    ''' <summary>
    ''' Lists the names of articles whose T_cobro equals tipo. The placeholder "Seleccione Articulo"
    ''' is the same text that precioa and precioa2 treat as no selection.
    ''' </summary>
    Public Sub SHOWDATA7(ByVal tipo As String)
        'CLEAR COMBOS
        Form3.Combo4.Items.Clear()
        Form3.Combo4.Items.Add("Seleccione Articulo")
        Dim myReader As IDataReader
        Dim cmd As MySQLCommand
        cmd = New MySQLCommand
        cmd.Connection = DBCon
        cmd.CommandText = "SELECT NOMBRE FROM ARTICULOS where T_cobro= '" & EscaparSQL(tipo) & "'"
        Try
            myReader = cmd.ExecuteReader
        Catch
            MsgBox("Error")
            Exit Sub
        End Try
        'Aquí tendrás todos los datos en el iDataReader
        While myReader.Read

            Form3.Combo4.Items.Add(myReader.Item("nombre"))
        End While
        myReader.Close()
        myReader = Nothing
        ' Index 1 is the first article after the placeholder, chosen when one of this T_cobro
        ' exists.
        If Form3.Combo4.Items.Count > 1 Then Form3.Combo4.SelectedIndex = 1

    End Sub

    'Funciones para el control del tablero
    Public Sub arqueo(ByVal sesion As String)
        'limpiamos datos 
        Form3.nventas.Text = "0"
        ' Each label is reset to "0" first because the loop below uses the label text itself as
        ' the running total.
        Form3.vmetalico.Text = "0"
        Form3.vtarjeta.Text = "0"
        Form3.pregalados.Text = "0"
        Form3.prestados.Text = "0"
        'declaramos datos 
        Dim ventas As Integer
        'Conectamos 
        Dim myReader As IDataReader
        Dim cmd As MySQLCommand
        cmd = New MySQLCommand
        cmd.Connection = DBCon
        ' Reads every sale of the session given by n_serie.
        cmd.CommandText = "SELECT * FROM ventas where n_serie= '" & EscaparSQL(sesion) & "'"
        Try
            myReader = cmd.ExecuteReader
        Catch
            MsgBox("Error")
            Exit Sub
        End Try
        'Recogemos todos los datos

        While myReader.Read
            ' Metalico adds importe to vmetalico and P_sumados to pregalados. Tarjeta Credito adds
            ' importe to vtarjeta. Puntos adds p_restados to prestados. Any other T_cobro is only
            ' counted. Example: rows Metalico 10.5 with P_sumados 2, Tarjeta Credito 20, and
            ' Puntos with p_restados 50 give vmetalico 10.5, pregalados 2, vtarjeta 20, prestados
            ' 50 and nventas 3.
            Select Case myReader.Item("T_cobro")
                Case "Metalico"
                    ' The label text is parsed with CDbl, which follows the current culture, and
                    ' the sum is written back as text on every row.
                    Form3.vmetalico.Text = CDbl(Form3.vmetalico.Text) + CDbl(myReader.Item("importe"))
                    Form3.pregalados.Text = CDbl(Form3.pregalados.Text) + CDbl(myReader.Item("P_sumados"))
                Case "Tarjeta Credito"
                    Form3.vtarjeta.Text = CDbl(Form3.vtarjeta.Text) + CDbl(myReader.Item("importe"))
                Case "Puntos"
                    Form3.prestados.Text = CDbl(Form3.prestados.Text) + CDbl(myReader.Item("p_restados"))
            End Select

            ' ventas starts at 0 and counts every row, whatever its payment type.
            ventas = ventas + 1
            Form3.nventas.Text = ventas
        End While
        myReader.Close()
        myReader = Nothing
        ' Only vmetalico is repainted here.
        Form3.vmetalico.Refresh()
    End Sub
    ''' <summary>
    ''' Counts the rows of tarjetas_utilizadas for one session. The label is updated per row and
    ''' stays "0" when there are none.
    ''' </summary>
    Public Sub recuento_tarjetas(ByVal sesion As String)
        Form3.tarjetas.Text = "0"
        Dim nt As Integer
        Dim myReader As IDataReader
        Dim cmd As MySQLCommand
        cmd = New MySQLCommand
        cmd.Connection = DBCon
        cmd.CommandText = "SELECT * FROM tarjetas_utilizadas where sesion= '" & EscaparSQL(sesion) & "'"
        Try
            myReader = cmd.ExecuteReader
        Catch
            MsgBox("Error")
            Exit Sub
        End Try
        'Recogemos todos los datos

        While myReader.Read
            nt = nt + 1
            Form3.tarjetas.Text = nt
        End While
        myReader.Close()
        myReader = Nothing
        ' Repaints vmetalico, not the tarjetas label set above.
        Form3.vmetalico.Refresh()
    End Sub
    ''' <summary>
    ''' Each recuperar_configuracion call leaves its result in tvalor, which is read before the next
    ''' call overwrites it, so every call must stay directly before its read.
    ''' </summary>
    Public Sub actualizar_sesion()

        recuperar_configuracion(2)
        nsesion.Text = tvalor
        recuperar_configuracion(3)
        ' A value of 1 shows the session as Cerrada; any other value shows Abierta.
        If tvalor = 1 Then
            estados.Text = "Cerrada"
        Else
            estados.Text = "Abierta"
        End If
        recuperar_configuracion(4)
        nticket.Text = tvalor
        recuperar_configuracion(5)
        ' Same rule for the ticket state: 1 is Cerrado, anything else Abierto.
        If tvalor = 1 Then
            estadot.Text = "Cerrado"
        Else
            estadot.Text = "Abierto"
        End If
    End Sub

    ''' <summary>
    ''' Stores one cash-count row in arqueos, with every value sent as a quoted string.
    ''' </summary>
    Public Sub Guardar_arqueo(ByVal ventas_metalico As String, ByVal ventas_tarjeta As String, ByVal ventas_puntos As String, ByVal puntos_regalados As String, ByVal puntos_restados As String, ByVal fecha As String, ByVal hora As String, ByVal tarjetas_promocion As String, ByVal numero_ventas As String, ByVal total_efectivo As String)
        'Gestion de valores nulos 
        If ventas_metalico = "" Then ventas_metalico = "0"
        ' Only the six numeric amounts default to "0" when empty; fecha, hora, tarjetas_promocion
        ' and numero_ventas are passed as given.
        If ventas_tarjeta = "" Then ventas_tarjeta = "0"
        If ventas_puntos = "" Then ventas_puntos = "0"
        If puntos_regalados = "" Then puntos_regalados = "0"
        If puntos_restados = "" Then puntos_restados = "0"
        If total_efectivo = "" Then total_efectivo = "0"
        'si utilizas comas
        ventas_metalico = Replace(ventas_metalico, ",", ".")
        ' Decimal commas become dots, so "12,50" is sent as "12.50".
        ventas_tarjeta = Replace(ventas_tarjeta, ",", ".")
        ventas_puntos = Replace(ventas_puntos, ",", ".")
        puntos_regalados = Replace(puntos_regalados, ",", ".")
        puntos_restados = Replace(puntos_restados, ",", ".")
        total_efectivo = Replace(total_efectivo, ",", ".")
        Dim query As String

        Dim cmd As MySQLCommand

        query = "INSERT INTO arqueos(ventas_metalico, ventas_tarjeta, ventas_puntos, puntos_regalado, puntos_restados, fecha, hora, tarjetas_promocion_utilizadas, numero_De_ventas, total_venta_efectivo) values('" & EscaparSQL(ventas_metalico) & "','" & EscaparSQL(ventas_tarjeta) & "','" & EscaparSQL(ventas_puntos) & "','" & EscaparSQL(puntos_regalados) & "','" & EscaparSQL(puntos_restados) & "','" & EscaparSQL(fecha) & "','" & EscaparSQL(hora) & "','" & EscaparSQL(tarjetas_promocion) & "','" & EscaparSQL(numero_ventas) & "','" & EscaparSQL(total_efectivo) & "')"


        cmd = New MySQLCommand()
        cmd.CommandText = query
        cmd.CommandType = CommandType.Text
        cmd.Connection = DBCon
        ' No handler here, so an insert error propagates to the caller.
        cmd.ExecuteNonQuery()

    End Sub
    'DESGLOSE DE ARTICULOS
    Public Sub SHOWDATAdesglose(ByVal tipo As String, ByVal fecha1 As Date, ByVal fecha2 As Date)
        ' Sums n_articulos, importe and p_restados over the sales of one article between two
        ' dates, into the desglosearticulos labels.
        With desglosearticulos
            .nvendidos.Text = "0"
            .importe.Text = "0"
            .puntos.Text = "0"
            Dim myReader As IDataReader
            Dim cmd As MySQLCommand
            cmd = New MySQLCommand
            cmd.Connection = DBCon
            ' The dates are sent as yyyy-MM-dd, and BETWEEN includes both ends.
            cmd.CommandText = "SELECT * FROM ventas where (articulo = '" & EscaparSQL(tipo) & "') and (fecha between '" & Format(fecha1, "yyyy-MM-dd") & "' And '" & Format(fecha2, "yyyy-MM-dd") & "')"
            Try
                myReader = cmd.ExecuteReader
            Catch
                MsgBox("Error")
                Exit Sub
            End Try
            'Aquí tendrás todos los datos en el iDataReader
            While myReader.Read
                ' As in arqueo, each total is kept in the label text and re-parsed with CDbl on
                ' every row.
                .nvendidos.Text = CDbl(.nvendidos.Text) + CDbl(myReader.Item("n_articulos"))
                .importe.Text = CDbl(.importe.Text) + CDbl(myReader.Item("importe"))
                .puntos.Text = CDbl(.puntos.Text) + CDbl(myReader.Item("p_restados"))
            End While
            myReader.Close()
            myReader = Nothing
        End With

    End Sub
    ''' <summary>
    ''' Builds the breakdown table in schema JALRENOR: first with only the id key, then one ALTER
    ''' per extra column.
    ''' </summary>
    Public Sub Temporal_desglose()
        Try
            Dim query As String
            Dim cmd As MySQLCommand

            query = "CREATE TABLE `JALRENOR`.`Temporal_desglose` (" & _
"  `id` int(11) NULL AUTO_INCREMENT," & _
"  PRIMARY KEY (`id`)) ENGINE=InnoDB;"
            cmd = New MySQLCommand()
            cmd.CommandText = query
            cmd.CommandType = CommandType.Text
            cmd.Connection = DBCon
            ' All six statements share one Try with an empty Catch. If CREATE fails, for example
            ' because the table already exists, the ALTERs are skipped without any message.
            cmd.ExecuteNonQuery()

            ' Every added column is varchar, so counts, amounts and points are stored as text.
            query = "ALTER TABLE `JALRENOR`.`Temporal_desglose` ADD COLUMN `Codigo_Articulo` varchar(5) NULL DEFAULT NULL;"
            cmd = New MySQLCommand()
            cmd.CommandText = query
            cmd.CommandType = CommandType.Text
            cmd.Connection = DBCon
            cmd.ExecuteNonQuery()

            query = "ALTER TABLE `JALRENOR`.`Temporal_desglose` ADD COLUMN `Nombre` varchar(40) NULL DEFAULT NULL;"
            cmd = New MySQLCommand()
            cmd.CommandText = query
            cmd.CommandType = CommandType.Text
            cmd.Connection = DBCon
            cmd.ExecuteNonQuery()

            query = "ALTER TABLE `JALRENOR`.`Temporal_desglose` ADD COLUMN `Numero_de_ventas` varchar(5) NULL DEFAULT NULL;"
            cmd = New MySQLCommand()
            cmd.CommandText = query
            cmd.CommandType = CommandType.Text
            cmd.Connection = DBCon
            cmd.ExecuteNonQuery()

            query = "ALTER TABLE `JALRENOR`.`Temporal_desglose` ADD COLUMN `Importe_cobrado` varchar(8) NULL DEFAULT NULL;"
            cmd = New MySQLCommand()
            cmd.CommandText = query
            cmd.CommandType = CommandType.Text
            cmd.Connection = DBCon
            cmd.ExecuteNonQuery()

            query = "ALTER TABLE `JALRENOR`.`Temporal_desglose` ADD COLUMN `Puntos_cobrados` varchar(8) NULL DEFAULT NULL;"
            cmd = New MySQLCommand()
            cmd.CommandText = query
            cmd.CommandType = CommandType.Text
            cmd.Connection = DBCon
            cmd.ExecuteNonQuery()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Drops the breakdown table. With no handler, an exception reaches the caller if the table is
    ''' absent.
    ''' </summary>
    Public Sub borrar_Temporal_desglose()
        Dim query As String
        Dim cmd As MySQLCommand

        query = "drop TABLE `JALRENOR`.`Temporal_desglose`;"

        cmd = New MySQLCommand()
        cmd.CommandText = query
        cmd.CommandType = CommandType.Text
        cmd.Connection = DBCon
        cmd.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Adds one breakdown row. The table name is unqualified, so it resolves in DBCon's current
    ''' database rather than explicitly in JALRENOR.
    ''' </summary>
    Public Sub nuevos_datos_desglose(ByVal codigo As String, ByVal nombre As String, ByVal cantidad As String, ByVal importe As String, ByVal Puntos As String)
        Dim query As String

        Dim cmd As MySQLCommand

        query = "INSERT INTO temporal_desglose (Codigo_Articulo,nombre,Numero_de_Ventas,Importe_cobrado,puntos_cobrados) values('" & EscaparSQL(codigo) & "','" & EscaparSQL(nombre) & "','" & EscaparSQL(cantidad) & "','" & EscaparSQL(importe) & "','" & EscaparSQL(Puntos) & "')"

        cmd = New MySQLCommand()
        cmd.CommandText = query
        cmd.CommandType = CommandType.Text
        cmd.Connection = DBCon
        cmd.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Fills a DataSet from temporal_desglose and binds the DefaultView of its first table to
    ''' DataGrid4. On failure the message includes Err.Description.
    ''' </summary>
    Public Sub SHOWGRIDdesglose()
        Dim myCommand As MySQLCommand
        myCommand = New MySQLCommand
        myCommand.Connection = DBCon
        myCommand.CommandText = "SELECT * FROM temporal_desglose"
        myCommand.CommandType = CommandType.Text
        myCommand.Connection = DBCon
        Dim ad As MySQLDataAdapter = New MySQLDataAdapter(myCommand)
        Dim dataSet1 As DataSet = New DataSet()
        Try
            ad.Fill(dataSet1)
            desglosearticulos.DataGrid4.DataSource = dataSet1.Tables(0).DefaultView
        Catch
            MsgBox("Error " & Err.Description)
        End Try
    End Sub
    'Asociacion de numeros de tarjeta(local)-numero del servidor 
    Public Sub asociacion_local(ByVal nombre As String, ByVal numero As String)

        ' Inserts one pair of nombre and numero into asociacion_local.
        Dim query As String

        Dim cmd As MySQLCommand

        query = "INSERT INTO asociacion_local(nombre,numero) values('" & EscaparSQL(nombre) & "','" & EscaparSQL(numero) & "')"

        cmd = New MySQLCommand()
        cmd.CommandText = query
        cmd.CommandType = CommandType.Text
        cmd.Connection = DBCon
        cmd.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Binds the whole asociacion_local table to Form17's DataGrid2, following the same pattern as
    ''' SHOWGRIDdesglose.
    ''' </summary>
    Public Sub SHOWGRIDasociacion_local()

        Dim myCommand As MySQLCommand
        myCommand = New MySQLCommand
        myCommand.Connection = DBCon
        myCommand.CommandText = "SELECT * FROM asociacion_local"
        myCommand.CommandType = CommandType.Text
        myCommand.Connection = DBCon
        Dim ad As MySQLDataAdapter = New MySQLDataAdapter(myCommand)
        Dim dataSet1 As DataSet = New DataSet()
        Try
            ad.Fill(dataSet1)
            Form17.DataGrid2.DataSource = dataSet1.Tables(0).DefaultView
        Catch
            MsgBox("Error " & Err.Description)
        End Try
    End Sub
    'ADMINISTRACION DE NUEVOS TIPOS DE TARJETAS 
    Public Sub SHOWGRIDtipos_tarjeta()
        ' Binds the whole tipos_tarjeta table to Form17's DataGrid1.
        Dim myCommand As MySQLCommand
        myCommand = New MySQLCommand
        myCommand.Connection = DBCon
        myCommand.CommandText = "SELECT * FROM tipos_tarjeta"
        myCommand.CommandType = CommandType.Text
        myCommand.Connection = DBCon
        Dim ad As MySQLDataAdapter = New MySQLDataAdapter(myCommand)
        Dim dataSet1 As DataSet = New DataSet()
        Try
            ad.Fill(dataSet1)
            Form17.DataGrid1.DataSource = dataSet1.Tables(0).DefaultView
        Catch
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Adds a card type. The discount's decimal comma becomes a dot first, so "5,5" is stored as
    ''' "5.5".
    ''' </summary>
    Public Sub crear_tipo_tarjeta(ByVal nombre As String, ByVal Descuento As String, ByVal numero As Integer)
        Descuento = Replace(Descuento, ",", ".")
        Dim query As String

        Dim cmd As MySQLCommand

        ' numero is an Integer, so its digits go into the literal directly, without EscaparSQL.
        query = "INSERT INTO tipos_tarjeta(nombre,descuento,numero) values('" & EscaparSQL(nombre) & "','" & EscaparSQL(Descuento) & "','" & numero & "')"

        cmd = New MySQLCommand()
        cmd.CommandText = query
        cmd.CommandType = CommandType.Text
        cmd.Connection = DBCon
        cmd.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Binds the whole tarjetas_utilizadas table, across all sessions, to Form17's DataGrid3.
    ''' </summary>
    Public Sub SHOWGRIDtarjetas_utilizadas()

        Dim myCommand As MySQLCommand
        myCommand = New MySQLCommand
        myCommand.Connection = DBCon
        myCommand.CommandText = "SELECT * FROM tarjetas_utilizadas"
        myCommand.CommandType = CommandType.Text
        myCommand.Connection = DBCon
        Dim ad As MySQLDataAdapter = New MySQLDataAdapter(myCommand)
        Dim dataSet1 As DataSet = New DataSet()
        Try
            ad.Fill(dataSet1)
            Form17.DataGrid3.DataSource = dataSet1.Tables(0).DefaultView
        Catch
            MsgBox("Error " & Err.Description)
        End Try

    End Sub

End Class
