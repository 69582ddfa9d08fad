Imports MySQLDriverCS
''' <summary>
''' Controls come from InitializeComponent; Guardar, Eliminar, code and faltae start disabled.
''' Like usuarios for the clients: a row click loads the employee, Modificar enables Guardar and
''' Eliminar.
''' </summary>
Public Class empleados

    ''' <summary>
    ''' Clicks on the header row arrive with RowIndex -1 and are ignored; otherwise column 0 of the
    ''' clicked row is taken as the employee id, and if no row matches, the fields keep their
    ''' previous values.
    ''' </summary>
    Private Sub DataGrid2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid2.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim command As New MySQLCommand
        command.Connection = Form1.DBCon
        command.CommandText = "SELECT * FROM empleados WHERE id = @id"
        command.Parameters.AddWithValue("@id", DataGrid2.Rows(e.RowIndex).Cells(0).Value)
        Dim reader As IDataReader = command.ExecuteReader
        Do While reader.Read
            code.Text = reader("id")
            nombree.Text = reader("nombre")
            apellidose.Text = reader("apellidos")
            telefonoe.Text = reader("telefono")
            faltae.Text = reader("fechaalta")
            emaile.Text = reader("email")
            ANACIMIENTOe.Text = reader("anacimiento")
            puntose.Text = reader("puntos")
            saldoe.Text = reader("saldo")
            ' The stored nivel is used as a list position, so nivel 2 selects the third entry of
            ' Combo2, and the value must be a valid index of its items.
            Combo2.SelectedIndex = Val(reader("nivel"))
        Loop
        ' The reader is closed here so that the shared Form1.DBCon is free for the next command.
        reader.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Button3.Enabled = True
        Button5.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim command As New MySQLCommand
        command.Connection = Form1.DBCon
        ' The update leaves fechaalta untouched and finds the row through the id held in code.
        command.CommandText = "update empleados set nombre = @nombre, apellidos = @apellidos, telefono = @telefono, email = @email, anacimiento = @anacimiento, puntos = @puntos, saldo = @saldo, nivel = @nivel Where id = @id"
        command.Parameters.AddWithValue("@nombre", nombree.Text)
        command.Parameters.AddWithValue("@apellidos", apellidose.Text)
        command.Parameters.AddWithValue("@telefono", telefonoe.Text)
        command.Parameters.AddWithValue("@email", emaile.Text)
        command.Parameters.AddWithValue("@anacimiento", ANACIMIENTOe.Text)
        ' Val only reads a dot as the decimal separator, so "12,5" becomes "12.5" and gives 12.5;
        ' without the Replace it would give 12.
        command.Parameters.AddWithValue("@puntos", Val(Replace(puntose.Text, ",", ".")))
        command.Parameters.AddWithValue("@saldo", Val(Replace(saldoe.Text, ",", ".")))
        ' The saved nivel is the leading number of the chosen item's text, while loading uses the
        ' index, so the two agree only when each item's text begins with its own index.
        command.Parameters.AddWithValue("@nivel", Val(Combo2.Text))
        command.Parameters.AddWithValue("@id", code.Text)
        command.ExecuteNonQuery()
        Form1.showgrid3()
        ' Guardar and Eliminar are disabled again, so another Modificar click is needed before the
        ' next write.
        Button3.Enabled = False
        Button5.Enabled = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If MessageBox.Show("¿Desea eliminar al empleado " & nombree.Text & " con ID " & code.Text & " ?", "JALRENOR - Eliminacion de Empleado", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Dim command As New MySQLCommand
            command.Connection = Form1.DBCon
            command.CommandText = "DELETE FROM empleados WHERE id = @id"
            command.Parameters.AddWithValue("@id", code.Text)
            ' The database row is deleted before the fingerprint enrolment with the same id is
            ' removed.
            command.ExecuteNonQuery()
            ' The employees' fingerprint file is loaded, the enrolment removed and the file saved.
            Form1.cmdLoadDB_Click2()
            NSDK.NSDK_DelUser(code.Text)
            Form1.cmdSaveDB_Click2()
            Form1.showgrid3()
            Button3.Enabled = False
            Button5.Enabled = False
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Button3.Enabled = False
        Button5.Enabled = False
        ' Hide keeps the form instance and its field values for when it is shown again.
        Me.Hide()
    End Sub
End Class
