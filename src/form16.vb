Imports MySQLDriverCS
''' <summary>
''' Lists sales filtered by payment kind. The constructor offers three T_cobro values, Button3
''' queries ventas with the chosen one and binds the result to DataGrid1, Button1 passes that grid
''' to Form1.Exportar, and Button2 hides the form.
''' </summary>
Public Class form16

    Public Sub New()
        InitializeComponent()
        Combo1.Items.AddRange(New Object() {"Metalico", "Tarjeta Credito", "Puntos"})
        Combo1.SelectedIndex = 0
    End Sub

    ''' <summary>Lists the sales of the chosen payment kind, with the columns of the other searches.</summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim comando As New MySQLCommand
        comando.Connection = Form1.DBCon
        comando.CommandText = "SELECT N_Serie,N_Ticket,Fecha,Hora,Vendedor,Cliente,N_Articulos,Articulo,Vehiculo,T_cobro,Importe,P_Restados,P_Sumados,T_Operacion,Cerrado FROM ventas where T_cobro = @tipo"
        ' The combo text is bound as @tipo rather than joined into the SQL text.
        comando.Parameters.AddWithValue("@tipo", Combo1.Text)
        Dim ds As New DataSet
        Try
            Dim adaptador As New MySQLDataAdapter(comando)
            adaptador.Fill(ds)
            ' Each search replaces the grid's source with a fresh DataSet.
            DataGrid1.DataSource = ds.Tables(0).DefaultView
        Catch ex As Exception
            ' On failure the grid keeps whatever it showed before.
            MsgBox("Error " & Err.Description)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Exportar(DataGrid1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
