''' <summary>
''' Writes each checkbox's state through Form1.UPDATE_CONFIGURACION as "1" when checked or "0" when
''' cleared, passing 6 for check1, 7 for check2 and 10 for check3 as the second argument. check2
''' also enables Button2 when checked and disables it when cleared, and clicking Button2 calls
''' Form1.SHOWacc before opening form11 modally. The handlers run on CheckedChanged, so setting a
''' checkbox from code also causes a write. Button1 hides the form rather than closing it.
''' </summary>
Public Class forma

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check1.CheckedChanged
        Dim cha As String
        If check1.Checked = True Then
            cha = "1"
        Else
            cha = "0"
        End If
        Form1.UPDATE_CONFIGURACION(cha, 6)
    End Sub

    Private Sub check3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check3.CheckedChanged
        Dim cha As String
        If check3.Checked = True Then
            cha = "1"
        Else
            cha = "0"
        End If
        Form1.UPDATE_CONFIGURACION(cha, 10)
    End Sub

    Private Sub check2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check2.CheckedChanged
        Dim cha As String
        If check2.Checked = True Then
            cha = "1"
            Button2.Enabled = True
        Else
            cha = "0"
            Button2.Enabled = False
        End If
        Form1.UPDATE_CONFIGURACION(cha, 7)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.SHOWacc()
        form11.ShowDialog()
    End Sub
End Class
