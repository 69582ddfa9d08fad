''' <summary>
''' A splash screen whose progress bar is capped at 100 when it loads and is then advanced by timer
''' ticks. The field T counts ticks and persists between them. Each of the first four ticks sets a
''' status message and moves the bar a quarter further. The fifth tick shows Form1, hides this form
''' and stops the timer.
''' </summary>
Public Class inicio


    Private Sub version_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles version.Click

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
    Private Sub inicio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim progreso As ProgressBar
        '=========DEFINIENDO NUMERO MAXIMO DEL VALOR POR BARRA DE PROGRESO
        progreso = ProgressBar1
        progreso.Maximum = 100

    End Sub

    'VARIABLE PARA INICIAR PROGRESO DE INICIO
    Dim T As Integer
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim progreso As ProgressBar
        ' T reaches 5 only on the tick after the bar hits 100, so the full bar stays visible for
        ' one interval before Form1 appears.
        If T = 5 Then
            Form1.Show()
            Me.Hide()
            Timer1.Enabled = False
        Else

            progreso = ProgressBar1
            T = T + 1
            ' Each T from 1 to 4 sets the bar to T times 25 of the maximum of 100, so T = 3 gives
            ' 75.
            Select Case T

                Case Is = 1
                    Label8.Text = "Cargando base de datos"
                    progreso.Value = 25

                Case Is = 2
                    Label8.Text = "Cargando Configuracion"
                    progreso.Value = 50

                Case Is = 3
                    Label8.Text = "Cargando JALRENOR Retail"
                    progreso.Value = 75

                Case Is = 4
                    Label8.Text = "Iniciando Aplicacion"
                    progreso.Value = 100
            End Select

        End If

    End Sub
End Class
