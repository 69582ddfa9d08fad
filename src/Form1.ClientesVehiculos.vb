' Handles client sign-up and per-client vehicle records in a MySQL database through the shared
' DBCon connection, and fills a machine code on the registro form from the first disk model that
' WMI reports. Lookup routines run a query, copy the result into controls on form3 or altacliente,
' and close their reader. Write routines build SQL text, passing values through EscaparSQL and
' table names through EscaparIdentificador, and run it with ExecuteNonQuery. Avehiculos_Click
' makes sure a TV-prefixed vehicle table exists for the client in altacliente.codalta, sets
' altavehiculo.cli, and only then calls showgrid2, which reads that field to pick the table. Most
' routines expect DBCon to be open already.
Imports System.Data.SqlClient
Imports system.text
Imports System.Data.OleDb
Imports MySQLDriverCS

Imports System.IO.Ports
Imports System.data
Imports System.Management
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each backtick so the value can sit inside a backtick-quoted MySQL identifier. For
    ''' example, a`b becomes a``b. Callers add the surrounding backticks themselves.
    ''' </summary>
    Private Function EscaparIdentificador(ByVal valor As String) As String
        Return Replace(valor, "`", "``")
    End Function

    ''' <summary>
    ''' Stores the disk model in the shared field modelo_disco and hands it to PasaANumerosH. The
    ''' string that function returns is not used here; its effect is the two labels it sets on
    ''' registro.
    ''' </summary>
    Public Sub VolumeSerialNumber()
        Dim moSearcher As New Management.ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
        Dim disco As discoduro

        ' Each disk overwrites modelo_disco, and the loop stops at the first non-empty model. If
        ' every model is empty, the field ends up holding the last disk's empty model.
        For Each moData As Management.ManagementObject In moSearcher.Get()
            disco = New discoduro
            disco.Tipo = moData("InterfaceType").ToString()
            disco.Modelo = moData("Model").ToString()
            modelo_disco = disco.Modelo
            If Not (disco.Modelo = "") Then Exit For
        Next
        PasaANumerosH(modelo_disco)
    End Sub
    Public Function PasaANumerosH(ByVal texto As String) As String
        Dim deci As String
        Dim hexa As String = ""
        Dim i As Long
        Dim acu As String
        Dim uno As Long = 1
        Dim d1, d2, d3, d4 As String
        Dim n1, n2, n3, n4, n5, n6, n7, n8 As Integer
        Dim l As Long
        l = Len(texto)
        ' Turns each character into two hex digits, so hexa is always twice the length of texto.
        ' For example, "AB" gives "4142".
        For i = uno To l
            acu = Hex(Asc(Mid(texto, i, 1)))
            ' Pads codes below 16 to two digits. For example, Chr(9) gives "09", not "9", which
            ' keeps every later character position aligned.
            If Len(acu) = 1 Then acu = "0" & acu
            hexa = hexa & acu
        Next i
        ' deci keeps the first 30 hex digits, which come from the first 15 characters of texto.
        ' This is the value the function returns.
        deci = Mid(hexa, 1, 30)
        Dim X1 As String = hexa
        n1 = 999
        n2 = 999
        n3 = 999
        n4 = 999
        n5 = 999
        n6 = 999
        n7 = 999
        n8 = 999
        ' Val reads a single hex digit. It gives 0 for the letters A–F, and also for positions
        ' past the end of X1, where Mid returns "". For "4142", n1 = 999 - 4*72 = 711. n2 stays
        ' 999, because position 12 does not exist in a 4-digit string.
        n1 = n1 - Val(Mid(X1, 1, 1)) * 72
        n2 = n2 - Val(Mid(X1, 12, 1)) * 54
        n3 = n3 - Val(Mid(X1, 3, 1)) * 5
        n4 = n4 - Val(Mid(X1, 14, 1)) * 85
        n5 = n5 - Val(Mid(X1, 25, 1)) * 13
        n6 = n6 - Val(Mid(X1, 6, 1)) * 69
        n7 = n7 - Val(Mid(X1, 27, 1)) * 91
        n8 = n8 - Val(Mid(X1, 18, 1)) * 59
        ' The eight values are shown as dash-separated decimals. The derived codes are built
        ' below.
        registro.nmaquina.Text = "" & n1 & "-" & n2 & "-" & n3 & "-" & n4 & "-" & n5 & "-" & n6 & "-" & n7 & "-" & n8

        ' Every n stays positive, because the smallest possible is n7 = 180, so Hex never sees a
        ' negative number. For "4142" this gives d1 = 724, d2 = 4008, d3 = 2214 and d4 = 7994, and
        ' the label reads JALRENOR-2D4-FA8-8A6-1F3A.
        d1 = CStr(n1 + 13)
        d2 = CStr(((n2 + 15) + (n3 + 11)) * 2)
        d3 = CStr((n4 + 2) + (n6 + 214))
        d4 = CStr((n7 + 2) + (n8 * 7))

        ' Hex turns each decimal string into an upper-case hexadecimal number for the label.
        registro.Label9.Text = "JALRENOR-" & Hex(d1) & "-" & Hex(d2) & "-" & Hex(d3) & "-" & Hex(d4)
        Return (deci)
    End Function
    ''' <summary>
    ''' Reopens DBCon through Conexion, counts the rows in TARJETAS_UTILIZADAS whose numero matches,
    ''' and closes the connection afterwards.
    ''' </summary>
    Public Sub buscar_TARJETAS_UTILIZADAS_alta(ByVal num As String)
        Dim selectcommand As String = "SELECT * FROM TARJETAS_UTILIZADAS where numero = '" & EscaparSQL(num) & "';"
        If DBCon IsNot Nothing Then DBCon.Close()
        Conexion()
        Dim MySQLDA As New MySQLDataAdapter(selectcommand, DBCon)
        Dim DataSet As New DataSet

        Try
            MySQLDA.Fill(DataSet)
        Catch ex As Exception
            MsgBox("Error " & Err.Description)
            Exit Sub
        End Try

        ' Only the row count is used. The result goes to altacliente.sin_usar, so zero means no
        ' matching row.
        Dim record_count As Integer = DataSet.Tables(0).Rows.Count

        MySQLDA = Nothing
        DataSet = Nothing
        DBCon.Close()

        altacliente.sin_usar.Text = record_count
    End Sub
    ''' <summary>
    ''' Does the same count for form3.sin_us, but uses DBCon as it stands. It does not reopen or
    ''' close the connection.
    ''' </summary>
    Public Sub buscar_TARJETAS_UTILIZADAS(ByVal num As String)
        Dim selectcommand As String = "SELECT * FROM TARJETAS_UTILIZADAS where numero = '" & EscaparSQL(num) & "';"
        Dim MySQLDA As New MySQLDataAdapter(selectcommand, DBCon)
        Dim DataSet As New DataSet

        Try
            MySQLDA.Fill(DataSet)
        Catch ex As Exception
            MsgBox("Error " & Err.Description)
            Exit Sub
        End Try

        Dim record_count As Integer = DataSet.Tables(0).Rows.Count

        MySQLDA = Nothing
        DataSet = Nothing
        form3.sin_us.Text = record_count
    End Sub
    ''' <summary>
    ''' num is an Integer, so only digits (and a possible sign) end up between the quotes. MySQL
    ''' compares the quoted text against numero.
    ''' </summary>
    Public Sub buscar_tipo_tarjeta(ByVal num As Integer)
        Dim my_com As New MySQLCommand
        my_com.Connection = DBCon
        my_com.CommandText = "SELECT * FROM tipos_tarjeta where numero = '" & num & "';"
        Dim my_reader As IDataReader
        Try
            my_reader = my_com.ExecuteReader()
        Catch ex As Exception
            MsgBox("No se encontro el tipo de tarjeta")
            Exit Sub
        End Try
        ' When several rows match, the last one read sets both fields. When none match, dtotarjeta
        ' and tipotarjeta keep their previous text.
        Do While my_reader.Read()
            With form3
                .dtotarjeta.Text = my_reader("Descuento")
                .tipotarjeta.Text = my_reader.Item("nombre")
            End With
        Loop
        ' Closing the reader frees DBCon for the next command sent on it.
        my_reader.Close()
        my_reader = Nothing

    End Sub
    ''' <summary>
    ''' Does the same as buscar_tipo_tarjeta, but fills the discount and card-type fields on
    ''' altacliente instead of form3.
    ''' </summary>
    Public Sub buscar_tipo_tarjeta_alta(ByVal num As Integer)
        Dim my_com As New MySQLCommand
        my_com.Connection = DBCon
        my_com.CommandText = "SELECT * FROM tipos_tarjeta where numero = '" & num & "';"
        Dim my_reader As IDataReader
        Try
            my_reader = my_com.ExecuteReader()
        Catch ex As Exception
            MsgBox("No se encontro el tipo de tarjeta")
            Exit Sub
        End Try
        Do While my_reader.Read()
            With altacliente
                .dto.Text = my_reader("Descuento")
                .tipot.Text = my_reader.Item("nombre")
            End With
        Loop
        my_reader.Close()
        my_reader = Nothing

    End Sub
    ''' <summary>
    ''' When several rows match, the last one read wins. When none match, localtarjeta keeps its
    ''' previous text.
    ''' </summary>
    Public Sub buscar_asociacion_local(ByVal num As Integer)
        Dim my_com As New MySQLCommand
        my_com.Connection = DBCon
        my_com.CommandText = "SELECT * FROM asociacion_local where numero ='" & num & "';"
        Dim my_reader As IDataReader
        Try
            my_reader = my_com.ExecuteReader()
        Catch ex As Exception
            MsgBox("No se encontro el tipo de tarjeta")
            Exit Sub
        End Try
        Do While my_reader.Read()
            With form3
                .localtarjeta.Text = my_reader.Item("nombre")
            End With
        Loop
        my_reader.Close()
        my_reader = Nothing

    End Sub
    ''' <summary>
    ''' Does the same as buscar_asociacion_local, but writes into altacliente.local. The last
    ''' matching row wins, and an empty result leaves the field unchanged.
    ''' </summary>
    Public Sub buscar_asociacion_local_alta(ByVal num As Integer)
        Dim my_com As New MySQLCommand
        my_com.Connection = DBCon
        my_com.CommandText = "SELECT * FROM asociacion_local where numero ='" & num & "';"
        Dim my_reader As IDataReader
        Try
            my_reader = my_com.ExecuteReader()
        Catch ex As Exception
            MsgBox("No se encontro el tipo de tarjeta")
            Exit Sub
        End Try
        Do While my_reader.Read()
            With altacliente
                .local.Text = my_reader.Item("nombre")
            End With
        Loop
        my_reader.Close()
        my_reader = Nothing

    End Sub
    Public Sub Avehiculos_Click()
        Try
            Dim strSQLcreateTable As String
            Dim MySQLCommand As MySQLCommand
            ' The table name is "TV" plus the client code. For example, code 125 gives table
            ' TV125, which starts with a single auto-increment id column.
            strSQLcreateTable = "CREATE TABLE `JALRENOR`.`TV" & EscaparIdentificador(altacliente.codalta.Text) & "` (" & _
                  "  `id` int(11) NULL AUTO_INCREMENT," & _
                    "  PRIMARY KEY (`id`)) ENGINE=InnoDB;"

            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon


            MySQLCommand.ExecuteNonQuery()

            ' Each column is added in its own statement. All of them share one Try, so a failure
            ' at any step skips the ones after it.
            strSQLcreateTable = "ALTER TABLE `JALRENOR`.`TV" & EscaparIdentificador(altacliente.codalta.Text) & "` ADD COLUMN `Marca` varchar(40) NULL DEFAULT NULL;"
            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon
            MySQLCommand.ExecuteNonQuery()

            strSQLcreateTable = "ALTER TABLE `JALRENOR`.`TV" & EscaparIdentificador(altacliente.codalta.Text) & "` ADD COLUMN `Modelo` varchar(40) NULL DEFAULT NULL;"
            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon
            MySQLCommand.ExecuteNonQuery()

            strSQLcreateTable = "ALTER TABLE `JALRENOR`.`TV" & EscaparIdentificador(altacliente.codalta.Text) & "` ADD COLUMN `Matricula` varchar(20) NULL DEFAULT NULL;"
            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon
            MySQLCommand.ExecuteNonQuery()
        Catch
        End Try

        ' cli must be set before showgrid2 runs, because showgrid2 builds its table name from this
        ' field. Because the Catch is empty, the dialog still opens when the table already exists
        ' and CREATE TABLE fails.
        altavehiculo.cli.Text = altacliente.codalta.Text
        ' ref holds the full table name, with the TV prefix, while cli holds only the client code.
        altavehiculo.ref.Text = "TV" & altacliente.codalta.Text
        showgrid2()
        altavehiculo.rellenar_marcas()

        altavehiculo.ShowDialog()
    End Sub
    Public Sub nuevos_datos_vehiculo(ByVal marca As String, ByVal modelo As String, ByVal matricula As String, ByVal tabla As String)

        ' Assign command text.
        Dim strSQLcreateTable As String = "INSERT INTO `" & EscaparIdentificador(tabla) & "` (marca,modelo,matricula) values('" & EscaparSQL(marca) & "','" & EscaparSQL(modelo) & "','" & EscaparSQL(matricula) & "')"
        Dim MySQLCommand As MySQLCommand

        ' Assign command to commandText.

        MySQLCommand = New MySQLCommand()
        MySQLCommand.CommandText = strSQLcreateTable
        MySQLCommand.CommandType = CommandType.Text
        MySQLCommand.Connection = DBCon
        MySQLCommand.ExecuteNonQuery()

    End Sub
    Public Sub Mod_datos_vehiculo(ByVal marca As String, ByVal modelo As String, ByVal matricula As String, ByVal tabla As String, ByVal id As Integer)

        ' Assign command text.
        Dim strSQLcreateTable As String = "update `" & EscaparIdentificador(tabla) & "` set marca= '" & EscaparSQL(marca) & "', modelo = '" & EscaparSQL(modelo) & "', matricula = '" & EscaparSQL(matricula) & "' Where ID = '" & id & "'"
        Dim MySQLCommand As MySQLCommand

        ' Assign command to commandText.

        MySQLCommand = New MySQLCommand()
        MySQLCommand.CommandText = strSQLcreateTable
        MySQLCommand.CommandType = CommandType.Text
        MySQLCommand.Connection = DBCon
        MySQLCommand.ExecuteNonQuery()

    End Sub
    Public Sub showgrid2()
        Dim cmd As New MySQLCommand
        cmd.Connection = DBCon
        ' Reads the whole vehicle table for the client in altavehiculo.cli. For example, cli "125"
        ' queries `TV125`.
        cmd.CommandText = "SELECT * FROM `TV" & EscaparIdentificador(altavehiculo.cli.Text) & "`; "
        cmd.CommandType = CommandType.Text
        cmd.Connection = DBCon
        Dim MySQLDA As New MySQLDataAdapter(cmd)
        Dim DataSet As New DataSet
        Try
            MySQLDA.Fill(DataSet)
            ' The grid binds to the DefaultView of the first result table. If the fill fails, a
            ' message is shown and the grid keeps its previous source.
            altavehiculo.DataGrid1.DataSource = DataSet.Tables(0).DefaultView
        Catch ex As Exception
            MsgBox("Error " & Err.Description)
            Exit Sub
        End Try
    End Sub
    Public Sub showgrid3()
        Dim cmd As New MySQLCommand
        cmd.Connection = DBCon
        cmd.CommandText = "SELECT * FROM empleados;"
        cmd.CommandType = CommandType.Text
        cmd.Connection = DBCon
        Dim MySQLDA As New MySQLDataAdapter(cmd)
        Dim DataSet As New DataSet
        Try
            MySQLDA.Fill(DataSet)
            ' Works like showgrid2, but binds the whole empleados table to the grid on the
            ' empleados form.
            empleados.DataGrid2.DataSource = DataSet.Tables(0).DefaultView
        Catch ex As Exception
            MsgBox("Error " & Err.Description)
            Exit Sub
        End Try
    End Sub
    Public Sub Command4_Click()
        Dim acivalta As Integer
        ' CInt throws if codalta is empty or not a number, before any NSDK call is made.
        acivalta = CInt(altacliente.codalta.Text)
        Dim myFIR As String
        myFIR = NSDK_GetUserFIR()
        ' An empty string from NSDK_GetUserFIR stops the routine. Only a return of 0 from
        ' NSDK_AddFIR leads to the updates below.
        If myFIR <> "" Then
            If NSDK_AddFIR(myFIR, acivalta) = 0 Then

                ' For example, client code 41 puts 42 into Text1. ActInfoDB is then called and
                ' Button3 is enabled.
                altacliente.Text1.Text = acivalta + 1
                ActInfoDB()
                altacliente.Button3.Enabled = True
            End If
        End If

    End Sub
    Public Sub guardaralta_Click()


        If altacliente.nombrealta.Text = "" Or altacliente.apellidosalta.Text = "" Then
            MsgBox("Introduca Nombre y Apellidos")
        Else
            Dim anocumple As String
            Dim ACTIVO As String
            Dim nLAVADOS As Integer

            ' Val turns non-numeric input into 0, so a year like "abc" is stored as '0'.
            anocumple = Val(altacliente.ANACIMIENTOALTA.Text)
            ACTIVO = 1
            nLAVADOS = 0
            ' The duplicate check compares codalta against usuarios.ID. A duplicate shows a
            ' warning, and the form is cleared just the same.
            If DupCheck(altacliente.codalta.Text) = True Then
                MsgBox("Duplicate Record ", 0 + 0, "Warning")
            Else
                ' cmdSaveDB_Click runs before the INSERT for usuarios is built and executed.
                cmdSaveDB_Click()
                ' Every column value is sent as a quoted string. Text fields go through
                ' EscaparSQL; the numeric locals are inserted as their string form.
                Dim strSQLcreateTable As String = "INSERT INTO usuarios(direccion,nif,nombre,APELLIDOS,telefono,fechaalta,EMAIL,ANACIMIENTO, TABLA_VEHICULOS, PUNTOS,SALDO, nLAVADOS,ACTIVO ,dto,local,comentarios) values('" & EscaparSQL(altacliente.direccion.Text) & "','" & EscaparSQL(altacliente.Nif.Text) & "','" & EscaparSQL(altacliente.nombrealta.Text) & "','" & EscaparSQL(altacliente.apellidosalta.Text) & "','" & EscaparSQL(altacliente.telefonoalta.Text) & "','" & EscaparSQL(altacliente.faltaalta.Text) & "','" & EscaparSQL(altacliente.emailalta.Text) & "','" & anocumple & "','" & EscaparSQL(TVEHICULOS) & "','" & EscaparSQL(altacliente.puntos.Text) & "','" & EscaparSQL(altacliente.saldo.Text) & "','" & Val(nLAVADOS) & "','" & ACTIVO & "','" & EscaparSQL(altacliente.dto.Text) & "','" & EscaparSQL(altacliente.local.Text) & "','" & EscaparSQL(altacliente.comentarios.Text) & "')"

                Dim MySQLCommand As MySQLCommand
                ' Assign command to commandText.

                MySQLCommand = New MySQLCommand()
                MySQLCommand.CommandText = strSQLcreateTable
                MySQLCommand.CommandType = CommandType.Text
                MySQLCommand.Connection = DBCon
                MySQLCommand.ExecuteNonQuery()
            End If

            ' The form is reset whether or not a record was saved. faltaalta gets today's date as
            ' yyyy/MM/dd and dto goes back to "0".
            altacliente.codalta.Text = ""
            altacliente.nombrealta.Text = ""
            altacliente.apellidosalta.Text = ""
            altacliente.telefonoalta.Text = ""
            altacliente.faltaalta.Text = Format(Now(), "yyyy/MM/dd")
            altacliente.emailalta.Text = ""
            altacliente.puntos.Text = ""
            altacliente.saldo.Text = ""
            altacliente.ANACIMIENTOALTA.Text = ""
            With altacliente
                .local.Text = ""
                .dto.Text = "0"
                .tipot.Text = ""
            End With
            ultid()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only when the last row read has an ID equal to chkID. It returns False when no
    ''' row matches or when the query fails, because the function's default value is left untouched.
    ''' </summary>
    Private Function DupCheck(ByVal chkID As String) As Boolean

        'Purpose: check if record entered is already in the table
        Dim my_com As New MySQLCommand
        my_com.Connection = DBCon
        my_com.CommandText = "select * from usuarios where ID = '" & EscaparSQL(chkID) & "'"
        Dim my_reader As IDataReader

        Try
            my_reader = my_com.ExecuteReader()
        Catch ex As Exception
            MsgBox("No se encontro el tipo de tarjeta")
            Exit Function
        End Try


        Do While my_reader.Read()

            ' The ID comes back as an Object and is compared with the string chkID through late
            ' binding.
            If chkID = my_reader.Item("ID") Then
                DupCheck = True
            Else
                DupCheck = False
            End If

        Loop
        my_reader.Close()
        my_reader = Nothing

    End Function
    ''' <summary>
    ''' Runs the same check as DupCheck, against the empleados table.
    ''' </summary>
    Private Function DupCheck2(ByVal chkID As String) As Boolean

        'Purpose: check if record entered is already in the table
        Dim my_com As New MySQLCommand
        my_com.Connection = DBCon
        my_com.CommandText = "select * from empleados where ID = '" & EscaparSQL(chkID) & "'"
        Dim my_reader As IDataReader

        Try
            my_reader = my_com.ExecuteReader()
        Catch ex As Exception
            MsgBox("No se encontro el tipo de tarjeta")
            Exit Function
        End Try


        Do While my_reader.Read()

            If chkID = my_reader.Item("ID") Then
                DupCheck2 = True
            Else
                DupCheck2 = False
            End If

        Loop
        my_reader.Close()
        my_reader = Nothing

    End Function
    ''' <summary>
    ''' Creates a fixed table of per-client totals. The counts and amounts are stored as varchar
    ''' columns. If the table already exists, CREATE TABLE fails and the empty Catch skips every
    ''' ALTER without showing a message.
    ''' </summary>
    Public Sub Temporal_desglose_clientes()
        Try
            Dim strSQLcreateTable As String
            Dim MySQLCommand As MySQLCommand
            strSQLcreateTable = "CREATE TABLE `JALRENOR`.`Temporal_desglose_clientes` (" & _
                  "  `id` int(11) NULL AUTO_INCREMENT," & _
                    "  PRIMARY KEY (`id`)) ENGINE=InnoDB;"

            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon


            MySQLCommand.ExecuteNonQuery()

            ' Codigo_Cliente allows up to 5 characters, so a client code longer than that does not
            ' fit the column.
            strSQLcreateTable = "ALTER TABLE `JALRENOR`.`Temporal_desglose_clientes` ADD COLUMN `Codigo_Cliente` varchar(5) NULL DEFAULT NULL;"
            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon
            MySQLCommand.ExecuteNonQuery()

            strSQLcreateTable = "ALTER TABLE `JALRENOR`.`Temporal_desglose_clientes` ADD COLUMN `Nombre` varchar(40) NULL DEFAULT NULL;"
            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon
            MySQLCommand.ExecuteNonQuery()

            strSQLcreateTable = "ALTER TABLE `JALRENOR`.`Temporal_desglose_clientes` ADD COLUMN `Numero_de_Compras` varchar(5) NULL DEFAULT NULL;"
            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon
            MySQLCommand.ExecuteNonQuery()

            strSQLcreateTable = "ALTER TABLE `JALRENOR`.`Temporal_desglose_clientes` ADD COLUMN `Importe_Consumido` varchar(8) NULL DEFAULT NULL;"
            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon
            MySQLCommand.ExecuteNonQuery()

            strSQLcreateTable = "ALTER TABLE `JALRENOR`.`Temporal_desglose_clientes` ADD COLUMN `Puntos_Consumidos` varchar(8) NULL DEFAULT NULL;"
            MySQLCommand = New MySQLCommand()
            MySQLCommand.CommandText = strSQLcreateTable
            MySQLCommand.CommandType = CommandType.Text
            MySQLCommand.Connection = DBCon
            MySQLCommand.ExecuteNonQuery()
        Catch
        End Try
    End Sub
End Class
