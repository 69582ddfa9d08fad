' Shows, edits and deletes rows of the usuarios table, with one record at a time loaded into the
' form's text boxes. Clicking or double-clicking a grid row reads that row's first cell as the ID,
' opens a fresh connection from Form1's server and password boxes, and copies the matching record
' into the boxes. Button2 enables Button3 (save) and Button5 (delete); both run through Form1's
' shared DBCon and then refresh Form1's grid. Save, delete and Button4 each disable those two
' buttons again, so every edit needs Button2 first.
Imports MySQLDriverCS
Public Class usuarios

    ''' <summary>
    ''' Prepares text for use inside single quotes in SQL by doubling backslashes and single quotes,
    ''' so "D'Souza" becomes "D''Souza" and "a\b" becomes "a\\b". Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("\", "\\").Replace("'", "''")
    End Function

    Private Sub DataGrid1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellClick


        ' A negative row index means the header row was clicked, so nothing is loaded.
        If e.RowIndex < 0 Then

        Else
            ' The first column of the grid is expected to hold the record ID used in the WHERE
            ' clause.
            Dim mId = DataGrid1.Rows(e.RowIndex).Cells(0).Value
            
            ' If the connection fails to open, the error is shown and the handler exits before any
            ' text box is changed.
            Dim mConnectionOk As Boolean = True
            Dim mDBCon As MySQLConnection = New MySQLConnection(New MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)

            Try
                mDBCon.Open()
            Catch myConnectionException As MySQLException
                MsgBox(myConnectionException.Message)
                mConnectionOk = False
            End Try
            If Not mConnectionOk Then Exit Sub

            Dim command As MySQLCommand = New MySQLCommand
            command.Connection = mDBCon
            ' Str puts a leading space before non-negative numbers, so an ID of 42 is sent as '
            ' 42'.
            command.CommandText = "SELECT * FROM usuarios WHERE `ID`='" & Str(mId) & "';"
            command.CommandType = CommandType.Text

            Dim reader As IDataReader = command.ExecuteReader

            ' Each matching row overwrites the boxes, so the last row wins. With no match, the
            ' boxes keep the previous record.
            Do While reader.Read

                ' nif and direccion each have their own empty Catch, so a failed read leaves that
                ' one box unchanged and loading continues. The fields after them have no such
                ' guard.
                Try
                    Nif.Text = reader("nif")
                Catch

                End Try
                Try
                    direccion.Text = reader("direccion")
                Catch

                End Try

                
                ' cod receives the ID from the database. Save, delete and Button1 all read their
                ' key from this box.
                cod.Text = reader("id")
                nombre.Text = reader("nombre")
                apellidos.Text = reader("apellidos")
                telefono.Text = reader("telefono")
                falta.Text = reader("FechaAlta")
                email.Text = reader("email")
                ANACIMIENTO.Text = reader("anacimiento")
                puntos.Text = reader("puntos")
                saldo.Text = reader("saldo")
                Localc.Text = reader("local")
                descuento.Text = reader("dto")
                comentarios.Text = reader("comentarios")
            Loop

            ' Each click opens and closes its own connection, unlike save and delete, which use
            ' Form1.DBCon.
            mDBCon.Close()
        End If

    End Sub

    ''' <summary>
    ''' Same load as the CellClick handler. Clicking a cell's content raises both events, so the
    ''' record is queried twice.
    ''' </summary>
    Private Sub DataGrid1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellContentClick
        

        If e.RowIndex < 0 Then

        Else
            Dim mId = DataGrid1.Rows(e.RowIndex).Cells(0).Value

            Dim mConnectionOk As Boolean = True
            Dim mDBCon As MySQLConnection = New MySQLConnection(New MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)

            Try
                mDBCon.Open()
            Catch myConnectionException As MySQLException
                MsgBox(myConnectionException.Message)
                mConnectionOk = False
            End Try
            If Not mConnectionOk Then Exit Sub

            Dim command As MySQLCommand = New MySQLCommand
            command.Connection = mDBCon
            command.CommandText = "SELECT * FROM usuarios WHERE `ID`='" & Str(mId) & "';"
            command.CommandType = CommandType.Text

            Dim reader As IDataReader = command.ExecuteReader

            Do While reader.Read
                ' Here cod is set before the guarded fields. If a later unguarded field throws,
                ' cod already shows the new ID, while the other handlers would still show the old
                ' one.
                cod.Text = reader("id")
                Try
                    Nif.Text = reader("nif")
                Catch

                End Try
                Try
                    direccion.Text = reader("direccion")
                Catch

                End Try

                
                nombre.Text = reader("nombre")
                apellidos.Text = reader("apellidos")
                telefono.Text = reader("telefono")
                falta.Text = reader("FechaAlta")
                email.Text = reader("email")
                ANACIMIENTO.Text = reader("anacimiento")
                puntos.Text = reader("puntos")
                saldo.Text = reader("saldo")
                Localc.Text = reader("local")
                descuento.Text = reader("dto")
                comentarios.Text = reader("comentarios")
            Loop

            mDBCon.Close()
        End If

    End Sub

    ''' <summary>
    ''' Double-click variant with the same load steps as CellClick.
    ''' </summary>
    Private Sub DataGrid1_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellContentDoubleClick

        If e.RowIndex < 0 Then

        Else
            Dim mId = DataGrid1.Rows(e.RowIndex).Cells(0).Value

            Dim mConnectionOk As Boolean = True
            Dim mDBCon As MySQLConnection = New MySQLConnection(New MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)

            Try
                mDBCon.Open()
            Catch myConnectionException As MySQLException
                MsgBox(myConnectionException.Message)
                mConnectionOk = False
            End Try
            If Not mConnectionOk Then Exit Sub

            Dim command As MySQLCommand = New MySQLCommand
            command.Connection = mDBCon
            command.CommandText = "SELECT * FROM usuarios WHERE `ID`='" & Str(mId) & "';"
            command.CommandType = CommandType.Text

            Dim reader As IDataReader = command.ExecuteReader

            Do While reader.Read

                Try
                    Nif.Text = reader("nif")
                Catch

                End Try
                Try
                    direccion.Text = reader("direccion")
                Catch

                End Try

                
                cod.Text = reader("id")
                nombre.Text = reader("nombre")
                apellidos.Text = reader("apellidos")
                telefono.Text = reader("telefono")
                falta.Text = reader("FechaAlta")
                email.Text = reader("email")
                ANACIMIENTO.Text = reader("anacimiento")
                puntos.Text = reader("puntos")
                saldo.Text = reader("saldo")
                Localc.Text = reader("local")
                descuento.Text = reader("dto")
                comentarios.Text = reader("comentarios")
            Loop

            mDBCon.Close()
        End If

    End Sub

    ''' <summary>
    ''' Same load steps again, raised for a double click anywhere in a cell.
    ''' </summary>
    Private Sub DataGrid1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellDoubleClick

        If e.RowIndex < 0 Then

        Else
            Dim mId = DataGrid1.Rows(e.RowIndex).Cells(0).Value

            Dim mConnectionOk As Boolean = True
            Dim mDBCon As MySQLConnection = New MySQLConnection(New MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)

            Try
                mDBCon.Open()
            Catch myConnectionException As MySQLException
                MsgBox(myConnectionException.Message)
                mConnectionOk = False
            End Try
            If Not mConnectionOk Then Exit Sub

            Dim command As MySQLCommand = New MySQLCommand
            command.Connection = mDBCon
            command.CommandText = "SELECT * FROM usuarios WHERE `ID`='" & Str(mId) & "';"
            command.CommandType = CommandType.Text

            Dim reader As IDataReader = command.ExecuteReader

            Do While reader.Read

                Try
                    Nif.Text = reader("nif")
                Catch

                End Try
                Try
                    direccion.Text = reader("direccion")
                Catch

                End Try
                
                cod.Text = reader("id")
                nombre.Text = reader("nombre")
                apellidos.Text = reader("apellidos")
                telefono.Text = reader("telefono")
                falta.Text = reader("FechaAlta")
                email.Text = reader("email")
                ANACIMIENTO.Text = reader("anacimiento")
                puntos.Text = reader("puntos")
                saldo.Text = reader("saldo")
                Localc.Text = reader("local")
                descuento.Text = reader("dto")
                comentarios.Text = reader("comentarios")
            Loop

            mDBCon.Close()
        End If

    End Sub

    ''' <summary>
    ''' Passes the current record to altavehiculo: cli gets the ID and ref gets "TV" plus the ID, so
    ''' ID 15 gives "TV15". ShowDialog blocks until that form closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        altavehiculo.cli.Text = cod.Text
        altavehiculo.ref.Text = "TV" & cod.Text
        Form1.showgrid2()
        altavehiculo.ShowDialog()
    End Sub
    
    ''' <summary>
    ''' Unlocks save and delete for the record currently shown.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button3.Enabled = True
        Button5.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim mSQLstring As String

        ' Writes ten columns keyed on cod. FechaAlta, local and dto are displayed but not written
        ' back, so edits to falta, Localc and descuento are not saved. Every value passes through
        ' SqlText, and puntos and saldo are sent as quoted strings.
        mSQLstring = "update USUARIOS set direccion = '" & SqlText(direccion.Text) & "', nif= '" & SqlText(Nif.Text) & "',nombre= '" & SqlText(nombre.Text) & "', telefono = '" & SqlText(telefono.Text) & "', EMAIL ='" & SqlText(email.Text) & "', APELLIDOS= '" & SqlText(apellidos.Text) & "', ANACIMIENTO= '" & SqlText(ANACIMIENTO.Text) & "', pUNTOS= '" & SqlText(puntos.Text) & "', SALDO = '" & SqlText(saldo.Text) & "', comentarios ='" & SqlText(comentarios.Text) & "' Where ID = '" & SqlText(cod.Text) & "'"


        Dim command As MySQLCommand = New MySQLCommand
        command.CommandText = mSQLstring
        command.CommandType = CommandType.Text
        ' Runs on Form1's shared connection, which must already be open, because no connection is
        ' opened here.
        command.Connection = Form1.DBCon
        command.ExecuteNonQuery()

        ' Refreshes Form1's grid so the edited values appear there.
        Form1.showgrid()

        Button3.Enabled = False

        Button5.Enabled = False

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The confirmation names the record by the nombre and cod boxes, which are the values the
        ' delete will use.
        Dim myResult As DialogResult = MessageBox.Show("¿Desea eliminar al usuario " & nombre.Text & " con ID " & cod.Text & " ?", _
                                                      "JALRENOR - Eliminacion de Usuario", _
                                                      MessageBoxButtons.YesNo, _
                                                      MessageBoxIcon.Exclamation)
        If myResult = Windows.Forms.DialogResult.Yes Then
            ' The row is removed by the ID in cod, not by the grid selection.
            Dim delstr = "DELETE FROM usuarios WHERE id = '" & SqlText(cod.Text) & "';"

            Dim command2 As MySQLCommand = New MySQLCommand
            command2.CommandText = delstr
            command2.CommandType = CommandType.Text
            command2.Connection = Form1.DBCon
            command2.ExecuteNonQuery()

            ' Order after the database delete: Form1.cmdLoadDB_Click, then NSDK.NSDK_DelUser with
            ' the same ID, then Form1.cmdSaveDB_Click. cod still holds the deleted ID here because
            ' the boxes are not cleared.
            Form1.cmdLoadDB_Click()
            NSDK.NSDK_DelUser(cod.Text)

            Form1.cmdSaveDB_Click()
            MsgBox("Eliminado")

            ' The grid is refreshed only after the confirmation message is dismissed. The text
            ' boxes keep showing the deleted record.
            Form1.showgrid()
            Button3.Enabled = False
            Button5.Enabled = False
        Else
        End If
    End Sub

    ''' <summary>
    ''' Hides instead of closing, so this form instance and its text box contents remain for the
    ''' next time it is shown.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Button3.Enabled = False
        Button5.Enabled = False
        Me.Hide()
    End Sub
End Class
