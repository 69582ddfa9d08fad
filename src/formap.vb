''' <summary>
''' A waiting screen that shows progress and then runs an identification check. Timer1 fills a
''' progress bar and animates dots in the status label. When the bar reaches 100 with Check1 ticked,
''' Timer1 stops itself and runs the check. Button1 runs the same check by hand. The check passes a
''' value from NSDK to Form1.UserIdentify7 and then reads Textcompro. A non-empty value other than
''' "----" starts Timer2, which hands over to Form1.
''' </summary>
Public Class formap
    Dim Y, X As Integer
    Dim a As String
    Private Sub Textcompro_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Textcompro.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub Textcompro_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Textcompro.TextChanged
    End Sub
    Private Sub Textcompro2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Textcompro2.KeyPress
        e.KeyChar = ""
    End Sub
    Private Sub Textcompro2_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Textcompro2.TextChanged
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' X climbs by one per tick; the dots grow at 25, 50 and 75 and clear at 100.
        X = X + 1
        If X = 25 Then a = "."
        If X = 50 Then a = ".."
        If X = 75 Then a = "..."
        If X = 100 Then a = ""
        If X > 100 Then
            X = 0

        Else
            Me.Label3.Text = "Esperando Autentificacion " & a
            PB.Value = X
            PB.Refresh()
            Label3.Refresh()
            If X = 100 Then
                X = 0

                ' Check1 is read only at X = 100, so ticking it mid-cycle waits for the bar to
                ' fill.
                If Check1.Checked = True Then

                    Timer1.Enabled = False
                    Check1.Checked = False
                    comprobacion_huella()
                    Label3x.Visible = False
                    PB.Visible = False

                End If
            End If
        End If


    End Sub

    Sub comprobacion_huella()
        Form1.cmdLoadDB_Click2()

        Dim h As String
        h = NSDK.NSDK_GetHuella()


        Form1.UserIdentify7(h)
        ' An empty or "----" result starts nothing, leaving this form idle.
        If String.IsNullOrEmpty(Textcompro.Text) OrElse Textcompro.Text = "----" Then

        Else

            Timer2.Enabled = True
        End If

    End Sub

    Private Sub formap_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick
        Me.Label3.Visible = True
        Me.Label3.Text = "Iniciando Aplicacion DTPV"
        Label3.Refresh()
        ' Y counts Timer2 ticks; on the third it resets, hides this form and shows Form1.
        Y = Y + 1
        If Y = 3 Then
            Y = 0
            Me.Hide()
            Form1.Show()
            Timer2.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' This is the same state Timer1_Tick leaves after running its own check.
        If Timer1.Enabled = False And Check1.Checked = False Then
            Me.comprobacion_huella()

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        End
    End Sub

End Class
