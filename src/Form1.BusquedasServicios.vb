Imports System
Imports NBioBSPCOMLib
Imports MySQLDriverCS
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.IO.Ports
Imports System.Xml.XPath
Imports System.Management


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles backslashes and single quotes so a value stays inside a single-quoted MySQL literal.
    ''' For example, a'b\c becomes a''b\\c.
    ''' </summary>
    Private Function EscaparSQL(ByVal valor As String) As String
        ' Nothing is returned unchanged. Concatenating Nothing with & yields an empty string, so
        ' the literal becomes ''.
        If valor Is Nothing Then Return valor
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Lists sales whose fecha falls between the two strings, both ends included, in the form4
    ''' grid. The strings are compared exactly as given, so they must match the stored date format.
    ''' </summary>
    Public Sub SHOWGRID7fdh(ByVal fecha1 As String, ByVal fecha2 As String)
        Dim comando As New MySQLCommand
        comando.Connection = DBCon
        ' BETWEEN includes both limits, so a one-day search passes the same value twice.
        comando.CommandText = "SELECT N_Serie,N_Ticket,Fecha,Hora,Vendedor,Cliente,N_Articulos,Articulo,Vehiculo,T_cobro,Importe,P_Restados,P_Sumados,T_Operacion,Cerrado FROM ventas where fecha between '" & EscaparSQL(fecha1) & "' And '" & EscaparSQL(fecha2) & "'"
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        Dim adaptador As New MySQLDataAdapter(comando)
        Dim ds As New DataSet
        'creamos un adaptador
        'creamos un dataset
        Try
            'Rellenamos el adaptador con los datos
            adaptador.Fill(ds)
            'Rellenamos el dataGridView con los datos que nos ha proporcionado el adaptador mediante el dataset
            'cargamos los datos en el dataGridView
            'con la siguiente instruccion asignamos la tabla de nuestro dataset al control dataGridView
            'si solo pusieramos ds volcaria la definicion de la tabla y luego los datos de esta.
            'LO ENLAZAMOS CON EL GRID:
            form4.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch ex As Exception
            'Generamos un mensaje de error en caso de que falle la instruccion
            'que va escrita encima
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Same listing filtered by an inclusive amount range, shown in the form5 grid.
    ''' </summary>
    Public Sub SHOWGRID7idh(ByVal importe1 As Double, ByVal importe2 As Double)
        Dim comando As New MySQLCommand
        comando.Connection = DBCon
        comando.CommandText = "SELECT N_Serie,N_Ticket,Fecha,Hora,Vendedor,Cliente,N_Articulos,Articulo,Vehiculo,T_cobro,Importe,P_Restados,P_Sumados,T_Operacion,Cerrado FROM ventas where importe between '" & Str(importe1) & "' And '" & Str(importe2) & "'"
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        Dim adaptador As New MySQLDataAdapter(comando)
        Dim ds As New DataSet
        'creamos un adaptador
        'creamos un dataset
        Try
            'Rellenamos el adaptador con los datos
            adaptador.Fill(ds)
            'Rellenamos el dataGridView con los datos que nos ha proporcionado el adaptador mediante el dataset
            'cargamos los datos en el dataGridView
            'con la siguiente instruccion asignamos la tabla de nuestro dataset al control dataGridView
            'si solo pusieramos ds volcaria la definicion de la tabla y luego los datos de esta.
            'LO ENLAZAMOS CON EL GRID:
            form5.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch ex As Exception
            'Generamos un mensaje de error en caso de que falle la instruccion
            'que va escrita encima
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Exact match on the client code, shown in the form7 grid.
    ''' </summary>
    Public Sub SHOWGRID7c(ByVal codcli As String)
        Dim comando As New MySQLCommand
        comando.Connection = DBCon
        comando.CommandText = "SELECT N_Serie,N_Ticket,Fecha,Hora,Vendedor,Cliente,N_Articulos,Articulo,Vehiculo,T_cobro,Importe,P_Restados,P_Sumados,T_Operacion,Cerrado FROM ventas where cliente = '" & EscaparSQL(codcli) & "'"
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        Dim adaptador As New MySQLDataAdapter(comando)
        Dim ds As New DataSet
        'creamos un dataset
        Try
            'Rellenamos el adaptador con los datos
            adaptador.Fill(ds)
            'Rellenamos el dataGridView con los datos que nos ha proporcionado el adaptador mediante el dataset
            'cargamos los datos en el dataGridView
            'con la siguiente instruccion asignamos la tabla de nuestro dataset al control dataGridView
            'si solo pusieramos ds volcaria la definicion de la tabla y luego los datos de esta.
            'LO ENLAZAMOS CON EL GRID:
            form7.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch ex As Exception
            'Generamos un mensaje de error en caso de que falle la instruccion
            'que va escrita encima
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' The employee code is matched against the vendedor column and shown in the form6 grid.
    ''' </summary>
    Public Sub SHOWGRID7e(ByVal codemple As String)
        Dim comando As New MySQLCommand
        comando.Connection = DBCon
        comando.CommandText = "SELECT N_Serie,N_Ticket,Fecha,Hora,Vendedor,Cliente,N_Articulos,Articulo,Vehiculo,T_cobro,Importe,P_Restados,P_Sumados,T_Operacion,Cerrado FROM ventas where vendedor = '" & EscaparSQL(codemple) & "'"
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        Dim adaptador As New MySQLDataAdapter(comando)
        Dim ds As New DataSet
        'creamos un dataset
        Try
            'Rellenamos el adaptador con los datos
            adaptador.Fill(ds)
            'Rellenamos el dataGridView con los datos que nos ha proporcionado el adaptador mediante el dataset
            'cargamos los datos en el dataGridView
            'con la siguiente instruccion asignamos la tabla de nuestro dataset al control dataGridView
            'si solo pusieramos ds volcaria la definicion de la tabla y luego los datos de esta.
            'LO ENLAZAMOS CON EL GRID:
            form6.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch ex As Exception
            'Generamos un mensaje de error en caso de que falle la instruccion
            'que va escrita encima
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Exact match on the item code, shown in the form8 grid.
    ''' </summary>
    Public Sub SHOWGRID7a(ByVal cart As String)
        Dim comando As New MySQLCommand
        comando.Connection = DBCon
        comando.CommandText = "SELECT N_Serie,N_Ticket,Fecha,Hora,Vendedor,Cliente,N_Articulos,Articulo,Vehiculo,T_cobro,Importe,P_Restados,P_Sumados,T_Operacion,Cerrado FROM ventas where articulo= '" & EscaparSQL(cart) & "'"
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        Dim adaptador As New MySQLDataAdapter(comando)
        Dim ds As New DataSet
        'creamos un dataset
        Try
            'Rellenamos el adaptador con los datos
            adaptador.Fill(ds)
            'Rellenamos el dataGridView con los datos que nos ha proporcionado el adaptador mediante el dataset
            'cargamos los datos en el dataGridView
            'con la siguiente instruccion asignamos la tabla de nuestro dataset al control dataGridView
            'si solo pusieramos ds volcaria la definicion de la tabla y luego los datos de esta.
            'LO ENLAZAMOS CON EL GRID:
            form8.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch ex As Exception
            'Generamos un mensaje de error en caso de que falle la instruccion
            'que va escrita encima
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Services in a given cerrado state within a date range. '0' is the open state used elsewhere
    ''' here, and '2' is set on cancellation. The form18 grid is shared with SHOWGRID7STfdh, so
    ''' whichever runs last is what the grid shows.
    ''' </summary>
    Public Sub SHOWGRID7sfdh(ByVal tipo As String, ByVal fecha1 As Date, ByVal fecha2 As Date)
        Dim comando As New MySQLCommand
        comando.Connection = DBCon
        comando.CommandText = "SELECT * FROM SERVICIOS where (cerrado = '" & EscaparSQL(tipo) & "') and (fecha between '" & Format(fecha1, "yyyy-MM-dd") & "' And '" & Format(fecha2, "yyyy-MM-dd") & "')"
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        Dim adaptador As New MySQLDataAdapter(comando)
        Dim ds As New DataSet
        'creamos un adaptador
        'creamos un dataset
        Try
            'Rellenamos el adaptador con los datos
            adaptador.Fill(ds)
            'Rellenamos el dataGridView con los datos que nos ha proporcionado el adaptador mediante el dataset
            'cargamos los datos en el dataGridView
            'con la siguiente instruccion asignamos la tabla de nuestro dataset al control dataGridView
            'si solo pusieramos ds volcaria la definicion de la tabla y luego los datos de esta.
            'LO ENLAZAMOS CON EL GRID:
            form18.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch ex As Exception
            'Generamos un mensaje de error en caso de que falle la instruccion
            'que va escrita encima
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Every service in the date range, whatever its cerrado state. The result also goes to form18.
    ''' </summary>
    Public Sub SHOWGRID7STfdh(ByVal fecha1 As String, ByVal fecha2 As String)
        Dim comando As New MySQLCommand
        comando.Connection = DBCon
        comando.CommandText = "SELECT * FROM SERVICIOS where fecha between '" & EscaparSQL(fecha1) & "' And '" & EscaparSQL(fecha2) & "'"
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        'creamos un adaptador
        Dim adaptador As New MySQLDataAdapter(comando)
        'creamos un dataset
        Dim ds As New DataSet
        Try
            'Rellenamos el adaptador con los datos
            adaptador.Fill(ds)
            'Rellenamos el dataGridView con los datos que nos ha proporcionado el adaptador mediante el dataset
            'cargamos los datos en el dataGridView
            'con la siguiente instruccion asignamos la tabla de nuestro dataset al control dataGridView
            'si solo pusieramos ds volcaria la definicion de la tabla y luego los datos de esta.
            'LO ENLAZAMOS CON EL GRID:
            form18.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch ex As Exception
            'Generamos un mensaje de error en caso de que falle la instruccion
            'que va escrita encima
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Only open services (cerrado '0') go to the main grid on form3. Closing or cancelling a
    ''' service removes it from this list.
    ''' </summary>
    Public Sub SHOWGRIDservicios()
        Dim comando As New MySQLCommand
        comando.Connection = DBCon
        comando.CommandText = "SELECT * FROM servicios where cerrado= '0'"
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        'creamos un adaptador
        Dim adaptador As New MySQLDataAdapter(comando)
        'creamos un dataset
        Dim ds As New DataSet
        Try
            'Rellenamos el adaptador con los datos
            adaptador.Fill(ds)
            'Rellenamos el dataGridView con los datos que nos ha proporcionado el adaptador mediante el dataset
            'cargamos los datos en el dataGridView
            'con la siguiente instruccion asignamos la tabla de nuestro dataset al control dataGridView
            'si solo pusieramos ds volcaria la definicion de la tabla y luego los datos de esta.
            'LO ENLAZAMOS CON EL GRID"F3":
            form3.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch ex As Exception
            'Generamos un mensaje de error en caso de que falle la instruccion
            'que va escrita encima
            MsgBox("Error " & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Sets VALOR of one configuration row chosen by ID. There is no Try here, so a database error
    ''' reaches the caller.
    ''' </summary>
    Public Sub UPDATE_CONFIGURACION(ByVal YT As String, ByVal zt As Integer)
        Dim consulta As String
        consulta = "update CONFIGURACION set VALOR= '" & EscaparSQL(YT) & "' Where ID = '" & zt & "'"
        Dim comando As New MySQLCommand
        comando.CommandText = consulta
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        comando.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Access rights are kept in a single row, ID 1, which every call overwrites. The confi
    ''' argument is stored in the arqueos column.
    ''' </summary>
    Public Sub Guardar_accesos(ByVal cli As String, ByVal acli As String, ByVal lcli As String, ByVal emp As String, ByVal aemp As String, ByVal lemp As String, ByVal comph As String, ByVal comphc As String, ByVal comphe As String, ByVal tj As String, ByVal lart As String, ByVal ventas As String, ByVal ventasdia As String, ByVal busventas As String, ByVal confi As String, ByVal accesos As String, ByVal opciones As String)
        Dim consulta As String
        consulta = "update accesos set clientes= '" & EscaparSQL(cli) & "', alta_clientes = '" & EscaparSQL(acli) & "', listado_clientes = '" & EscaparSQL(lcli) & "', empleados= '" & EscaparSQL(emp) & "', alta_empleados= '" & EscaparSQL(aemp) & "', listado_empleados= '" & EscaparSQL(lemp) & "', comprobacion_huellas = '" & EscaparSQL(comph) & "', comprobacion_clientes = '" & EscaparSQL(comphc) & "', comprobacion_empleados = '" & EscaparSQL(comphe) & "', tipos_tarjeta = '" & EscaparSQL(tj) & "', listado_articulos = '" & EscaparSQL(lart) & "', ventas = '" & EscaparSQL(ventas) & "', ventas_del_dia = '" & EscaparSQL(ventasdia) & "', busqueda_de_ventas = '" & EscaparSQL(busventas) & "', arqueos = '" & EscaparSQL(confi) & "', accesos = '" & EscaparSQL(accesos) & "', opciones = '" & EscaparSQL(opciones) & "' Where ID = '1'"
        Dim comando As New MySQLCommand
        comando.CommandText = consulta
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        comando.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Loads the company data into form21. update_empresa only ever writes row ID 1.
    ''' </summary>
    Public Sub showempresa()
        Dim reader As IDataReader
        Dim comando As New MySQLCommand
        'definimos el datareader para recoger los datos de la consulta
        comando.Connection = DBCon
        comando.CommandText = "SELECT * FROM empresa"
        'la ordene MYSQL CONSISTENTE EN UNA SELECT
        'EL DATAREADER recogera los datos de la consulta
        Try
            reader = comando.ExecuteReader()

        Catch ex As Exception
            'Si hay un error informamos con el aviso
            MsgBox("Error")

            ' The reader was never assigned, so the method must leave before the loop.
            Exit Sub
        End Try
        ' Each row overwrites the fields, so if several rows exist the last one read is what
        ' shows.
        Do While reader.Read()
            With form21
                .nempresa.Text = reader.Item("empresa")
                .Nif.Text = reader.Item("nif")
                .direccion.Text = reader.Item("direccion")
                .Telefono.Text = reader.Item("telefono")

            End With

        Loop
        ' Closing the reader frees DBCon for the next command.
        reader.Close()
        reader = Nothing

    End Sub
    ''' <summary>
    ''' Overwrites the single company row, ID 1, which showempresa and showempresaventa read.
    ''' </summary>
    Public Sub update_empresa(ByVal empresa As String, ByVal nif As String, ByVal direccion As String, ByVal telefono As String)
        Dim consulta As String
        consulta = "update empresa set empresa= '" & EscaparSQL(empresa) & "', nif = '" & EscaparSQL(nif) & "', direccion ='" & EscaparSQL(direccion) & "', telefono= '" & EscaparSQL(telefono) & "' Where ID = '1'"
        Dim comando As New MySQLCommand
        comando.CommandText = consulta
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        comando.ExecuteNonQuery()
    End Sub


    ''' <summary>
    ''' Saves every edited field of a service plus the incidencia text, and forces cerrado to '2'.
    ''' That takes the service out of the open list and out of delay recalculation.
    ''' </summary>
    Public Sub Guardar_servicio_anulado(ByVal ccli As String, ByVal nomcli As String, ByVal nart As String, ByVal nomart As String, ByVal cart As String, ByVal nomvehi As String, ByVal tcobro As String, ByVal importe As String, ByVal pres As String,
                                        ByVal psum As String, ByVal direc As String, ByVal obser As String, ByVal tele As String, ByVal empleado As String, ByVal retraso As String, ByVal incidencia As String, ByVal id As String)
        importe = Replace(importe, ",", ".")
        pres = Replace(pres, ",", ".")
        psum = Replace(psum, ",", ".")
        Dim consulta As String
        consulta = "update servicios set cliente= '" & EscaparSQL(ccli) & "', nombre_cliente = '" & EscaparSQL(nomcli) & "', n_articulos =' " & EscaparSQL(nart) & "', nombre_articulo= '" & EscaparSQL(nomart) & "', articulo= '" & EscaparSQL(cart) & "', vehiculo= '" & EscaparSQL(nomvehi) & "', t_cobro = '" & EscaparSQL(tcobro) & "', importe = '" & EscaparSQL(importe) & "', P_restados = '" _
       & EscaparSQL(pres) & "', p_sumados = '" & EscaparSQL(psum) & "', direccion = '" & EscaparSQL(direc) & "', observaciones = '" & EscaparSQL(obser) & "', telefono = '" & EscaparSQL(tele) & "', empleado = '" & EscaparSQL(empleado) & "', t_retraso = '" & EscaparSQL(retraso) & "', incidencia = '" & EscaparSQL(incidencia) & "', cerrado = '2' Where ID = '" & EscaparSQL(id) & "'"
        Dim comando As New MySQLCommand
        comando.CommandText = consulta
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        comando.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Like Guardar_servicio_anulado, but the caller picks the cerrado value and no incidencia is
    ''' written.
    ''' </summary>
    Public Sub fin_servicio(ByVal ccli As String, ByVal nomcli As String, ByVal nart As String, ByVal nomart As String, ByVal cart As String, ByVal nomvehi As String, ByVal tcobro As String, ByVal importe As String, ByVal pres As String, ByVal psum As String, ByVal direc As String, ByVal obser As String, ByVal tele As String, ByVal empleado As String, ByVal retraso As String, ByVal id As String, ByVal cerrado As String)
        importe = Replace(importe, ",", ".")
        pres = Replace(pres, ",", ".")
        psum = Replace(psum, ",", ".")
        Dim consulta As String
        consulta = "update servicios set cliente= '" & EscaparSQL(ccli) & "', nombre_cliente = '" & EscaparSQL(nomcli) & "', n_articulos =' " & EscaparSQL(nart) & "', nombre_articulo= '" & EscaparSQL(nomart) & "', articulo= '" & EscaparSQL(cart) & "', vehiculo= '" & EscaparSQL(nomvehi) & "', t_cobro = '" & EscaparSQL(tcobro) & "', importe = '" & EscaparSQL(importe) & "', P_restados = '" _
       & EscaparSQL(pres) & "', p_sumados = '" & EscaparSQL(psum) & "', direccion = '" & EscaparSQL(direc) & "', observaciones = '" & EscaparSQL(obser) & "', telefono = '" & EscaparSQL(tele) & "', empleado = '" & EscaparSQL(empleado) & "', t_retraso = '" & EscaparSQL(retraso) & "', cerrado = '" & EscaparSQL(cerrado) & "' Where ID = '" & EscaparSQL(id) & "'"
        Dim comando As New MySQLCommand
        comando.CommandText = consulta
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        comando.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Saves edits to a service without touching cerrado, so the service keeps its current state.
    ''' </summary>
    Public Sub Guardar_servicio(ByVal ccli As String, ByVal nomcli As String, ByVal nart As String, ByVal nomart As String, ByVal cart As String, ByVal nomvehi As String, ByVal tcobro As String, ByVal importe As String, ByVal pres As String, ByVal psum As String, ByVal direc As String, ByVal obser As String, ByVal tele As String, ByVal empleado As String, ByVal retraso As String, ByVal id As String)
        importe = Replace(importe, ",", ".")
        pres = Replace(pres, ",", ".")
        psum = Replace(psum, ",", ".")
        Dim consulta As String
        consulta = "update servicios set cliente= '" & EscaparSQL(ccli) & "', nombre_cliente = '" & EscaparSQL(nomcli) & "', n_articulos =' " & EscaparSQL(nart) & "', nombre_articulo= '" & EscaparSQL(nomart) & "', articulo= '" & EscaparSQL(cart) & "', vehiculo= '" & EscaparSQL(nomvehi) & "', t_cobro = '" & EscaparSQL(tcobro) & "', importe = '" & EscaparSQL(importe) & "', P_restados = '" _
       & EscaparSQL(pres) & "', p_sumados = '" & EscaparSQL(psum) & "', direccion = '" & EscaparSQL(direc) & "', observaciones = '" & EscaparSQL(obser) & "', telefono = '" & EscaparSQL(tele) & "', empleado = '" & EscaparSQL(empleado) & "', t_retraso = '" & EscaparSQL(retraso) & "' Where ID = '" & EscaparSQL(id) & "'"
        Dim comando As New MySQLCommand
        comando.CommandText = consulta
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        comando.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Records a finished service as a sale row. Every row written here has cerrado '1'.
    ''' </summary>
    Public Sub cerrar_ticket_servicio(ByVal nserie As String, ByVal nticket As String, ByVal fecha As String, ByVal hora As String, ByVal Cven As String, ByVal ccli As String, ByVal nart As String, ByVal cart As String, ByVal nveh As String, ByVal TipoC As String, ByVal impor As String, ByVal Pr As String, ByVal Ps As String, ByVal toperacion As String)
        ' Decimal commas become dots so MySQL reads the number correctly. For example, 12,50 is
        ' stored as 12.50. Only importe, P_restados and P_sumados are converted.
        impor = Replace(impor, ",", ".")
        Ps = Replace(Ps, ",", ".")
        Pr = Replace(Pr, ",", ".")

        Dim consulta As String
        consulta = "INSERT INTO ventas(n_serie,n_ticket,fecha,hora,vendedor, cliente, n_articulos,articulo,vehiculo, T_cobro,importe , P_restados,P_sumados,T_operacion,cerrado) values('" & EscaparSQL(nserie) & "','" & EscaparSQL(nticket) & "','" & EscaparSQL(fecha) & "','" & EscaparSQL(hora) & "','" & EscaparSQL(Cven) & "','" & EscaparSQL(ccli) & "','" & EscaparSQL(nart) & "','" & EscaparSQL(cart) & "','" & EscaparSQL(nveh) & "','" & EscaparSQL(TipoC) & "','" & EscaparSQL(impor) & "','" & EscaparSQL(Pr) & "','" & EscaparSQL(Ps) & "','" & EscaparSQL(toperacion) & "','1')"
        Dim comando As New MySQLCommand
        comando.CommandText = consulta
        comando.CommandType = CommandType.Text
        comando.Connection = DBCon
        comando.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Fills the company header on form3 with the same empresa data.
    ''' </summary>
    Public Sub showempresaventa()
        Dim reader As IDataReader
        Dim comando As New MySQLCommand
        'definimos el datareader para recoger los datos de la consulta
        comando.Connection = DBCon
        comando.CommandText = "SELECT * FROM empresa"
        'la ordene MYSQL CONSISTENTE EN UNA SELECT
        'EL DATAREADER recogera los datos de la consulta
        Try
            reader = comando.ExecuteReader()

        Catch ex As Exception
            'Si hay un error informamos con el aviso
            MsgBox("Error")

            Exit Sub
        End Try
        Do While reader.Read()
            ' A failure while copying a row, such as a NULL column, is ignored and the loop moves
            ' on.
            Try
                form3.nempresa.Text = reader.Item("empresa")
                form3.nif.Text = reader.Item("nif")
                form3.direccion.Text = reader.Item("direccion")
                form3.telefono.Text = reader.Item("telefono")

            Catch ex As Exception

            End Try
        Loop
        reader.Close()
        reader = Nothing
    End Sub
    ''' <summary>
    ''' Recalculates t_retraso, in whole minutes since the service's date and time, for every open
    ''' service.
    ''' </summary>
    Public Sub retrasos()
        Dim reader As IDataReader
        Dim comando As New MySQLCommand
        Dim ht, hv, tret, fech As String
        Dim ides As Integer
        Dim diferencia As Integer
        comando.Connection = DBCon
        ' Only open services are updated, so cancelled or closed ones keep the delay they had when
        ' saved.
        comando.CommandText = "SELECT Id,Hora,Fecha FROM servicios where cerrado= '0' "
        Try
            reader = comando.ExecuteReader()

        Catch ex As Exception
            MsgBox("Error")
            Exit Sub
        End Try
        Do While reader.Read()
            fech = reader.Item("fecha")
            ' The current time is formatted day first, so the stored fecha must parse the same way
            ' as this string.
            ht = Format(Now, "dd/MM/yyyy HH:mm")
            tret = reader.Item("hora")
            ' The stored date and time are joined into one string that DateDiff parses.
            hv = fech & " " & tret
            ' "n" counts minutes. For example, hora 10:15 and now 11:40 on the same day give 85. A
            ' start time still in the future gives a negative value.
            diferencia = DateDiff("n", hv, ht)
            ides = reader.Item("id")
            Dim consulta As String
            consulta = "update servicios set t_retraso= '" & diferencia & "' Where ID = '" & ides & "'"
            Dim sqwl As New MySQLCommand
            sqwl.CommandText = consulta
            sqwl.CommandType = CommandType.Text
            ' DBCon is held by the open reader until the loop ends, so each update goes through
            ' DBCon2.
            sqwl.Connection = DBCon2
            sqwl.ExecuteNonQuery()


        Loop
        reader.Close()
        reader = Nothing
    End Sub
    ''' <summary>
    ''' Identifies the employee from a fingerprint record. On a match it returns the full id and
    ''' shows only its first four characters in codemp2. On no match it shows "----" and returns
    ''' Nothing.
    ''' </summary>
    Public Function UserIdentify4(ByVal sUserFIR As String) As String

        Dim sUserId As String
        ' An empty result means no enrolled fingerprint matched.
        sUserId = NSDK.NSDK_IdentifyUser(sUserFIR, 5)
        If sUserId <> "" Then
            textcompro.BackColor = Color.DarkGreen
            UserIdentify4 = sUserId
            ' Mid keeps the first four characters, so 0012AB becomes 0012. A shorter id is kept
            ' whole.
            sUserId = Mid(sUserId, 1, 4)
            form3.codemp2.Text = sUserId
        Else
            form3.codemp2.Text = "----"
        End If
        ' Receives the full id, not the four-character code, or Nothing when nothing matched.
        CodeSearch5(UserIdentify4)
        Return UserIdentify4
    End Function
    ''' <summary>
    ''' Same as UserIdentify4, but writes to codemp and returns and passes on only the
    ''' four-character code.
    ''' </summary>
    Public Function UserIdentify2(ByVal sUserFIR As String) As String

        Dim UFIR As String
        Dim sUserId As String
        sUserId = NSDK.NSDK_IdentifyUser(sUserFIR, 5)
        If sUserId <> "" Then
            textcompro.BackColor = Color.DarkGreen
            sUserId = Mid(sUserId, 1, 4)
            form3.codemp.Text = sUserId
            ' UFIR is set only on a match. Otherwise it stays Nothing, and that is what is
            ' returned and passed to CodeSearch3.
            UFIR = sUserId
        Else
            form3.codemp.Text = "----"
        End If
        CodeSearch3(UFIR)
        Return UFIR
    End Function

End Class
