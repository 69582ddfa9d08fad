' Fills controls on other forms from a MySQL connection held in DBCon, and writes employee and
' customer-breakdown rows back to it. Most readers build a SQL string, pass text values through
' EscaparSQL, open a reader, show a message and return if execution throws, then loop over the
' rows and close the reader. Totals are kept only as text in the target controls, so the summing
' methods reset them to "0" and re-parse them on every row. The customer breakdown inserts rows
' into temporal_desglose_clientes, binds that table to a grid and later drops it; Exportar writes
' any DataGridView to a semicolon-separated file.
Imports System.IO
Imports System.Text
Imports NBioBSPCOMLib

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Looks up the usuarios row whose id equals tipo. If no row matches, desgloseclientes.nom
    ''' keeps its previous text.
    ''' </summary>
    Public Sub SHOWDATAnombrecli(ByVal tipo As String)


        Dim myDR As IDataReader
        With desgloseclientes
            Dim myDBCmd As New MySQLDriverCS.MySQLCommand()


            myDBCmd.Connection = DBCon


            myDBCmd.CommandText = ("SELECT nombre FROM usuarios where id = '" & EscaparSQL(tipo) & "';")

            Try
                myDR = myDBCmd.ExecuteReader()

            Catch
                MsgBox("error")
                Exit Sub
            End Try

            ' If several rows match, each overwrites the last, so the final row's nombre is what
            ' stays.
            Do While myDR.Read()
                .nom.Text = myDR.Item("nombre")
            Loop

            myDR.Close() ' DONT FORGET!
            myDR = Nothing
        End With
    End Sub
    ''' <summary>
    ''' Same lookup as SHOWDATAnombrecli, but against articulos, and the result goes to
    ''' desglosearticulos.nom.
    ''' </summary>
    Public Sub SHOWDATAnombreart(ByVal tipo As String)


        Dim myDR As IDataReader
        With desglosearticulos
            Dim myDBCmd As New MySQLDriverCS.MySQLCommand()


            myDBCmd.Connection = DBCon


            myDBCmd.CommandText = ("SELECT nombre FROM articulos where id = '" & EscaparSQL(tipo) & "';")

            Try
                myDR = myDBCmd.ExecuteReader()

            Catch
                MsgBox("error")
                Exit Sub
            End Try

            Do While myDR.Read()
                .nom.Text = myDR.Item("nombre")
            Loop

            myDR.Close() ' DONT FORGET!
            myDR = Nothing
        End With
    End Sub

    ''' <summary>
    ''' Counts and sums the ventas rows for one customer between two dates. BETWEEN includes both
    ''' end days, and only the day part of each Date reaches the query.
    ''' </summary>
    Public Sub SHOWDATAdesgloseclientes(ByVal tipo As String, ByVal fecha1 As Date, ByVal fecha2 As Date)
        Dim myDR As IDataReader
        With desgloseclientes
            ' The loop adds to whatever these controls hold, so they must start at zero. On a
            ' query error they stay at zero.
            .nvendidos.Text = "0"
            .importe.Text = "0"
            .puntos.Text = "0"
            Dim myDBCmd As New MySQLDriverCS.MySQLCommand()

            myDBCmd.Connection = DBCon

            myDBCmd.CommandText = ("SELECT * FROM ventas where (cliente = '" & EscaparSQL(tipo) & "') and (fecha between '" & Format(fecha1, "yyyy-MM-dd") & "' And '" & Format(fecha2, "yyyy-MM-dd") & "')")

            Try
                myDR = myDBCmd.ExecuteReader()

            Catch
                MsgBox("Error")
                Exit Sub

            End Try

            Do While myDR.Read()
                ' Example: two rows with importe 10.5 and 4 and p_restados 0 and 20 give nvendidos
                ' 2, importe 14.5 and puntos 20. Each running total is read back with CDbl, so it
                ' depends on the current culture parsing the text it just wrote.
                .nvendidos.Text = (Val(.nvendidos.Text) + 1)
                .importe.Text = CDbl(.importe.Text) + myDR.Item("importe")
                .puntos.Text = CDbl(.puntos.Text) + myDR.Item("p_restados")

            Loop

            myDR.Close() ' DONT FORGET!
            myDR = Nothing
        End With
    End Sub


    ''' <summary>
    ''' Reads every usuarios row and keeps the id of the last one the server returns. With no ORDER
    ''' BY, that is whatever order the server uses. An empty table leaves rbit at 0.
    ''' </summary>
    Public Sub numcli()

        Dim rbit As Integer
        Dim myDR As IDataReader

        Dim myDBCmd As New MySQLDriverCS.MySQLCommand()

        myDBCmd.Connection = DBCon

        myDBCmd.CommandText = ("SELECT * FROM usuarios ")

        Try
            myDR = myDBCmd.ExecuteReader()

        Catch
            MsgBox("Error")

            Exit Sub

        End Try

        Do While myDR.Read()

            rbit = Val(myDR.Item("id"))
        Loop

        myDR.Close() ' DONT FORGET!
        myDR = Nothing

        desgloseclientes.nart.Text = rbit
    End Sub

    ''' <summary>
    ''' Every value, numeric ones included, is sent as a quoted string. There is no Try here, so a
    ''' failed insert throws to the caller.
    ''' </summary>
    Public Sub nuevos_datos_desglose_clientes(ByVal codigo As String, ByVal nombre As String, ByVal cantidad As String, ByVal importe As String, ByVal Puntos As String)
        Dim strSQL As String
        Dim MyDBCmd As MySQLDriverCS.MySQLCommand
        strSQL = ("INSERT INTO temporal_desglose_clientes (Codigo_cliente,nombre,Numero_de_Compras,Importe_consumido,puntos_consumidos) values('" & EscaparSQL(codigo) & "','" & EscaparSQL(nombre) & "','" & EscaparSQL(cantidad) & "','" & EscaparSQL(importe) & "','" & EscaparSQL(Puntos) & "')")

        MyDBCmd = New MySQLDriverCS.MySQLCommand()
        MyDBCmd.CommandText = strSQL
        MyDBCmd.CommandType = CommandType.Text
        MyDBCmd.Connection = DBCon
        MyDBCmd.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Binds the DefaultView of the first filled table to DataGrid4. A failed fill shows
    ''' Err.Description and leaves the grid's previous source in place.
    ''' </summary>
    Public Sub SHOWGRIDdesglose_clientes()
        Dim MySQLDataAdapter1 As MySQLDriverCS.MySQLDataAdapter
        Dim DataSet1 As DataSet
        Dim DBCmd As MySQLDriverCS.MySQLCommand
        DBCmd = New MySQLDriverCS.MySQLCommand()
        DBCmd.Connection = DBCon
        DBCmd.CommandText = "SELECT * FROM temporal_desglose_clientes"
        DBCmd.CommandType = CommandType.Text
        DBCmd.Connection = DBCon
        MySQLDataAdapter1 = New MySQLDriverCS.MySQLDataAdapter(DBCmd)
        DataSet1 = New DataSet()
        Try
            MySQLDataAdapter1.Fill(DataSet1)
            desgloseclientes.DataGrid4.DataSource = DataSet1.Tables(0).DefaultView
        Catch
            MsgBox("Error " & Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Drops the table from the JALRENOR schema with no Try. Any later insert or grid fill needs
    ''' the table to exist again.
    ''' </summary>
    Public Sub borrar_Temporal_desglose_clientes()
        Dim strSQL As String
        Dim MyDBCmd As MySQLDriverCS.MySQLCommand
        strSQL = "drop TABLE `JALRENOR`.`Temporal_desglose_clientes`;"
        MyDBCmd = New MySQLDriverCS.MySQLCommand()
        MyDBCmd.CommandText = strSQL
        MyDBCmd.CommandType = CommandType.Text
        MyDBCmd.Connection = DBCon
        MyDBCmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Writes a header line of column Names, then one line per grid row, with cells joined by ";".
    ''' The file name comes from Now.ToString with "/" and ":" replaced by "-", so it can be used as
    ''' a Windows file name.
    ''' </summary>
    Function Exportar(ByVal datgr As DataGridView)
        Dim filas As Integer = datgr.RowCount
        Dim columnas As Integer = datgr.ColumnCount
        Dim i, n As Object
        Dim Nombre As String = Now.ToString()
        Nombre = Replace(Nombre, "/", "-")
        Nombre = Replace(Nombre, ":", "-")
        Dim Link As String
        Link = "c:\Informes\" & "Informe" & " - " & Nombre & ".csv"
        Try
            ' Removes any file left under the same name. File.OpenWrite does not truncate, so an
            ' old, longer file would otherwise keep its tail. Errors are ignored.
            System.IO.File.Delete(Link)
        Catch
        End Try

        Try
            ' MkDir throws when the folder already exists, so the error is ignored.
            MkDir("c:\informes")
        Catch
        End Try

        Dim linea As Object
        Dim stream As Stream = File.OpenWrite(Link)
        ' Encoding.UTF8 writes a byte-order mark at the start of the file.
        Dim newFile As New StreamWriter(stream, Encoding.UTF8)
        For i = 0 To columnas - 1
            linea = linea & datgr.Columns.Item(i).Name & ";"
        Next
        ' Drops the trailing separator, so columns A and B give "A;B;" then "A;B".
        linea = Mid(linea, 1, linea.ToString.Length - 1)
        newFile.WriteLine(linea)
        linea = Nothing
        ' RowCount includes the new-row placeholder when the grid allows adding rows, and that row
        ' is written as empty cells.
        For n = 0 To filas - 1
            For i = 0 To columnas - 1
                linea = linea & datgr.Item(i, n).Value & ";"
            Next
            linea = Mid(linea, 1, linea.ToString.Length - 1)
            newFile.WriteLine(linea)
            linea = Nothing
        Next
        newFile.Close()
        Try
            ' Opens the file with the application registered for .csv. If that fails, the file is
            ' still written and the exception message is shown.
            Process.Start(Link)
            MsgBox("El informe se guardo en la carpeta 'C:\Informes'")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, ex.Source)
        End Try
    End Function
    ''' <summary>
    ''' Enrolls a fingerprint under the number typed in codaltae. That text is converted implicitly
    ''' to Integer, so a non-numeric value throws. An empty string from NSDK_GetUserFIR counts as
    ''' failure and changes nothing.
    ''' </summary>
    Public Sub tomar_huella_empleado()
        Dim strUserFIR As String
        Dim numfir As Integer
        numfir = altaempl.codaltae.Text
        strUserFIR = NSDK_GetUserFIR()
        If strUserFIR = "" Then
            ' Unsuccess. 
        Else
            ' Success. User enrolled
            Dim intRet As Integer
            intRet = NSDK_AddFIR(strUserFIR, numfir)
            ' Only a zero return is treated as success. It puts the next number in Text9,
            ' refreshes the info display and enables Button3.
            If intRet = 0 Then
                altaempl.Text9.Text = numfir + 1
                ActInfoDB()
                altaempl.Button3.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Requires a name and surname, then refuses the save when DupCheck2 reports the code. In both
    ''' the duplicate and saved cases the form is cleared and ultide runs.
    ''' </summary>
    Public Sub guardaraltae_Click()

        With altaempl

            If .nombrealtae.Text = "" Or .apellidosaltae.Text = "" Then
                MsgBox("Introduca Nombre y Apellidos")
            Else
                Dim strSQL As String
                Dim MyDBCmd As MySQLDriverCS.MySQLCommand

                Dim faltae As String
                faltae = .ANACIMIENTOALTAe.Text
                Dim activoe As String
                activoe = 1
                Dim nivele As Integer
                nivele = 0

                If DupCheck2(.codaltae.Text) = True Then
                    MsgBox("Duplicate Record ", vbOKOnly, "Warning")

                Else

                    ' The fingerprint store is saved to file before the insert, so it is saved
                    ' even if the insert then throws.
                    cmdSaveDB_Click2()
                    ' Column order matters here: nLAVADOS receives nivele (0), ACTIVO receives
                    ' activoe (1), and nivel receives Combo1's text.
                    strSQL = ("INSERT INTO empleados(nombre,apellidos,telefono,fechaalta,EMAIL,ANACIMIENTO, PUNTOS,SALDO, nLAVADOS,ACTIVO ,nivel) values('" & EscaparSQL(.nombrealtae.Text) & "','" & EscaparSQL(.apellidosaltae.Text) & "','" & EscaparSQL(.telefonoaltae.Text) & "','" & EscaparSQL(.fechaaltae.Text) & "','" & EscaparSQL(.emailaltae.Text) & "','" & EscaparSQL(.ANACIMIENTOALTAe.Text) & "','" & EscaparSQL(.puntose.Text) & "','" & EscaparSQL(.saldoe.Text) & "','" & nivele & "','" & activoe & "','" & EscaparSQL(.Combo1.Text) & "')")
                    MyDBCmd = New MySQLDriverCS.MySQLCommand()
                    MyDBCmd.CommandText = strSQL
                    MyDBCmd.CommandType = CommandType.Text
                    MyDBCmd.Connection = DBCon
                    MyDBCmd.ExecuteNonQuery()

                End If
                .codaltae.Text = ""
                .nombrealtae.Text = ""
                .apellidosaltae.Text = ""
                .telefonoaltae.Text = ""
                ' The format uses a single "d", so single-digit days have no leading zero.
                .fechaaltae.Text = Format(Now, "yyyy/MM/d")
                .emailaltae.Text = ""
                .puntose.Text = "0"
                .saldoe.Text = "0"
                .ANACIMIENTOALTAe.Text = ""

                ultide()
            End If
        End With

    End Sub
    ''' <summary>
    ''' The path is a fixed non-empty string, so only the save branch runs. ActInfoDB2 runs whether
    ''' or not NSDK_SaveDB returns 0.
    ''' </summary>
    Sub cmdSaveDB_Click2()

        Dim New_Store As String
        New_Store = "c:\infodsp\DSPhubc2.fdb"

        If New_Store <> "" Then
            If NSDK_SaveDB(New_Store) = 0 Then
                MsgBox("Save SearchDB to file success !", vbOKOnly, "Success")
            End If
        Else
            MsgBox("You must enter filename !", vbOKOnly, "Error")
        End If
        ActInfoDB2()
    End Sub
    ''' <summary>
    ''' Totals the SERVICIOS rows whose cerrado equals tipo within the date range. The date strings
    ''' go into the query unchanged, so callers must pass them in a form the column compares with.
    ''' Example: a Metalico row with importe 10 and P_sumados 2, a Tarjeta Credito row with importe
    ''' 5 and P_sumados 1, and a Puntos row with p_restados 30 give nventas 3, tmetalico 10, ttc 5,
    ''' tpr 3 and tpc 30.
    ''' </summary>
    Public Sub SHOWDATA7sfdh(ByVal tipo As String, ByVal fecha1 As String, ByVal fecha2 As String)
        Dim myDR As IDataReader
        With form18
            .nventas.Text = "0"
            .tmetalico.Text = "0"
            .ttc.Text = "0"
            .tpr.Text = "0"
            .tpc.Text = "0"
            Dim myDBCmd As New MySQLDriverCS.MySQLCommand()


            myDBCmd.Connection = DBCon


            myDBCmd.CommandText = ("SELECT * FROM SERVICIOS where( cerrado = '" & EscaparSQL(tipo) & "') and (fecha between '" & EscaparSQL(fecha1) & "' And '" & EscaparSQL(fecha2) & "')")

            Try
                myDR = myDBCmd.ExecuteReader()

            Catch
                MsgBox("Error")
                Exit Sub

            End Try

            Do While myDR.Read()
                .nventas.Text = (Val(.nventas.Text) + 1)
                ' Cash and card rows add their amount to their own total and their earned points
                ' to tpr. "Puntos" rows add their redeemed points to tpc. Any other T_cobro value
                ' is counted in nventas and nothing else.
                Select Case myDR.Item("T_cobro")
                    Case "Metalico"
                        .tmetalico.Text = (CDbl(.tmetalico.Text) + CDbl(myDR.Item("importe")))
                        .tpr.Text = (CDbl(.tpr.Text) + CDbl(myDR.Item("P_sumados")))
                    Case "Tarjeta Credito"
                        .ttc.Text = (CDbl(.ttc.Text) + CDbl(myDR.Item("importe")))
                        .tpr.Text = (CDbl(.tpr.Text) + CDbl(myDR.Item("P_sumados")))
                    Case "Puntos"
                        .tpc.Text = (CDbl(.tpc.Text) + CDbl(myDR.Item("p_restados")))
                End Select


            Loop

            myDR.Close() ' DONT FORGET!
            myDR = Nothing
        End With
    End Sub
    ''' <summary>
    ''' Refills form3.Combo1 with a prompt at index 0, followed by the names of the articles whose
    ''' T_cobro equals tipo.
    ''' </summary>
    Public Sub SHOWDATA5(ByVal tipo As String)
        form3.Combo1.Items.Clear()
        form3.Combo1.Items.Add("Seleccione Articulo")
        Dim myDR As IDataReader
        Dim myDBCmd As New MySQLDriverCS.MySQLCommand()

        myDBCmd.Connection = DBCon

        myDBCmd.CommandText = "SELECT NOMBRE FROM ARTICULOS where T_cobro= '" & EscaparSQL(tipo) & "';"
        Try
            myDR = myDBCmd.ExecuteReader()

        Catch
            MsgBox("Error")
            Exit Sub
        End Try

        Do While myDR.Read()
            form3.Combo1.Items.Add(myDR.Item("nombre"))
        Loop ' Reads each record
        myDR.Close() ' DONT FORGET!
        myDR = Nothing
        Try

            ' Index 1 is the first article. When there are none, the out-of-range error is
            ' swallowed and nothing is selected.
            form3.Combo1.SelectedIndex = 1
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' "----" is the value that means no customer was found. Otherwise vehicles are read from a
    ''' table named "tv" followed by the customer value.
    ''' </summary>
    Public Sub SHOWDATA6(ByVal cliente As String)
        form3.Combo3.Items.Clear()
        form3.Combo3.Items.Add("Seleccione vehiculo")
        Dim myDR As IDataReader
        If cliente = "----" Then
            MsgBox("Cliente no encontrado")
        Else
            Dim myDBCmd As New MySQLDriverCS.MySQLCommand()


            myDBCmd.Connection = DBCon

            ' Doubling backticks keeps the whole customer value inside the quoted table
            ' identifier.
            myDBCmd.CommandText = "SELECT * FROM `tv" + Replace(cliente, "`", "``") + "`; "
            Try
                myDR = myDBCmd.ExecuteReader()

            Catch
                MsgBox("Error")
                Exit Sub
            End Try

            Do While myDR.Read()
                ' Each item reads "marca - modelo - matricula", after the prompt at index 0.
                form3.Combo3.Items.Add(myDR.Item("marca") & " - " & myDR.Item("modelo") & " - " & myDR.Item("matricula"))
            Loop
            myDR.Close() ' DONT FORGET!
            myDR = Nothing
            ' Preselects the first vehicle only when at least one was added. On a query error, the
            ' method returns before nomcli is updated.
            If form3.Combo3.Items.Count > 1 Then
                form3.Combo3.SelectedIndex = 1
            End If
            form3.nomcli.Text = form3.ncli.Text
            form3.nomcli.ForeColor = Color.DarkGreen
        End If


    End Sub
    ''' <summary>
    ''' Same totals as SHOWDATA7sfdh, but over every SERVICIOS row in the date range, with no filter
    ''' on cerrado.
    ''' </summary>
    Public Sub SHOWDATA7sTfdh(ByVal fecha1 As String, ByVal fecha2 As String)
        Dim myDR As IDataReader
        With form18
            .nventas.Text = "0"
            .tmetalico.Text = "0"
            .ttc.Text = "0"
            .tpr.Text = "0"
            .tpc.Text = "0"
            Dim myDBCmd As New MySQLDriverCS.MySQLCommand()


            myDBCmd.Connection = DBCon


            myDBCmd.CommandText = ("SELECT * FROM SERVICIOS where fecha between '" & EscaparSQL(fecha1) & "' And '" & EscaparSQL(fecha2) & "'")

            Try
                myDR = myDBCmd.ExecuteReader()

            Catch
                MsgBox("Error")
                Exit Sub

            End Try

            Do While myDR.Read()
                .nventas.Text = (Val(.nventas.Text) + 1)
                Select Case myDR.Item("T_cobro")
                    Case "Metalico"
                        .tmetalico.Text = (CDbl(.tmetalico.Text) + CDbl(myDR.Item("importe")))
                        .tpr.Text = (CDbl(.tpr.Text) + CDbl(myDR.Item("P_sumados")))
                    Case "Tarjeta Credito"
                        .ttc.Text = (CDbl(.ttc.Text) + CDbl(myDR.Item("importe")))
                        .tpr.Text = (CDbl(.tpr.Text) + CDbl(myDR.Item("P_sumados")))
                    Case "Puntos"
                        .tpc.Text = (CDbl(.tpc.Text) + CDbl(myDR.Item("p_restados")))
                End Select


            Loop

            myDR.Close() ' DONT FORGET!
            myDR = Nothing
        End With
    End Sub
End Class
