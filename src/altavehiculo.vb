' Edits a customer's vehicles in one table, and adds new ones through routines on Form1. Clicking
' a grid row reads the row's id from its first cell, looks that vehicle up in the database and
' fills the edit fields. Modificar unlocks the save (Button3) and delete (Button5) buttons, and
' each of those locks them again afterwards. Every query builds its table name from cli through
' TablaCliente and escapes values through LiteralSql. Lookups open their own connection from
' Form1's server and password boxes, while delete uses Form1's shared connection.
Imports MySQLDriverCS
Imports System.Data

Public Class altavehiculo

    ''' <summary>
    ''' Replaces every typed character in cli, so the user can't edit it. Its text only changes from
    ''' code, and that text picks the table used by TablaCliente.
    ''' </summary>
    Private Sub cli_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cli.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub cli_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cli.TextChanged

    End Sub

    ''' <summary>
    ''' Blocks typing in ref the same way as cli. ref is passed unchanged to both the add and modify
    ''' routines on Form1.
    ''' </summary>
    Private Sub ref_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ref.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub ref_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ref.TextChanged

    End Sub

    ''' <summary>
    ''' Blocks typing in id. It only takes the value read from a grid row, and that value is the key
    ''' for modify and delete.
    ''' </summary>
    Private Sub id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles id.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles id.TextChanged

    End Sub


    ''' <summary>
    ''' Creates a vehicle from the brand combo and the two text boxes plus ref, then asks Form1 to
    ''' refresh its grid so the new row appears.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Form1.nuevos_datos_vehiculo(Combo1.Text, Text1.Text, Text2.Text, ref.Text)
        Form1.showgrid2()
    End Sub

    ''' <summary>
    ''' Loads the clicked row's vehicle into the edit fields. The same lookup is repeated in the
    ''' other three grid handlers, so a change to the query or the fields must be made in all four.
    ''' </summary>
    Private Sub DataGrid1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellClick
        ' A row index of -1 means the column header was clicked; there is no vehicle to load.
        If e.RowIndex < 0 Then Exit Sub
        Dim fila As DataGridViewRow = Me.DataGrid1.Rows(e.RowIndex)
        ' The first column must hold the vehicle id; it is the only cell this lookup reads.
        Dim dato As Object = fila.Cells(0).Value
        Dim connected As Boolean = True
        'Connect to the server
        Dim DBCon As New MySQLDriverCS.MySQLConnection(New MySQLDriverCS.MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)
        ' A failed open is reported and the handler stops before any query runs, leaving the
        ' fields as they were.
        Try : DBCon.Open()
        Catch myerror As MySQLDriverCS.MySQLException
            MsgBox(myerror.Message)
            connected = False
        End Try
        If Not connected Then Exit Sub
        'Performek a Query
        Dim DBComm As New MySQLCommand
        DBComm.Connection = DBCon
        ' Str turns the cell value into text and LiteralSql escapes it for the quoted literal, so
        ' the id is compared as a string.
        DBComm.CommandText = "SELECT * FROM " & TablaCliente() & " WHERE `ID`='" & LiteralSql(Str(dato)) & "';"
        DBComm.CommandType = CommandType.Text
        Dim DBReader As IDataReader = DBComm.ExecuteReader()

        'Fill the edit fields
        While DBReader.Read
            id.Text = DBReader("id")
            cmarca.Text = DBReader("marca")
            cmodelo.Text = DBReader("modelo")
            cmatricula.Text = DBReader("matricula")
        End While
        DBCon.Close()
    End Sub

    ''' <summary>
    ''' A click on cell content raises this event as well as CellClick, so the same lookup runs once
    ''' for each event.
    ''' </summary>
    Private Sub DataGrid1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        Dim fila As DataGridViewRow = Me.DataGrid1.Rows(e.RowIndex)
        Dim dato As Object = fila.Cells(0).Value
        Dim connected As Boolean = True
        'Connect to the server
        Dim DBCon As New MySQLDriverCS.MySQLConnection(New MySQLDriverCS.MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)
        Try : DBCon.Open()
        Catch myerror As MySQLDriverCS.MySQLException
            MsgBox(myerror.Message)
            connected = False
        End Try
        If Not connected Then Exit Sub
        'Performek a Query
        Dim DBComm As New MySQLCommand
        DBComm.Connection = DBCon
        DBComm.CommandText = "SELECT * FROM " & TablaCliente() & " WHERE `ID`='" & LiteralSql(Str(dato)) & "';"
        DBComm.CommandType = CommandType.Text
        Dim DBReader As IDataReader = DBComm.ExecuteReader()

        'Fill the edit fields
        While DBReader.Read
            id.Text = DBReader("id")
            cmarca.Text = DBReader("marca")
            cmodelo.Text = DBReader("modelo")
            cmatricula.Text = DBReader("matricula")
        End While
        DBCon.Close()


    End Sub

    ''' <summary>
    ''' Nothing runs on load. The edit fields and combos keep whatever the designer gave them until
    ''' the user clicks a row or calls rellenar_marcas.
    ''' </summary>
    Private Sub altavehiculo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
    ''' <summary>
    ''' Fills both brand combos with the same placeholder and brand list, clearing them first so
    ''' repeated calls don't duplicate entries.
    ''' </summary>
    Sub rellenar_marcas()
        Combo1.Items.Clear()
        Combo1.Items.Add("Seleccione Marca")
        ' Selecting index 0 right after adding the placeholder makes the new-vehicle combo start
        ' on "Seleccione Marca".
        Combo1.SelectedIndex = 0
        Combo1.Items.Add("Alfa Romeo")
        Combo1.Items.Add("Aston Martin")
        Combo1.Items.Add("Audi")
        Combo1.Items.Add("Autovaz")
        Combo1.Items.Add("Bentley")
        Combo1.Items.Add("Bmw")
        Combo1.Items.Add("Cadillac")
        Combo1.Items.Add("Caterham")
        Combo1.Items.Add("Chevrolet")
        Combo1.Items.Add("Chrysler")
        Combo1.Items.Add("Citroen")
        Combo1.Items.Add("Daihatsu")
        Combo1.Items.Add("Ferrari")
        Combo1.Items.Add("Fiat")
        Combo1.Items.Add("Ford")
        Combo1.Items.Add("Honda")
        Combo1.Items.Add("Hummer")
        Combo1.Items.Add("Hyundai")
        Combo1.Items.Add("Isuzu")
        Combo1.Items.Add("Jaguar")
        Combo1.Items.Add("Jeep")
        Combo1.Items.Add("Kia")
        Combo1.Items.Add("Lamborghini")
        Combo1.Items.Add("Land Rover")
        Combo1.Items.Add("Lexus")
        Combo1.Items.Add("Lotus")
        Combo1.Items.Add("Maserati")
        Combo1.Items.Add("Mazda")
        Combo1.Items.Add("Mercedes Benz")
        Combo1.Items.Add("MG")
        Combo1.Items.Add("Mini")
        Combo1.Items.Add("Mitsubishi")
        Combo1.Items.Add("Morgan")
        Combo1.Items.Add("Nissan")
        Combo1.Items.Add("Opel")
        Combo1.Items.Add("Peugeot")
        Combo1.Items.Add("Porsche")
        Combo1.Items.Add("Renault")
        Combo1.Items.Add("Rolls Royce")
        Combo1.Items.Add("Rover")
        Combo1.Items.Add("Saab")
        Combo1.Items.Add("Seat")
        Combo1.Items.Add("Skoda")
        Combo1.Items.Add("Smart")
        Combo1.Items.Add("Ssangyong")
        Combo1.Items.Add("Subaru")
        Combo1.Items.Add("Suzuki")
        Combo1.Items.Add("Tata")
        Combo1.Items.Add("Toyota")
        Combo1.Items.Add("Volkswagen")
        Combo1.Items.Add("Volvo")

        ' The edit combo gets the same list but no selection is set, so its text stays as it was
        ' until a row is loaded.
        cmarca.Items.Clear()
        cmarca.Items.Add("Seleccione Marca")
        cmarca.Items.Add("Alfa Romeo")
        cmarca.Items.Add("Aston Martin")
        cmarca.Items.Add("Audi")
        cmarca.Items.Add("Autovaz")
        cmarca.Items.Add("Bentley")
        cmarca.Items.Add("Bmw")
        cmarca.Items.Add("Cadillac")
        cmarca.Items.Add("Caterham")
        cmarca.Items.Add("Chevrolet")
        cmarca.Items.Add("Chrysler")
        cmarca.Items.Add("Citroen")
        cmarca.Items.Add("Daihatsu")
        cmarca.Items.Add("Ferrari")
        cmarca.Items.Add("Fiat")
        cmarca.Items.Add("Ford")
        cmarca.Items.Add("Honda")
        cmarca.Items.Add("Hummer")
        cmarca.Items.Add("Hyundai")
        cmarca.Items.Add("Isuzu")
        cmarca.Items.Add("Jaguar")
        cmarca.Items.Add("Jeep")
        cmarca.Items.Add("Kia")
        cmarca.Items.Add("Lamborghini")
        cmarca.Items.Add("Land Rover")
        cmarca.Items.Add("Lexus")
        cmarca.Items.Add("Lotus")
        cmarca.Items.Add("Maserati")
        cmarca.Items.Add("Mazda")
        cmarca.Items.Add("Mercedes Benz")
        cmarca.Items.Add("MG")
        cmarca.Items.Add("Mini")
        cmarca.Items.Add("Mitsubishi")
        cmarca.Items.Add("Morgan")
        cmarca.Items.Add("Nissan")
        cmarca.Items.Add("Opel")
        cmarca.Items.Add("Peugeot")
        cmarca.Items.Add("Porsche")
        cmarca.Items.Add("Renault")
        cmarca.Items.Add("Rolls Royce")
        cmarca.Items.Add("Rover")
        cmarca.Items.Add("Saab")
        cmarca.Items.Add("Seat")
        cmarca.Items.Add("Skoda")
        cmarca.Items.Add("Smart")
        cmarca.Items.Add("Ssangyong")
        cmarca.Items.Add("Subaru")
        cmarca.Items.Add("Suzuki")
        cmarca.Items.Add("Tata")
        cmarca.Items.Add("Toyota")
        cmarca.Items.Add("Volkswagen")
        cmarca.Items.Add("Volvo")


    End Sub

    ''' <summary>
    ''' Only unlocks the save and delete buttons; it changes no data. The user must press it again
    ''' before each save or delete.
    ''' </summary>
    Private Sub Modificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modificar.Click
        Button3.Enabled = True
        Button5.Enabled = True

    End Sub

    ''' <summary>
    ''' Sends the edited fields and the numeric id to Form1, refreshes its grid, then locks both
    ''' buttons again.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' With no row loaded, id is empty: Val makes it 0 and no vehicle is changed.
        Form1.Mod_datos_vehiculo(cmarca.Text, cmodelo.Text, cmatricula.Text, ref.Text, CInt(Val(id.Text)))
        Form1.showgrid2()
        Button3.Enabled = False
        Button5.Enabled = False
    End Sub

    ''' <summary>
    ''' Both the Button4 and Button2 buttons lock the edit buttons before closing, so they don't
    ''' stay unlocked on this form instance.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click, Button2.Click
        Button3.Enabled = False
        Button5.Enabled = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' The same lookup as CellClick, for a double-click on cell content.
    ''' </summary>
    Private Sub DataGrid1_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellContentDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim fila As DataGridViewRow = Me.DataGrid1.Rows(e.RowIndex)
        Dim dato As Object = fila.Cells(0).Value
        Dim connected As Boolean = True
        'Connect to the server
        Dim DBCon As New MySQLDriverCS.MySQLConnection(New MySQLDriverCS.MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)
        Try : DBCon.Open()
        Catch myerror As MySQLDriverCS.MySQLException
            MsgBox(myerror.Message)
            connected = False
        End Try
        If Not connected Then Exit Sub
        'Performek a Query
        Dim DBComm As New MySQLCommand
        DBComm.Connection = DBCon
        DBComm.CommandText = "SELECT * FROM " & TablaCliente() & " WHERE `ID`='" & LiteralSql(Str(dato)) & "';"
        DBComm.CommandType = CommandType.Text
        Dim DBReader As IDataReader = DBComm.ExecuteReader()

        'Fill the edit fields
        While DBReader.Read
            id.Text = DBReader("id")
            cmarca.Text = DBReader("marca")
            cmodelo.Text = DBReader("modelo")
            cmatricula.Text = DBReader("matricula")
        End While
        DBCon.Close()
    End Sub

    ''' <summary>
    ''' The same lookup as CellClick, for a double-click anywhere in a cell.
    ''' </summary>
    Private Sub DataGrid1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGrid1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim fila As DataGridViewRow = Me.DataGrid1.Rows(e.RowIndex)
        Dim dato As Object = fila.Cells(0).Value
        Dim connected As Boolean = True
        'Connect to the server
        Dim DBCon As New MySQLDriverCS.MySQLConnection(New MySQLDriverCS.MySQLConnectionString(Form1.server.Text, "JALRENOR", "root", Form1.password.Text, 3306).AsString)
        Try : DBCon.Open()
        Catch myerror As MySQLDriverCS.MySQLException
            MsgBox(myerror.Message)
            connected = False
        End Try
        If Not connected Then Exit Sub
        'Performek a Query
        Dim DBComm As New MySQLCommand
        DBComm.Connection = DBCon
        DBComm.CommandText = "SELECT * FROM " & TablaCliente() & " WHERE `ID`='" & LiteralSql(Str(dato)) & "';"
        DBComm.CommandType = CommandType.Text
        Dim DBReader As IDataReader = DBComm.ExecuteReader()

        'Fill the edit fields
        While DBReader.Read
            id.Text = DBReader("id")
            cmarca.Text = DBReader("marca")
            cmodelo.Text = DBReader("modelo")
            cmatricula.Text = DBReader("matricula")
        End While
        DBCon.Close()
    End Sub

    ''' <summary>
    ''' Builds the quoted table name "TV" plus the customer code in cli. Backticks are doubled so
    ''' they can't close the identifier early: cli "12" gives `TV12`, and cli "a`b" gives `TVa``b`.
    ''' </summary>
    Private Function TablaCliente() As String
        Return "`TV" & cli.Text.Replace("`", "``") & "`"
    End Function

    ''' <summary>
    ''' Escapes a value for a single-quoted MySQL literal by doubling backslashes and single quotes.
    ''' For example, O'Ne\il becomes O''Ne\\il, and "" stays "".
    ''' </summary>
    Private Function LiteralSql(ByVal valor As String) As String
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Deletes the vehicle whose id is shown, after a Yes/No confirmation. Answering No changes
    ''' nothing.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If MessageBox.Show("¿Desea eliminar el vehiculo id:" & id.Text & " ?", "JALRENOR - Eliminacion de Vehiculo", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Dim consulta As String
            consulta = "DELETE FROM " & TablaCliente() & " WHERE id = '" & LiteralSql(id.Text) & "';"
            Dim myComm As New MySQLCommand
            'sets the SQL statement.
            myComm.CommandText = consulta
            'sets the command type to Text.
            myComm.CommandType = Data.CommandType.Text
            ' Unlike the lookups, this uses Form1's shared connection, which must already be open
            ' when delete is pressed.
            myComm.Connection = Form1.DBCon  'sets the connection object of the command.
            myComm.ExecuteNonQuery()
            ' The message shows after the command returns without an exception. It does not check
            ' how many rows were removed.
            MsgBox("Eliminado")
            Button3.Enabled = False
            Button5.Enabled = False
            Form1.showgrid2()
        Else : End If
    End Sub
End Class
