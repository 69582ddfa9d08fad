' Looks up employees and clients in a MySQL database by id and writes the columns it finds onto
' this form, form3, formap and altacliente. The menu handler reads the user level from nivel, has
' SHOWacceso put the level required for one menu into the shared nacceso, and opens the client
' dialog only when the user level is high enough. UserIdentify7 matches a fingerprint template
' through NSDK and hands the first four characters of the match to CodeSearch7, which fills the
' name and level that later permission checks read. Each CodeSearch function treats "----" in its
' code box as no identification and returns before querying.
Imports MySQLDriverCS

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

    Private Sub AltaClientesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AltaClientesToolStripMenuItem.Click
        ' Int needs nivel.Text to hold a number; CodeSearch7 is what fills that box from the
        ' employee's nivel column.
        nivelusu = Int(nivel.Text)
        ' Index 1 selects the alta_clientes column. The result comes back through nacceso, not a
        ' return value, so this call must come before the Val on the next line.
        SHOWacceso(1)
        Nivelmin = Val(nacceso)
        ' Example: with nivel.Text "3" and alta_clientes "2", 3 >= 2 opens the dialog; with
        ' nivel.Text "1" the refusal message is shown instead.
        If nivelusu >= Nivelmin Then       'Nivel
            ' The database load, today's date and ultid all run before ShowDialog, so the modal
            ' dialog opens already filled.
            cmdLoadDB_Click()
            altacliente.faltaalta.Text = Format(Now, "yyyy/MM/dd")
            ultid()
            altacliente.ShowDialog()
        Else
            MsgBox("No dispone de suficiente nivel de usuario")
        End If
    End Sub
    ''' <summary>
    ''' tipo from 0 to 16 picks one column of accesos. Every row is read and each one overwrites
    ''' nacceso, so with several rows the last row wins. With no rows, or a tipo outside 0 to 16,
    ''' nacceso keeps whatever value it had before.
    ''' </summary>
    Public Sub SHOWacceso(ByVal tipo As Integer)
        Dim dr As IDataReader
        Dim mycmd As New MySQLCommand
        mycmd.Connection = DBCon
        mycmd.CommandText = "SELECT * FROM accesos"
        mycmd.CommandType = CommandType.Text
        Try
            dr = mycmd.ExecuteReader()
        Catch
            ' After a failed query nacceso is set to a level no user has, so the caller's
            ' comparison refuses the menu.
            MsgBox("Error " & Err.Description)
            nacceso = CStr(Integer.MaxValue)
            Exit Sub
        End Try
        Do While dr.Read
            Select Case tipo
                Case 0
                    nacceso = dr("clientes")
                Case 1
                    nacceso = dr("alta_clientes")
                Case 2
                    nacceso = dr("listado_clientes")
                Case 3
                    nacceso = dr("empleados")
                Case 4
                    nacceso = dr("alta_empleados")
                Case 5
                    nacceso = dr("listado_empleados")
                Case 6
                    nacceso = dr("comprobacion_huellas")
                Case 7
                    nacceso = dr("comprobacion_clientes")
                Case 8
                    nacceso = dr("comprobacion_empleados")
                Case 9
                    nacceso = dr("tipos_tarjeta")
                Case 10
                    nacceso = dr("listado_Articulos")
                Case 11
                    nacceso = dr("ventas")
                Case 12
                    nacceso = dr("ventas_del_dia")
                Case 13
                    nacceso = dr("busqueda_de_ventas")
                Case 14
                    nacceso = dr("arqueos")
                Case 15
                    nacceso = dr("accesos")
                Case 16
                    nacceso = dr("opciones")
            End Select
        Loop
        ' Closing the reader releases DBCon for the next command run on it.
        dr.Close()
        dr = Nothing
    End Sub
    ''' <summary>
    ''' Copies the first line of the licence file into regi. With On Error Resume Next a failing
    ''' statement is skipped. If the file can't be opened, the ReadLine call fails too and regi
    ''' keeps its earlier value. An empty file sets regi to Nothing.
    ''' </summary>
    Private Sub comprobar_registro()
        On Error Resume Next
        On Error Resume Next
        Dim fs As System.IO.FileStream
        fs = System.IO.File.Open("c:\infodsp\elregdsp4.lic", System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Read)
        Dim sr As System.IO.StreamReader
        sr = New System.IO.StreamReader(fs)
        regi = sr.ReadLine()

        sr.Close()
        On Error GoTo 0
    End Sub
    ''' <summary>
    ''' The function value is only assigned when NSDK returns a non-empty id. On no match it stays
    ''' Nothing, the boxes turn red with "----", and CodeSearch7 stops at its guard.
    ''' </summary>
    Public Function UserIdentify7(ByVal sUserFIR As String) As String
        Dim id As String = NSDK.NSDK_IdentifyUser(sUserFIR, 5)
        If id <> "" Then
            formap.Textcompro.BackColor = Color.DarkGreen
            ' Only the first four characters are kept: "ABCD99" becomes "ABCD", and shorter ids
            ' stay whole.
            id = Mid(id, 1, 4)
            formap.Textcompro.Text = id
            UserIdentify7 = id
            formap.bien.Visible = True
            formap.erro.Visible = False

        Else
            formap.Textcompro.BackColor = Color.DarkRed
            formap.Textcompro.Text = "----"
            formap.erro.Visible = True
            formap.bien.Visible = False
        End If

        ' This runs in both branches, so formap.Textcompro2 is updated whether or not a
        ' fingerprint matched.
        CodeSearch7(UserIdentify7)
        Return UserIdentify7

    End Function
    ''' <summary>
    ''' The guard checks form3.codemp rather than xSearch. The result is False when the guard stops
    ''' it, when the query fails or when no row matches.
    ''' </summary>
    Function CodeSearch3(ByVal xSearch As String) As Boolean
        Dim dr As IDataReader
        If form3.codemp.Text = "----" Then
            form3.nemp.Text = "Usuario No Identificado"
            MsgBox("Empleado no encontrado")
            form3.nomven.Text = "(Vacio)"
            form3.nomven.ForeColor = Color.Red
            Exit Function
        End If
        Dim mycmd As New MySQLCommand
        mycmd.Connection = DBCon
        ' Backslashes and single quotes are doubled so the id stays inside the quoted literal;
        ' O'Neil becomes O''Neil.
        mycmd.CommandText = "SELECT * FROM empleados where id = '" & Replace(Replace(xSearch, "\", "\\"), "'", "''") & "';"
        mycmd.CommandType = CommandType.Text
        Try
            dr = mycmd.ExecuteReader()
        Catch ex As Exception
            MsgBox("Error " & ex.ToString)
            Exit Function
        End Try

        Do While dr.Read
            Try
                form3.nemp.Text = dr("nombre")
                form3.nomven.Text = form3.nemp.Text
                form3.nomven.ForeColor = Color.DarkGreen
                CodeSearch3 = True
            Catch ex As Exception
                MsgBox("Error " & ex.ToString)
                CodeSearch3 = False
            End Try
        Loop
        dr.Close()
        dr = Nothing

    End Function
    ''' <summary>
    ''' Fills the second client panel on form3. Text columns go straight into the boxes, and the
    ''' points are shown for the id in codcli2.
    ''' </summary>
    Function CodeSearch6(ByVal xSearch As String) As Boolean

        Dim dr As IDataReader
        If form3.codcli2.Text = "----" Then
            form3.ncli2.Text = "Usuario No Identificado"
            MsgBox("Cliente no encontrado")
            form3.codcli2.Text = "----"
            CodeSearch6 = False
            Exit Function
        End If
        Dim mycmd As New MySQLCommand
        mycmd.Connection = DBCon
        mycmd.CommandText = "SELECT * FROM usuarios where id = '" & Replace(Replace(xSearch, "\", "\\"), "'", "''") & "';"
        mycmd.CommandType = CommandType.Text
        Try
            dr = mycmd.ExecuteReader()
        Catch ex As Exception
            MsgBox("Error " & ex.ToString)
            Exit Function
        End Try
        Do While dr.Read
            ' Assigning a NULL nif or direccion (DBNull, as the schema upgrade leaves them) to Text
            ' throws, so those reads alone are allowed to fail and the field is left unchanged.
            Try
                form3.nifcli2.Text = dr("nif")
            Catch ex As Exception

            End Try

            Try
                form3.direccli2.Text = dr("direccion")
            Catch ex As Exception

            End Try
            ' These four reads have no Try of their own, so a NULL in any of them throws out of
            ' the function to its caller before dr.Close runs.
            form3.emailcli2.Text = dr("email")
            form3.telcli2.Text = dr("telefono")
            form3.ncli2.Text = dr("nombre")
            form3.puntos2.Text = dr("puntos")
            CodeSearch6 = True
            ' Runs once per matched row, using the text of form3.codcli2 rather than xSearch.
            SHOWDATA8(form3.codcli2.Text)
        Loop
        dr.Close()
        dr = Nothing
    End Function
    ''' <summary>
    ''' Fills the first client panel. When the guard stops it, the name, vehicle and comment fields
    ''' are reset and Combo3 is emptied, so no earlier client's data stays on screen.
    ''' </summary>
    Function CodeSearch4(ByVal xSearch As String) As Boolean
        Dim dr As IDataReader
        If form3.codcli.Text = "----" Then
            form3.ncli.Text = "Usuario No Identificado"
            form3.nomcli.Text = "(vacio)"
            MsgBox("Cliente no encontrado")
            form3.nomveh.Text = "(vacio)"
            form3.comen.Text = ""
            form3.Combo3.Items.Clear()
            form3.nomveh.Text = "(vacio)"
            form3.nomcli.ForeColor = Color.Red
            Exit Function
        End If
        Dim mycmd As New MySQLCommand
        mycmd.Connection = DBCon
        mycmd.CommandText = "SELECT * FROM usuarios where id = '" & Replace(Replace(xSearch, "\", "\\"), "'", "''") & "';"
        mycmd.CommandType = CommandType.Text
        Try
            dr = mycmd.ExecuteReader()
        Catch ex As Exception
            MsgBox("Error " & ex.ToString)
            Exit Function
        End Try
        Do While dr.Read
            Try
                ' A NULL nif or direccion is skipped. A failure on any later column shows the error
                ' and returns False, but the fields already filled stay filled.
                Try
                    form3.nifcli.Text = dr("nif")
                Catch
                End Try
                Try
                    form3.direccli.Text = dr("direccion")
                Catch
                End Try
                form3.emailcli.Text = dr("email")
                form3.telcli.Text = dr("telefono")
                form3.ncli.Text = dr("nombre")
                form3.puntos.Text = dr("puntos")
                ' The remaining-points box starts equal to the client's full point balance.
                form3.puntosobrantes.Text = form3.puntos.Text
                form3.dtoventa.Text = dr("dto")
                form3.comen.Text = dr("comentarios")
                CodeSearch4 = True
                ' Runs only after every column above has loaded. It is given the code box text
                ' rather than xSearch.
                SHOWDATA6(form3.codcli.Text)
            Catch ex As Exception
                MsgBox("Error " & ex.ToString)
                CodeSearch4 = False
            End Try


        Loop
        dr.Close()
        dr = Nothing

    End Function
    ''' <summary>
    ''' Fills the second employee name on form3. A NULL nombre throws to the caller, because the
    ''' read has no Try.
    ''' </summary>
    Function CodeSearch5(ByVal xSearch As String) As Boolean
        Dim dr As IDataReader
        If form3.codemp2.Text = "----" Then
            form3.nemp2.Text = "Usuario No Identificado"
            MsgBox("Empleado no encontrado")
            form3.codemp2.Text = "----"
            CodeSearch5 = False
            Exit Function
        End If
        Dim mycmd As New MySQLCommand
        mycmd.Connection = DBCon
        mycmd.CommandText = "SELECT * FROM empleados where id = '" & Replace(Replace(xSearch, "\", "\\"), "'", "''") & "';"
        mycmd.CommandType = CommandType.Text
        Try
            dr = mycmd.ExecuteReader()
        Catch ex As Exception
            MsgBox("Error " & ex.ToString)
            Exit Function
        End Try
        Do While dr.Read
            form3.nemp2.Text = dr("nombre")
            CodeSearch5 = True
        Loop
        dr.Close()
        dr = Nothing
    End Function
    ''' <summary>
    ''' Besides formap, this also writes to this form's Usuario and nivel. That nivel.Text is the
    ''' level the menu handler compares against nacceso.
    ''' </summary>
    Private Function CodeSearch7(ByVal xSearch As String) As Boolean

        Dim dr As IDataReader
        ' The guard reads the formap.Textcompro set in UserIdentify7.
        If formap.Textcompro.Text = "----" Then
            formap.Textcompro2.Text = "Usuario No Identificado"

            Exit Function
        End If
        Dim mycmd As New MySQLCommand
        mycmd.Connection = DBCon
        mycmd.CommandText = "SELECT * FROM empleados where id = '" & Replace(Replace(xSearch, "\", "\\"), "'", "''") & "';"
        mycmd.CommandType = CommandType.Text

        Try
            dr = mycmd.ExecuteReader()
        Catch ex As Exception

            MsgBox("Error " & ex.ToString)

            Exit Function
        End Try

        Do While dr.Read
            Try
                formap.Textcompro2.Text = dr("nombre")
                ' The level is copied to both formap and this form, so both show the same
                ' permission level.
                formap.nivel.Text = dr("nivel")
                Usuario.Text = dr("nombre")

                nivel.Text = dr("nivel")
                CodeSearch7 = True
            Catch ex As Exception
                MsgBox("Error " & ex.ToString)
                CodeSearch7 = False
            End Try


        Loop
        dr.Close()
        dr = Nothing
    End Function

End Class
