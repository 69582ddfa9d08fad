''' <summary>
''' Hides itself when Button2 is clicked, and on Button1 passes its DataGrid1 to Form1.Exportar. The
''' load handler does nothing.
''' </summary>
Public Class form9

    Private Sub form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Exportar(DataGrid1)
    End Sub
End Class
