Imports MySQLDriverCS
Public Class altaart

    ''' <summary>
    ''' Creates the article; option1 makes it paid in cash (Metalico), option2 in points. The sale
    ''' window lists articles by that kind.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty name stops here before any database work; the other fields may be blank and
        ' then go in as 0.
        If nombre.Text = "" Then
            MsgBox("Introduzca el nombre del articulo")
            Exit Sub
        End If
        Dim comando As New MySQLCommand
        comando.Connection = Form1.DBCon
        comando.CommandText = "INSERT INTO articulos (nombre, precio, puntos_que_otorga, puntos_que_resta, T_cobro) values (@nombre, @precio, @po, @pr, @tc)"
        comando.Parameters.AddWithValue("@nombre", nombre.Text)
        ' Commas become dots because Val only reads a dot as the decimal point: "3,5" gives 3.5
        ' rather than 3, and blank or non-numeric text gives 0.
        comando.Parameters.AddWithValue("@precio", Val(Replace(precio.Text, ",", ".")))
        comando.Parameters.AddWithValue("@po", Val(Replace(puntos_otorga.Text, ",", ".")))
        comando.Parameters.AddWithValue("@pr", Val(Replace(puntos_resta.Text, ",", ".")))
        comando.Parameters.AddWithValue("@tc", IIf(option2.Checked, "Puntos", "Metalico"))
        ' There is no Try here, so a failed insert throws out of the handler and the fields are
        ' not cleared.
        comando.ExecuteNonQuery()
        nombre.Text = ""
        precio.Text = ""
        puntos_otorga.Text = ""
        puntos_resta.Text = ""
        ' Both Form1 calls run only after the insert has succeeded.
        Form1.SHOWGRID4()
        Form1.ultidart()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
