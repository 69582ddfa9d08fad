' Menu and toolbar handlers of the main form that gate each feature by user level and then prepare
' and open a dialog, reading and writing MySQL data through the shared connection DBCon. Each
' gated handler reads the current level from nivel, calls SHOWacceso with a per-feature number,
' takes the required minimum from Val(nacceso), and only when the user's level is at least that
' fills the target form before ShowDialog blocks. Fingerprint checking shares the t flag between
' the two check menus and UserIdentify, which sends the matched id to a name lookup in usuarios or
' empleados. Query helpers show a message box and return early when a query cannot run.
Imports MySQLDriverCS

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every row of usuarios into a new DataSet and binds the first table's default view to
    ''' usuarios.DataGrid1; if Fill fails, the message box shows Err.Description and the grid keeps
    ''' its previous source.
    ''' </summary>
    Sub showgrid()

        Dim myCommand As MySQLCommand = New MySQLCommand
        Dim da As MySQLDataAdapter
        Dim ds As DataSet

        myCommand.Connection = Me.DBCon

        myCommand.CommandText = "SELECT * FROM usuarios; "
        myCommand.CommandType = CommandType.Text

        myCommand.Connection = DBCon
        da = New MySQLDataAdapter(myCommand)
        ds = New DataSet()

        Try
            da.Fill(ds)
            usuarios.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch
            MsgBox("Error " & Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Access check pattern shared by the gated handlers: Val turns nacceso text with no leading
    ''' digits into 0, so such a minimum lets any non-negative level through; numcli runs before the
    ''' modal dialog so its results are in place when it opens.
    ''' </summary>
    Private Sub DesgloseDeVentasClientesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DesgloseDeVentasClientesToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(3)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            numcli()
            desgloseclientes.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub

    ''' <summary>
    ''' Prepares the employee sign-up dialog before it opens: today's date as yyyy/MM/dd, the level
    ''' list, then cmdLoadDB_Click2 and ultide; all must run before ShowDialog, which does not
    ''' return until the dialog closes.
    ''' </summary>
    Private Sub AltaDeEmpleadosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AltaDeEmpleadosToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(4)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            altaempl.fechaaltae.Text = Format(Now, "yyyy/MM/dd")
            llenar_niveles()
            cmdLoadDB_Click2()
            ultide()
            altaempl.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub
    ''' <summary>
    ''' Fills altaempl.Combo1 with the 11 integers 0 to 10 and selects 0; Clear comes first so
    ''' reopening the dialog does not append a second set.
    ''' </summary>
    Private Sub llenar_niveles()
        altaempl.Combo1.Items.Clear()
        For n = 0 To 10 Step 1
            altaempl.Combo1.Items.Add(n)
        Next
        altaempl.Combo1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Same 0 to 10 level list as llenar_niveles, but for empleados.Combo2 in the employee listing.
    ''' </summary>
    Private Sub llenar_niveles2()
        empleados.Combo2.Items.Clear()
        For n = 0 To 10 Step 1
            empleados.Combo2.Items.Add(n)
        Next
        empleados.Combo2.SelectedIndex = 0
    End Sub
    Private Sub ListadoDeEmpleadosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListadoDeEmpleadosToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(5)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            showgrid3()
            llenar_niveles2()
            empleados.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub

    Private Sub ToolStripSplitButton2_ButtonClick(sender As Object, e As EventArgs) Handles ToolStripSplitButton2.ButtonClick


    End Sub

    ''' <summary>
    ''' Opens the customer fingerprint check: both result boxes and both indicators are reset so no
    ''' earlier outcome shows, and t = "c" makes UserIdentify look the match up in usuarios.
    ''' </summary>
    Private Sub ComprobacionClientesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComprobacionClientesToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(7)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            textcompro.Text = ""
            textcompro2.Text = ""
            bien.Visible = False
            erro.Visible = False
            cmdLoadDB_Click()
            cusu.Text = "Comprobacion Huellas Cliente"
            t = "c"
            cusu.Visible = True
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub

    ''' <summary>
    ''' comprobando stays True while the fingerprint is captured and identified, and returns to
    ''' False only after UserIdentify has written its result.
    ''' </summary>
    Private Sub ok_Click(sender As Object, e As EventArgs) Handles ok.Click
        comprobando = True
        textcompro.BackColor = Color.White
        textcompro.Text = ""
        Dim strHuella As String
        strHuella = NSDK.NSDK_GetHuella()
        UserIdentify(strHuella)
        comprobando = False

    End Sub
    ''' <summary>
    ''' NSDK_IdentifyUser gets the captured record and 5; a non-empty result counts as a match and
    ''' its first four characters become the id, e.g. "0012abc" gives "0012". With no match
    ''' textcompro shows "----", idusu is left Nothing, and that Nothing is returned.
    ''' </summary>
    Public Function UserIdentify(ByVal sUserFIR As String) As String
        Dim xSearch As String
        Dim idusu As String
        xSearch = NSDK.NSDK_IdentifyUser(sUserFIR, 5)
        If xSearch <> "" Then
            textcompro.BackColor = Color.Green
            xSearch = Mid$(xSearch, 1, 4)
            textcompro.Text = xSearch
            bien.Visible = True
            erro.Visible = False
            idusu = xSearch
        Else
            textcompro.BackColor = Color.Red
            textcompro.Text = "----"
            erro.Visible = True
            bien.Visible = False

        End If
        ' Any t other than "c" goes to the employee lookup, so t must be set by a check menu
        ' before ok is clicked.
        If t = "c" Then
            CodeSearch(idusu)
        Else
            CodeSearch2(idusu)
        End If
        Return idusu
    End Function
    ''' <summary>
    ''' Writes the employee name for the id into textcompro2. The "no match" case is detected from
    ''' textcompro showing "----" rather than from xSearch. Returns True only if the last row read
    ''' gave a name without error; it stays False when no row matches or the query fails.
    ''' </summary>
    Private Function CodeSearch2(ByVal xSearch As String) As Boolean
        Dim rs As IDataReader

        If textcompro.Text = "----" Then
            textcompro2.Text = "Usuario No Identificado"
        Else
            Dim command As New MySQLCommand
            command.Connection = DBCon
            ' Val turns the four-character id into a number, e.g. "0012" becomes 12, so the SQL
            ' compares numerically.
            command.CommandText = "SELECT * FROM empleados where id = " & Val(xSearch)
            command.CommandType = CommandType.Text
            Try
                rs = command.ExecuteReader()
            Catch
                MsgBox("Error")
                Exit Function
            End Try
            While rs.Read
                Try
                    ' A DBNull nombre makes this assignment throw; the Catch turns that into a
                    ' False result instead of stopping the loop.
                    textcompro2.Text = rs("nombre")
                    CodeSearch2 = True
                Catch
                    CodeSearch2 = False
                End Try
            End While
            rs.Close()
            rs = Nothing
        End If

    End Function
    ''' <summary>
    ''' Same lookup as CodeSearch2 but against usuarios, used for customer checks (t = "c").
    ''' </summary>
    Private Function CodeSearch(ByVal xSearch As String) As Boolean
        Dim rs As IDataReader
        If textcompro.Text = "----" Then
            textcompro2.Text = "Usuario No Identificado"
        Else
            Dim command As New MySQLCommand
            command.Connection = DBCon
            command.CommandText = "SELECT * FROM usuarios where id = " & Val(xSearch) & ";"
            command.CommandType = CommandType.Text

            Try
                rs = command.ExecuteReader()
            Catch
                MsgBox("Error")
                Exit Function
            End Try

            While rs.Read
                Try
                    textcompro2.Text = rs("nombre")
                    CodeSearch = True
                Catch
                    CodeSearch = False
                End Try
            End While
            rs.Close()
            rs = Nothing
        End If


    End Function

    ''' <summary>
    ''' Hides the fingerprint check panel without clearing its fields; the check menus clear them on
    ''' the next open.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        cusu.Visible = False
    End Sub

    ''' <summary>
    ''' Employee variant of the fingerprint check: t = "e" routes matches to empleados, and
    ''' cmdLoadDB_Click2 runs instead of cmdLoadDB_Click.
    ''' </summary>
    Private Sub ComprobacionEmpleadosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComprobacionEmpleadosToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(8)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            textcompro.Text = ""
            textcompro2.Text = ""
            bien.Visible = False
            erro.Visible = False
            cmdLoadDB_Click2()
            cusu.Text = "Comprobacion Huellas Empleado"
            t = "e"
            cusu.Visible = True

        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub

    ''' <summary>
    ''' Articles dialog: the grid is filled, ultidart proposes the next code, and option1 is checked
    ''' as the default before the dialog opens.
    ''' </summary>
    Private Sub ArticulosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArticulosToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(10)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            SHOWGRID4()
            ultidart()
            altaart.option1.Checked = True
            altaart.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub
    ''' <summary>
    ''' Reads every articulos row and keeps only the id of the last row returned, then proposes that
    ''' id plus one. With no ORDER BY, rows returned as 1, 2, 7 give 8; an empty table leaves ultidc
    ''' at 0 and gives 1. If the query fails, codart is not changed.
    ''' </summary>
    Sub ultidart()
        Dim rs As IDataReader
        Dim ultidc As Integer

        Dim command As New MySQLCommand
        command.Connection = DBCon
        command.CommandText = "SELECT * FROM articulos"

        Try
            rs = command.ExecuteReader()
        Catch
            MsgBox("Error")
            Exit Sub
        End Try

        While rs.Read
            ultidc = Val(rs("id"))
        End While
        rs.Close()
        rs = Nothing
        altaart.codart.Text = ultidc + 1
    End Sub

    ''' <summary>
    ''' Reuses ultidart to find the last article id: the proposed next code minus one, e.g. codart 8
    ''' gives nart 7. It is gated by the same access number 10 as the articles dialog.
    ''' </summary>
    Private Sub DesgloseDeArticulosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DesgloseDeArticulosToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(10)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            ultidart()
            desglosearticulos.nart.Text = Val(altaart.codart.Text) - 1
            desglosearticulos.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")

        End If
    End Sub

    ''' <summary>
    ''' Declares local nivelusu and Nivelmin that hide the form-level ones, so this check leaves
    ''' those fields unchanged.
    ''' </summary>
    Private Sub ToolStripLabel1_Click(sender As Object, e As EventArgs) Handles ToolStripLabel1.Click
        Dim nivelusu, Nivelmin As Integer
        nivelusu = nivel.Text
        SHOWacceso(9)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            Form17.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub

    ''' <summary>
    ''' Binds the sales for one date to form9.DataGrid1. Backslashes and single quotes in fecha1 are
    ''' doubled before it is placed inside the quoted literal, so "a'b" is sent as 'a''b'.
    ''' </summary>
    Sub SHOWGRID7d(ByVal fecha1 As String)

        Dim myCommand As MySQLCommand = New MySQLCommand
        Dim da As MySQLDataAdapter
        Dim ds As DataSet

        myCommand.Connection = Me.DBCon

        myCommand.CommandText = "SELECT * FROM ventas where fecha = '" & Replace(Replace(fecha1, "\", "\\"), "'", "''") & "'"
        myCommand.CommandType = CommandType.Text

        myCommand.Connection = DBCon
        da = New MySQLDataAdapter(myCommand)
        ds = New DataSet()

        Try
            da.Fill(ds)
            form9.DataGrid1.DataSource = ds.Tables(0).DefaultView

        Catch
            MsgBox("Error " & Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the single settings row of accesos into form11: each column's Val becomes the
    ''' SelectedIndex of nivel0 through nivel16. If several rows come back, the last one wins; a
    ''' value outside a combo's item range throws, since this loop has no handler.
    ''' </summary>
    Sub SHOWacc()
        Dim rs As IDataReader


        Dim command As New MySQLCommand
        command.Connection = DBCon
        command.CommandText = "SELECT * FROM accesos"

        Try
            rs = command.ExecuteReader()
        Catch
            MsgBox("Error")
            Exit Sub
        End Try

        While rs.Read
            With form11
                .nivel0.SelectedIndex = Val(rs("clientes"))
                .nivel1.SelectedIndex = Val(rs("alta_clientes"))
                .nivel2.SelectedIndex = Val(rs("listado_clientes"))
                .nivel3.SelectedIndex = Val(rs("empleados"))
                .nivel4.SelectedIndex = Val(rs("alta_empleados"))
                .nivel5.SelectedIndex = Val(rs("listado_empleados"))
                .nivel6.SelectedIndex = Val(rs("comprobacion_huellas"))
                .nivel7.SelectedIndex = Val(rs("comprobacion_clientes"))
                .nivel8.SelectedIndex = Val(rs("comprobacion_empleados"))
                .nivel9.SelectedIndex = Val(rs("tipos_tarjeta"))
                .nivel10.SelectedIndex = Val(rs("listado_Articulos"))
                .nivel11.SelectedIndex = Val(rs("ventas"))
                .nivel12.SelectedIndex = Val(rs("ventas_del_dia"))
                .nivel13.SelectedIndex = Val(rs("busqueda_de_ventas"))
                .nivel14.SelectedIndex = Val(rs("arqueos"))
                .nivel15.SelectedIndex = Val(rs("accesos"))
                .nivel16.SelectedIndex = Val(rs("opciones"))
            End With

        End While
        rs.Close()
        rs = Nothing
    End Sub

    ''' <summary>
    ''' Computes the day totals shown in form9 for sales whose fecha equals fecha1, using the same
    ''' escaping as SHOWGRID7d. All totals are reset to "0" first so repeated calls do not add to
    ''' earlier results.
    ''' </summary>
    Sub SHOWDATA7dt(ByVal fecha1 As String)
        Dim rs As IDataReader
        With form9
            .nventas.Text = "0"
            .tmetalico.Text = "0"
            .tpr.Text = "0"
            .ttc.Text = "0"
            .tpc.Text = "0"
        End With
        Dim command As New MySQLCommand
        command.Connection = DBCon
        command.CommandText = "SELECT * FROM ventas where fecha = '" & Replace(Replace(fecha1, "\", "\\"), "'", "''") & "'"
        Try
            rs = command.ExecuteReader()
        Catch
            MsgBox("Error")
            Exit Sub
        End Try
        With form9
            While rs.Read
                ' Every row counts as a sale, including rows whose T_cobro matches none of the
                ' cases below and so add to no total.
                .nventas.Text = Val(.nventas.Text) + 1
                ' Cash and card sales add importe to their own total and add P_sumados to tpr,
                ' while points sales add p_restados to tpc. For example, cash sales of 10.5
                ' and 4 earning 1 and 0 points give tmetalico 14.5 and tpr 1. CDbl throws on a
                ' DBNull column.
                Select Case rs("T_cobro")
                    Case "Metalico"
                        .tmetalico.Text = CDbl(.tmetalico.Text) + CDbl(rs("importe"))
                        .tpr.Text = CDbl(.tpr.Text) + CDbl(rs("P_sumados"))
                    Case "Tarjeta Credito"
                        .ttc.Text = CDbl(.ttc.Text) + CDbl(rs("importe"))
                        .tpr.Text = CDbl(.tpr.Text) + CDbl(rs("P_sumados"))
                    Case "Puntos"
                        .tpc.Text = CDbl(.tpc.Text) + CDbl(rs("p_restados"))
                End Select
            End While
            rs.Close()
            rs = Nothing
        End With
    End Sub

    ''' <summary>
    ''' The same yyyy/MM/dd string feeds both the grid and the totals, so both show the same day's
    ''' rows before form9 opens.
    ''' </summary>
    Private Sub VentasDelDiaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VentasDelDiaToolStripMenuItem.Click
        Dim fechadia As String
        nivelusu = nivel.Text
        SHOWacceso(12)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            fechadia = Format(Now, "yyyy/MM/dd")
            SHOWGRID7d(fechadia)
            SHOWDATA7dt(fechadia)
            form9.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub

    ''' <summary>
    ''' All three sales search menus share access number 13.
    ''' </summary>
    Private Sub BusquedaVentasPorFechaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BusquedaVentasPorFechaToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(13)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            form4.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub

    Private Sub BusquedaVentasPorImporteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BusquedaVentasPorImporteToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(13)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            form5.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub

    Private Sub BusquedaVentasPorClienteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BusquedaVentasPorClienteToolStripMenuItem.Click
        nivelusu = nivel.Text
        SHOWacceso(13)
        Nivelmin = Val(nacceso)
        If nivelusu >= Nivelmin Then
            llenarclientes()
            form7.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If


    End Sub
    ''' <summary>
    ''' Fills form7.Combo1 with a prompt at index 0 followed by one "id - nombre" entry per
    ''' customer, then selects the prompt. If the query fails, it returns before that selection,
    ''' leaving the prompt as the only item.
    ''' </summary>
    Sub llenarclientes()
        form7.Combo1.Items.Clear()
        form7.Combo1.Items.Add("Escoga Cliente")

        Dim rs As IDataReader
        Dim command As New MySQLCommand
        command.Connection = DBCon
        command.CommandText = "SELECT id,nombre FROM usuarios"


        Try
            rs = command.ExecuteReader()
        Catch
            MsgBox("Error")
            Exit Sub
        End Try

        While rs.Read

            form7.Combo1.Items.Add(rs("id") & " - " & rs("nombre"))

        End While


        rs.Close()
        rs = Nothing
        form7.Combo1.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Employee version of llenarclientes for form6.Combo1, with the prompt at index 0 and one "id
    ''' - nombre" entry per row of empleados.
    ''' </summary>
    Sub llenarempleados()
        form6.Combo1.Items.Clear()
        form6.Combo1.Items.Add("Escoga Empleado")

        Dim rs As IDataReader
        Dim command As New MySQLCommand
        command.Connection = DBCon
        command.CommandText = "SELECT id,nombre FROM empleados"


        Try
            rs = command.ExecuteReader()
        Catch
            MsgBox("Error")
            Exit Sub
        End Try

        While rs.Read

            form6.Combo1.Items.Add(rs("id") & " - " & rs("nombre"))

        End While


        rs.Close()
        rs = Nothing
        form6.Combo1.SelectedIndex = 0
    End Sub
End Class
