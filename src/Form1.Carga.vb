' Runs Form1's start-up and holds its database and identification helpers. Load reads single-line
' settings files under c:\infodsp, checks trial and registration state, shows the registration or
' start dialog, loads the two .fdb files through NSDK, and opens the MySQL connections. It then
' upgrades the schema when needed and copies configuracion rows into the session, ticket and
' service labels. recuperar_configuracion hands back its answer only through the shared field
' tvalor, so each caller reads tvalor right after the call. Reads and schema changes go through
' DBCon, the inserts and updates through DBCon2, and Conexion must have opened both first.
Imports System.IO
Imports System.IO.File
Imports System.IO.FileStream
Imports System.IO.FileAccess
Imports System.IO.StreamReader
Imports System.IO.FileMode
Imports System.Convert
Imports System.Math
Imports MySQLDriverCS
Imports System.Management
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Passes the FIR string and 5 to NSDK_IdentifyUser. A non-empty answer is returned whole,
    ''' while only its first four characters go to form3.codcli and CodeSearch4. For example, an
    ''' answer of "0123ABCD" returns "0123ABCD", shows "0123" and searches "0123". An empty answer
    ''' leaves the return value as Nothing, shows "----" and still searches with the empty string.
    ''' </summary>
    Public Function UserIdentify3(ByVal sUserFIR As String) As String

        Dim sIDValue As String

        sIDValue = NSDK_IdentifyUser(sUserFIR, 5)

        If sIDValue <> "" Then
            textcompro.BackColor = Color.DarkGreen
            UserIdentify3 = sIDValue
            ' The return value is set before truncating, so the caller gets the full id and only
            ' the display and search use the prefix.
            sIDValue = Mid(sIDValue, 1, 4)


            form3.codcli.Text = sIDValue


        Else

            form3.codcli.Text = "----"


        End If

        ' Reached on both branches, so a failed identification still runs CodeSearch4.
        CodeSearch4(sIDValue)

    End Function

    ''' <summary>
    ''' Writes one servicios row with each text value passed through EscaparSQL and single-quoted.
    ''' There is no Try, so a failed insert raises to the caller.
    ''' </summary>
    Sub Guardar_nuevo_servicio(ByVal nsesion As String, _
                              ByVal nservicio As String, _
                              ByVal fecha As String, _
                              ByVal hora As String, _
                              ByVal Cven As String, _
                              ByVal ccli As String, _
                              ByVal ncliente As String, _
                              ByVal nart As String, _
                              ByVal narticulo As String, _
                              ByVal nveh As String, _
                              ByVal TipoC As String, _
                              ByVal Impo As String, _
                              ByVal Pr As String, _
                              ByVal Ps As String, _
                              ByVal direcc As String, _
                              ByVal obs As String, _
                              ByVal tel As String, _
                              ByVal emp As String, _
                              ByVal t_retraso As Integer)

        ' The service is stored open (cerrado = '0'). Decimal commas become dots, as in cerrar_ticket.
        Impo = Strings.Replace(Impo, ",", ".")
        Pr = Strings.Replace(Pr, ",", ".")
        Ps = Strings.Replace(Ps, ",", ".")
        ' Columns follow the parameter order, with nsesion stored as n_serie. t_retraso is an
        ' Integer, so it is concatenated as digits without EscaparSQL.
        Dim sqlString As String = "INSERT INTO servicios(n_serie,n_servicio,fecha,hora,vendedor, cliente,nombre_cliente ,n_articulos,nombre_articulo,vehiculo, T_cobro,importe , P_restados,P_sumados,direccion, observaciones, telefono, empleado,T_retraso,cerrado) values('" & EscaparSQL(nsesion) & "','" & EscaparSQL(nservicio) & "','" & EscaparSQL(fecha) & "','" & EscaparSQL(hora) & "','" & EscaparSQL(Cven) & "','" & EscaparSQL(ccli) & "','" & EscaparSQL(ncliente) & "','" & EscaparSQL(nart) & "','" & EscaparSQL(narticulo) & "','" & EscaparSQL(nveh) & "','" & EscaparSQL(TipoC) & "','" & EscaparSQL(Impo) & "','" & EscaparSQL(Pr) & "','" & EscaparSQL(Ps) & "','" & EscaparSQL(direcc) & "','" & EscaparSQL(obs) & "','" & EscaparSQL(tel) & "','" & EscaparSQL(emp) & "','" & t_retraso & "','0')"
        Dim sqlComand2 As New MySQLCommand()
        sqlComand2.CommandText = sqlString
        sqlComand2.CommandType = CommandType.Text
        sqlComand2.Connection = DBCon2
        sqlComand2.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Replaces the stored pUNTOS value for the row whose ID matches. It does not add to the old
    ''' value, so "3,5" is stored as "3.5". An ID with no row changes nothing.
    ''' </summary>
    Sub act_puntos_usuario(ByVal id As String,
    ByVal npuntos As String)
        npuntos = Strings.Replace(npuntos, ",", ".")
        Dim sqlString As String = "update USUARIOS set  pUNTOS= '" & EscaparSQL(npuntos) & "' Where ID = '" & EscaparSQL(id) & "'"

        Dim sqlComand2 As New MySQLCommand()
        sqlComand2.CommandText = sqlString
        sqlComand2.CommandType = CommandType.Text
        sqlComand2.Connection = DBCon2
        sqlComand2.ExecuteNonQuery()


    End Sub
    Sub Guardar_tarjeta_utilizada(ByVal numtarjeta As String, _
                               ByVal tipo As String, _
                               ByVal Descuento As String, _
                               ByVal cliente As String, _
                               ByVal vendedor As String, _
                               ByVal fecha As String, _
                               ByVal hora As String, _
                               ByVal ticket As String, _
                               ByVal sesion As String)
        ' Commas become dots so the discount is stored as a decimal number, "10,5" becoming
        ' "10.5".
        Descuento = Strings.Replace(Descuento, ",", ".")
        Dim sqlString As String = "INSERT INTO tarjetas_utilizadas(numero,tipo,descuento,cliente,vendedor,fecha,hora,ticket,sesion) values('" & EscaparSQL(numtarjeta) & "','" & EscaparSQL(tipo) & "','" & EscaparSQL(Descuento) & "','" & EscaparSQL(cliente) & "','" & EscaparSQL(vendedor) & "','" & EscaparSQL(fecha) & "','" & EscaparSQL(hora) & "','" & EscaparSQL(ticket) & "','" & EscaparSQL(sesion) & "')"
        Dim sqlComand2 As New MySQLCommand()
        sqlComand2.CommandText = sqlString
        sqlComand2.CommandType = CommandType.Text
        sqlComand2.Connection = DBCon2
        sqlComand2.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Records a finished sale as one ventas row, written already closed (cerrado = '1') on DBCon2.
    ''' Errors are not caught here.
    ''' </summary>
    Sub cerrar_ticket(ByVal nserie As String, _
                      ByVal nticket As String, _
                      ByVal fecha As String, _
                      ByVal hora As String, _
                      ByVal Cven As String, _
                      ByVal ccli As String, _
                      ByVal nart As String, _
                      ByVal cart As String, _
                      ByVal nveh As String, _
                      ByVal TipoC As String, _
                      ByVal Pr As String, _
                      ByVal Ps As String, _
                      ByVal toperacion As String, _
                      ByVal numero_tarjeta As String, _
                      ByVal alocal As String, _
                      ByVal tipo_tarjeta As String, _
                      ByVal impor As String, _
                      ByVal Descuento As String)

        ' Importe, both point fields and Descuento are changed from comma to dot.
        impor = Strings.Replace(impor, ",", ".")
        Descuento = Strings.Replace(Descuento, ",", ".")
        Ps = Strings.Replace(Ps, ",", ".")
        Pr = Strings.Replace(Pr, ",", ".")

        ' Parameter names differ from the columns: nart goes to n_articulos, cart to articulo and
        ' alocal to local.
        Dim sqlString As String = "INSERT INTO ventas(n_serie,n_ticket,fecha,hora,vendedor, cliente, n_articulos,articulo,vehiculo, T_cobro,importe , P_restados,P_sumados,T_operacion,numero_tarjeta,local,descuento,cerrado) values('" & EscaparSQL(nserie) & "','" & EscaparSQL(nticket) & "','" & EscaparSQL(fecha) & "','" & EscaparSQL(hora) & "','" & EscaparSQL(Cven) & "','" & EscaparSQL(ccli) & "','" & EscaparSQL(nart) & "','" & EscaparSQL(cart) & "','" & EscaparSQL(nveh) & "','" & EscaparSQL(TipoC) & "','" & EscaparSQL(impor) & "','" & EscaparSQL(Pr) & "','" & EscaparSQL(Ps) & "','" & EscaparSQL(toperacion) & "','" & EscaparSQL(numero_tarjeta) & "','" & EscaparSQL(alocal) & "','" & EscaparSQL(Descuento) & "','1')"

        Dim sqlComand2 As New MySQLCommand()
        sqlComand2.CommandText = sqlString
        sqlComand2.CommandType = CommandType.Text
        sqlComand2.Connection = DBCon2
        sqlComand2.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' The steps run in this order: folder and version set-up, settings files, trial and
    ''' registration checks with their dialogs, then from silleg1 the NSDK databases, the MySQL
    ''' connection, the schema upgrade and the configuracion counters. Everything after silleg1
    ''' needs the connection that Conexion opens.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' MkDir throws when the folder already exists, and the empty Catch lets loading go on.
            MkDir("c:\infoJalrenor")

        Catch ex As Exception

        End Try
        


        versiondsp = "3.10"
        ' versionbdnec is the schema version this build expects. It is compared below with
        ' configuracion row 11.
        versionbdnec = "1.03"

        ver.Text = versiondsp
        inicio.version.Text = versiondsp

        NSDK_Fin()
        Me.Hide()
        Try
            Dim archivoleido As FileStream
            ' OpenOrCreate creates an empty file when none exists, and ReadLine on it gives
            ' Nothing. The first line of this file is the MySQL password that Conexion uses.
            archivoleido = File.Open("c:\infodsp\PMR.DP", OpenOrCreate, FileAccess.Read)
            Dim midispositivo As New StreamReader(archivoleido)

            PASS = midispositivo.ReadLine()
            password.Text = PASS
            midispositivo.Close()
        Catch
        End Try

        comprobar_registro()
        comprobar_prueba()

        ' Registered copies (regi = "1") skip the trial check. Otherwise the trial applies only
        ' when regipru is "1".
        If regi = "1" Then
        Else
            If regipru <> "1" Then

            Else
                Dim dias As Integer
                ' regipru2 is the trial start read by comprobar_prueba. A start 10 days ago gives
                ' dias = 10 and the message "Lleva 10 de prueba...".
                dias = DateDiff(DateInterval.Day, regipru2, Now)

                ' Counts past 30, or negative counts from a clock set before the start, disable
                ' registro.Button3. Loading then falls through to the file checks and ends at
                ' registro.ShowDialog, since regi is not "1".
                If dias > 30 Or dias < 0 Then
                    registro.Button3.Enabled = False
                    MsgBox("Fin de periodo de prueba.")
                Else
                    MsgBox("Lleva " & dias & " de prueba de los 30 totales.")
                    inicio.Timer1.Enabled = True
                    inicio.ShowDialog()
                    ' A trial still in its 30 days jumps past the registration file checks and the
                    ' final dialog straight to the database set-up.
                    GoTo silleg1
                End If

            End If
        End If


        Try
            Dim directorio2 As String = "c:\infodsp\rjalrenor1.dp"
            Dim archivoleido2 As FileStream
            archivoleido2 = File.Open(directorio2, OpenOrCreate, FileAccess.Read)
            Dim midispositivo2 As New StreamReader(archivoleido2)

            ' The first line of rjalrenor1.dp is shown in both registration forms.
            aREG = midispositivo2.ReadLine()

            midispositivo2.Close()
            registro.registradoa.Text = aREG
            inicio.REGISTRADOA.Text = aREG
        Catch
        End Try

        Try
            Dim directorio As String = "c:\infodsp\rjalrenor2.dp"
            Dim archivoleido As FileStream
            archivoleido = File.Open(directorio, OpenOrCreate, FileAccess.Read)
            Dim midispositivo As New StreamReader(archivoleido)

            MREG = midispositivo.ReadLine()

            midispositivo.Close()
            registro.anmaquina.Text = MREG
            inicio.nmaquina.Text = MREG
            ' A machine name in rjalrenor2.dp that differs from registro.nmaquina opens the
            ' registration dialog modally. Loading continues once it closes.
            If registro.anmaquina.Text <> registro.nmaquina.Text Then
                registro.ShowDialog()
                Me.Hide()
            End If

        Catch
        End Try

        Try
            Dim directorio4 As String = "c:\infodsp\rjalrenor4.dp"
            Dim archivoleido4 As FileStream
            archivoleido4 = File.Open(directorio4, OpenOrCreate, FileAccess.Read)
            Dim midispositivo4 As New StreamReader(archivoleido4)

            ' MREG is reused here for the serial from rjalrenor4.dp.
            MREG = midispositivo4.ReadLine()

            midispositivo4.Close()
            registro.nserie.Text = MREG
            inicio.nserie.Text = MREG
        Catch
        End Try

        Try
            Dim directorio3 As String = "c:\infodsp\rquabevia.dp"
            Dim archivoleido3 As FileStream
            archivoleido3 = File.Open(directorio3, OpenOrCreate, FileAccess.Read)
            Dim midispositivo3 As New StreamReader(archivoleido3)

            SREG = midispositivo3.ReadLine()

            midispositivo3.Close()
            ' These overwrite the same nserie labels set from rjalrenor4.dp, so the rquabevia.dp
            ' value is the one shown.
            registro.nserie.Text = SREG
            inicio.nserie.Text = SREG

            ' A value that differs from registro.Label9 opens the registration dialog again.
            If SREG <> registro.Label9.Text Then

                registro.ShowDialog()
                Me.Hide()

            End If


        Catch
        End Try


        ' Unregistered copies see the registration dialog here; registered ones see the start
        ' dialog with its timer running. Both are modal, and loading resumes after they close.
        If regi <> "1" Then
            registro.ShowDialog()
         
        Else
            inicio.Timer1.Enabled = True
            inicio.ShowDialog()
        End If
' Reached both by the trial GoTo and by falling through from the registration checks.
silleg1:
        NSDK_Ini()
        ' DSPhubc2.fdb is loaded first and its count goes to Text9. DSPhubc.fdb follows and its
        ' count goes to altacliente.Text1.
        cmdLoadDB_Click2()
        cmdLoadDB_Click()

        ' Must come before recuperar_configuracion and every query below, since all of them use
        ' DBCon.
        Conexion()


        ' Row 11 holds the schema version. An empty value arrives as "0" through
        ' recuperar_configuracion's fallback.
        recuperar_configuracion(11)
        versionbd = tvalor
        versionb.Text = versionbd
        If versionbdnec <> versionbd Then
            MsgBox("Por actualizacion de version de JALRENOR es preciso actualizar la base de datos." & Chr(13) & Chr(10) & "Este proceso se realizará automaticamente.", vbExclamation)

            ' Worked case: stored "1.02" against expected "1.03" runs one ALTER and writes "1.03"
            ' to row 11, so the next start skips the upgrade. "1.01" gets both columns. "0" and
            ' any other value change nothing, so the notice returns on every start.
            Select Case versionbd
                Case "0"
                Case "1.01"
                    ' These ALTERs run without Try, so a failure (for example, a column that
                    ' already exists) raises out of Load.
                    Dim sqlString As String = "ALTER TABLE `JALRENOR`.`Usuarios` ADD COLUMN `Direccion` varchar(160);"
                    Dim sqlComand As New MySQLCommand()
                    sqlComand.CommandText = sqlString
                    sqlComand.CommandType = CommandType.Text
                    sqlComand.Connection = DBCon
                    sqlComand.ExecuteNonQuery()

                    sqlString = "ALTER TABLE `JALRENOR`.`USUARIOS` ADD COLUMN `NIF` varchar(30);"
                    sqlComand = New MySQLCommand()
                    sqlComand.CommandText = sqlString
                    sqlComand.CommandType = CommandType.Text
                    sqlComand.Connection = DBCon
                    sqlComand.ExecuteNonQuery()

                    ' Row 11 is written only after both ALTERs succeed.
                    UPDATE_CONFIGURACION(versionbdnec, 11)

                ' Version 1.02 already has Direccion, so it gets only NIF.
                Case "1.02"
                    Dim sqlString As String = "ALTER TABLE `JALRENOR`.`USUARIOS` ADD COLUMN `NIF` varchar(30);"
                    Dim sqlComand As New MySQLCommand()
                    sqlComand.CommandText = sqlString
                    sqlComand.CommandType = CommandType.Text
                    sqlComand.Connection = DBCon
                    sqlComand.ExecuteNonQuery()

                    UPDATE_CONFIGURACION(versionbdnec, 11)


            End Select

        Else
        End If


        recuperar_configuracion(6)
        ' Row 6 set to "1" hides the main form and shows formap modally before the counters are
        ' loaded.
        If tvalor = "1" Then
            Me.Hide()
            formap.ShowDialog()
        Else

        End If
        ' Fills altacliente.codalta with the next client code before any alta form is opened.
        ultid()

        recuperar_configuracion(2)
        nsesion.Text = tvalor

        recuperar_configuracion(3)
        ' For rows 3, 5 and 9, "1" means closed. Any other value, including the "0" fallback,
        ' shows open.
        If tvalor = "1" Then
            estados.Text = "Cerrada"
        Else
            estados.Text = "Abierta"
        End If


        recuperar_configuracion(4)
        nticket.Text = tvalor

        recuperar_configuracion(5)
        If tvalor = "1" Then
            estadot.Text = "Cerrado"
        Else
            estadot.Text = "Abierto"
        End If

        'recuperar ultimo servicio
        recuperar_configuracion(8)
        nservicio.Text = tvalor

        recuperar_configuracion(9)
        If tvalor = "1" Then
            estadoserv.Text = "Cerrado"
        Else
            estadoserv.Text = "Abierto"
        End If


    End Sub
    ''' <summary>
    ''' Reads the trial flag from prudsp1.dp into regipru and the trial start from prudsp2.dp into
    ''' regipru2. Under On Error Resume Next, a file that fails to open leaves its field unchanged
    ''' instead of stopping Load.
    ''' </summary>
    Private Sub comprobar_prueba()
        On Error Resume Next
        Dim archivoleido As FileStream
        archivoleido = File.Open("c:\infodsp\prudsp1.dp", OpenOrCreate, FileAccess.Read)
        Dim midispositivo As New StreamReader(archivoleido)

        regipru = midispositivo.ReadLine()

        midispositivo.Close()
        On Error GoTo 0

        On Error Resume Next
        Dim archivoleido2 As FileStream
        archivoleido2 = File.Open("c:\infodsp\prudsp2.dp", OpenOrCreate, FileAccess.Read)
        Dim midispositivo2 As New StreamReader(archivoleido2)

        regipru2 = midispositivo2.ReadLine()

        midispositivo2.Close()
        ' Error handling is reset between the two reads and after them, so later code in this
        ' method does not run with errors ignored.
        On Error GoTo 0

    End Sub
    ''' <summary>
    ''' Asks information_schema for AUTO_INCREMENT minus one on usuarios. It then shows that number
    ''' plus one as the new client code.
    ''' </summary>
    Sub ultid()

        Dim sqlCommand As New MySQLCommand()

        Dim reader As IDataReader
        Dim estador As Integer
        sqlCommand.Connection = DBCon
        sqlCommand.CommandText = "SELECT AUTO_INCREMENT - 1 AS id FROM information_schema.TABLES WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = 'usuarios'"


        ' Execute the SELECT statement
        Try
            reader = sqlCommand.ExecuteReader()
        Catch
            ' When the query fails, codalta keeps whatever it showed before.
            MsgBox("Error")
            Exit Sub
        End Try
        ' The next code is the id the table gives the next insert (AUTO_INCREMENT), so a deleted
        ' client's code is not shown again. An empty table gives 1.
        While reader.Read

            estador = Val(reader("id"))

        End While

        reader.Close()
        reader = Nothing



        ' With AUTO_INCREMENT at 57 the query gives 56 and the code shown is 57. With no matching
        ' row, estador stays 0 and 1 is shown.
        altacliente.codalta.Text = estador + 1

    End Sub
    ''' <summary>
    ''' Same calculation as ultid for empleados. The result goes to altaempl.codaltae, so
    ''' AUTO_INCREMENT 12 shows 12.
    ''' </summary>
    Sub ultide()

        Dim sqlCommand As New MySQLCommand()

        Dim reader As IDataReader
        Dim estador As Integer
        sqlCommand.Connection = DBCon
        sqlCommand.CommandText = "SELECT AUTO_INCREMENT - 1 AS id FROM information_schema.TABLES WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = 'empleados'"


        ' Execute the SELECT statement
        Try
            reader = sqlCommand.ExecuteReader()
        Catch
            MsgBox("Error")
            Exit Sub
        End Try
        ' Same rule as ultid, for empleados.
        While reader.Read

            estador = Val(reader("id"))

        End While

        reader.Close()
        reader = Nothing



        altaempl.codaltae.Text = estador + 1

    End Sub
    ''' <summary>
    ''' Puts the valor of configuracion row zt into the shared tvalor. If several rows match, the
    ''' last one read wins. With no row, or when the query fails, tvalor keeps the previous call's
    ''' value, so a missing id repeats whatever was read before.
    ''' </summary>
    Sub recuperar_configuracion(ByVal zt As Integer)

        Dim sqlCommand As New MySQLCommand()

        Dim reader As IDataReader
        sqlCommand.Connection = DBCon
        ' zt is an Integer, so the id goes into the query as digits.
        sqlCommand.CommandText = "SELECT valor FROM configuracion where id = " & zt
        sqlCommand.CommandType = CommandType.Text


        ' Execute the SELECT statement
        Try
            reader = sqlCommand.ExecuteReader()
        Catch
            MsgBox("Error " & Err.Description)
            Exit Sub
        End Try
        While reader.Read

            tvalor = CType(reader("valor"), String)

        End While
        reader.Close()
        reader = Nothing


        ' An empty valor becomes 0. That is why the version check has a "0" case and the state
        ' checks read "0" as open.
        If tvalor = "" Then
            tvalor = 0
        End If

    End Sub
    ''' <summary>
    ''' Opens three connections with the same settings: server serv, database JALRENOR, user root,
    ''' port 3306 and the password from PMR.DP.
    ''' </summary>
    Private Sub Conexion()

        bd = "JALRENOR"
        usu = "root"
        DBCon = New MySQLConnection(New MySQLConnectionString(serv, bd, usu, PASS, 3306).AsString)
        DBCon2 = New MySQLConnection(New MySQLConnectionString(serv, bd, usu, PASS, 3306).AsString)
        DBCon3 = New MySQLConnection(New MySQLConnectionString(serv, bd, usu, PASS, 3306).AsString)
        Try
            DBCon.Open()
            DBCon2.Open()
            DBCon3.Open()
        Catch ex As MySQLException
            ' The first Open that fails skips the ones after it and shows crearbd. Connections
            ' already opened stay open.
            crearbd.ShowDialog()

        End Try


    End Sub

    Sub cmdSaveDB_Click()

        Dim fname As String
        fname = "c:\infodsp\DSPhubc.fdb"


        If fname <> "" Then
            ' NSDK_SaveDB returning 0 is taken as success. Any other result shows no message, and
            ' the count is refreshed either way.
            If NSDK_SaveDB(fname) = 0 Then
                MsgBox("Save SearchDB to file success !", 0, "Success")
            End If
        Else
            MsgBox("You must enter filename !", 0, "Error")
        End If
        ActInfoDB()
    End Sub 'cmdSaveDB_Click

    Sub cmdLoadDB_Click()
        ' Errors are ignored, so a missing or unreadable file leaves loading to go on. The result
        ' of NSDK_LoadDB is not acted on.
        On Error Resume Next

        Dim fname As String

        fname = "c:\infodsp\DSPhubc.fdb"

        If fname <> "" Then
            If NSDK_LoadDB(fname) = 0 Then
            End If
        Else
            MsgBox("You must enter filename !", 0, "Error")
        End If
        ActInfoDB()
    End Sub 'cmdLoadDB_Click

    Sub ActInfoDB()
        ' Str puts a leading space before non-negative numbers, so a count of 12 shows as " 12".
        altacliente.Text1.Text = Str(NSDK_GetNumDB())
    End Sub 'ActInfoDB

    ''' <summary>
    ''' Same as cmdLoadDB_Click but for DSPhubc2.fdb. Load calls it first, so its count lands in
    ''' Text9 before the second file is loaded.
    ''' </summary>
    Sub cmdLoadDB_Click2()
        On Error Resume Next

        Dim fname As String

        fname = "c:\infodsp\DSPhubc2.fdb"

        If fname <> "" Then
            If NSDK_LoadDB(fname) = 0 Then
            End If
        Else
            MsgBox("You must enter filename !", 0, "Error")
        End If
        ActInfoDB2()
    End Sub

    Private Sub ActInfoDB2()
        Text9.Text = Str(NSDK_GetNumDB())
    End Sub

    Private Sub ListadoDeClientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListadoDeClientesToolStripMenuItem.Click

        ' The required level comes from nacceso after SHOWacceso(2). With nivelusu 3 and nacceso
        ' "2" the list opens; with nivelusu 1 the message shows and nothing opens.
        SHOWacceso(2)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
            Exit Sub
        End If
        showgrid()
        usuarios.ShowDialog()

    End Sub

    ''' <summary>
    ''' Prefix match on NOMBRE: "Ana" becomes LIKE 'Ana%' and finds Ana and Anabel. An empty search
    ''' becomes LIKE '%' and lists every row with a non-null name.
    ''' </summary>
    Sub BUSQUEDA_CLIENTE_NOMBRE(ByVal nombre As String)

        Dim sqlCommand As New MySQLCommand()


        sqlCommand.Connection = DBCon
        sqlCommand.CommandText = "SELECT * FROM USUARIOS WHERE NOMBRE like '" & EscaparSQL(nombre) & "%'"
        sqlCommand.CommandType = CommandType.Text
        sqlCommand.Connection = DBCon

        Dim mda As New MySQLDataAdapter(sqlCommand)
        Dim Ds As New DataSet()
        ' Fill the adapter using the DataSet

        Try
            mda.Fill(Ds)
            ' Only a successful fill replaces the grid's source. When the fill fails, form19 keeps
            ' its previous results and an error message shows.
            form19.DataGrid1.DataSource = Ds.Tables(0).DefaultView
        Catch
            MsgBox("Error " & Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same prefix search as BUSQUEDA_CLIENTE_NOMBRE, run on the apellidoS column and shown in the
    ''' same form19 grid.
    ''' </summary>
    Sub BUSQUEDA_CLIENTE_apellidos(ByVal nombre As String)

        Dim sqlCommand As New MySQLCommand()


        sqlCommand.Connection = DBCon
        sqlCommand.CommandText = "SELECT * FROM USUARIOS WHERE apellidoS like '" & EscaparSQL(nombre) & "%'"
        sqlCommand.CommandType = CommandType.Text
        sqlCommand.Connection = DBCon

        Dim mda As New MySQLDataAdapter(sqlCommand)
        Dim Ds As New DataSet()
        ' Fill the adapter using the DataSet

        Try
            mda.Fill(Ds)
            form19.DataGrid1.DataSource = Ds.Tables(0).DefaultView
        Catch
            MsgBox("Error " & Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the whole ARTICULOS table into altaart's grid with no filter. When the fill fails, the
    ''' previous data stays and an error message shows.
    ''' </summary>
    Sub SHOWGRID4()

        Dim sqlCommand As New MySQLCommand()


        sqlCommand.Connection = DBCon
        sqlCommand.CommandText = "SELECT * FROM ARTICULOS"
        sqlCommand.CommandType = CommandType.Text
        sqlCommand.Connection = DBCon

        Dim mda As New MySQLDataAdapter(sqlCommand)
        Dim Ds As New DataSet()

        ' Fill the adapter using the DataSet

        Try
            mda.Fill(Ds)
            altaart.DataGrid1.DataSource = Ds.Tables(0).DefaultView
        Catch
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
End Class
