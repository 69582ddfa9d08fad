Imports MySQLDriverCS
''' <summary>
''' Shown by Form1.Conexion when the connection fails: creates the database from JALRENOR.sql on
''' this machine's server with the root password the program read, then opens Form1's connections.
''' </summary>
Public Class crearbd

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim servidor As New MySQLConnection(New MySQLConnectionString(Form1.server.Text, "", "root", Form1.password.Text, 3306).AsString)
            servidor.Open()
            Dim comando As New MySQLCommand
            comando.Connection = servidor
            comando.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "JALRENOR.sql"))
            comando.ExecuteNonQuery()
            servidor.Close()
            Form1.DBCon.Open()
            Form1.DBCon2.Open()
            Form1.DBCon3.Open()
            Me.Hide()
        Catch ex As Exception
            MsgBox("No se pudo crear la base de datos: " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
