' Runs the program's registration window: it hides Form1 on load and calls
' Form1.VolumeSerialNumber, then either registers or starts a trial. Registering requires three
' filled fields and a serial equal to Label9's text, then writes each field and a "1" flag to
' separate files under c:\infodsp. The trial button writes its own flag plus today's date to two
' other files. Both paths show Form1 again, but only the registration path closes this form.
Imports System.IO
Public Class registro

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub registro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1 stays hidden until registration or a trial finishes and shows it again.
        Form1.Hide()
        Form1.VolumeSerialNumber()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or evaluates every operand, so any one empty field blocks registration.
        If nserie.Text = "" Or nmaquina.Text = "" Or registradoa.Text = "" Then
            MsgBox("Por favor, rellene todos los campos.")
        Else
            ' Registration goes ahead only when the typed serial equals Label9's text exactly as a
            ' string.
            If nserie.Text = Label9.Text Then
                ' Each write sits in its own Try with an empty Catch, so a failed file is skipped,
                ' the remaining files are still attempted, and the success message still appears.
                Try
                    'Creamos un Nuevo Archivo” 
                    Dim NombreArchivo1 As String = "c:\infodsp\rjalrenor1.dp"
                    Dim Cadena1 As String = registradoa.Text
                    Dim fs1 As FileStream = File.Open(NombreArchivo1, FileMode.OpenOrCreate, FileAccess.Write)
                    Dim sw1 As StreamWriter = New StreamWriter(fs1)
                    sw1.Write(Cadena1)
                    sw1.Close()
                Catch
                End Try
                Try
                    'Creamos un Nuevo Archivo” 
                    Dim NombreArchivo2 As String = "c:\infodsp\rjalrenor2.dp"
                    Dim Cadena2 As String = nmaquina.Text
                    Dim fs2 As FileStream = File.Open(NombreArchivo2, FileMode.OpenOrCreate, FileAccess.Write)
                    Dim sw2 As StreamWriter = New StreamWriter(fs2)
                    sw2.Write(Cadena2)
                    sw2.Close()
                Catch
                End Try
                Try
                    'Creamos un Nuevo Archivo” 
                    Dim NombreArchivo3 As String = "c:\infodsp\rquabevia.dp"
                    Dim Cadena3 As String = nserie.Text
                    Dim fs3 As FileStream = File.Open(NombreArchivo3, FileMode.OpenOrCreate, FileAccess.Write)
                    Dim sw3 As StreamWriter = New StreamWriter(fs3)
                    sw3.Write(Cadena3)
                    sw3.Close()
                Catch
                End Try
                Try
                    'Creamos un Nuevo Archivo” 
                    Dim NombreArchivo4 As String = "c:\infodsp\rjalrenor4.dp"
                    ' The literal "1" is written as a flag beside the three field values.
                    Dim Cadena4 As String = "1"
                    Dim fs4 As FileStream = File.Open(NombreArchivo4, FileMode.OpenOrCreate, FileAccess.Write)
                    Dim sw4 As StreamWriter = New StreamWriter(fs4)
                    sw4.Write(Cadena4)
                    sw4.Close()
                Catch
                End Try
                MsgBox("Programa Registrado, Gracias.")
                Form1.Show()
                Form1.Focus()
                Me.Close()
            Else
                MsgBox("Numero de serie incorrecto.")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Without any Try, a failed open here throws, and neither the date nor the message is reached.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Creamos un Nuevo Archivo” 
        Dim NombreArchivoP1 As String = "c:\infodsp\prudsp1.dp"
        Dim fsP1 As FileStream = File.Open(NombreArchivoP1, FileMode.OpenOrCreate, FileAccess.Write)
        Dim swP1 As StreamWriter = New StreamWriter(fsP1)
        swP1.Write("1")
        swP1.Close()

        Dim NombreArchivoP2 As String = "c:\infodsp\prudsp2.dp"
        Dim fsP2 As FileStream = File.Open(NombreArchivoP2, FileMode.OpenOrCreate, FileAccess.Write)
        Dim swP2 As StreamWriter = New StreamWriter(fsP2)
        ' Write(Object) stores the date's ToString text, whose format follows the current culture.
        swP2.Write(CObj(Now().Date))
        swP2.Close()

        MsgBox("Dispone de 30 dias de prueba")
        ' This form is not closed here, so it stays open behind Form1.
        Form1.Show()
    End Sub
End Class
