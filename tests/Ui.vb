Imports System.Threading
Imports System.Collections.Generic

''' <summary>
''' Runs test code on one thread with a message loop, where the program's default form instances
''' live, and answers its modal dialogs as an operator would: message boxes are recorded and
''' closed with OK (or Answer), and a form named in OnShow gets its action once shown.
''' </summary>
Public Module Ui
    Public ReadOnly Mensajes As New List(Of String)
    Public Respuesta As DialogResult = DialogResult.OK
    Public ReadOnly OnShow As New Dictionary(Of String, Action(Of Form))
    Private marshal As Control
    Private ReadOnly atendidos As New HashSet(Of Form)
    Private fallo As Exception
    Private ReadOnly listo As New ManualResetEvent(False)

    Private Sub Bucle()
        Try
            marshal = New Control()
            marshal.CreateControl()
            Dim reloj As New Windows.Forms.Timer With {.Interval = 100}
            AddHandler reloj.Tick, AddressOf Atender
            reloj.Start()
            listo.Set()
            Application.Run()
        Catch ex As Exception When marshal Is Nothing OrElse Not marshal.IsHandleCreated
            ' No display: the waiting test fails instead of waiting for ever.
            marshal = Nothing
            fallo = ex
            listo.Set()
        End Try
    End Sub

    Private Sub Atender(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Mensajes.Add(MensajeDe(f))
                f.DialogResult = Respuesta
                f.Close()
            ElseIf (OnShow.ContainsKey(f.Name) OrElse OnShow.ContainsKey(f.Text)) AndAlso atendidos.Add(f) Then
                ' Posted, so the timer is free to answer the dialogs the action opens.
                ' A window without a name (InputBox) is found by its title.
                Dim accion = If(OnShow.ContainsKey(f.Name), OnShow(f.Name), OnShow(f.Text))
                marshal.BeginInvoke(Sub()
                                        Try
                                            accion(f)
                                        Catch ex As Exception
                                            ' The window closes, so a failed step ends its dialog.
                                            fallo = ex
                                            f.Hide()
                                        Finally
                                            atendidos.Remove(f)
                                        End Try
                                    End Sub)
            End If
        Next
    End Sub

    Private Function MensajeDe(ByVal f As Form) As String
        Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(campo Is Nothing, f.Text, CStr(campo.GetValue(f)))
    End Function

    ''' <summary>Runs the action on the program's thread and waits for it; fails on an "Error" box unless one is expected.</summary>
    Public Sub Run(ByVal accion As Action, Optional ByVal errorEsperado As Boolean = False)
        Dim antes = Mensajes.Count
        SyncLock listo
            If marshal Is Nothing Then
                Dim hilo As New Thread(AddressOf Bucle) With {.IsBackground = True}
                hilo.SetApartmentState(ApartmentState.STA)
                hilo.Start()
                listo.WaitOne()
            End If
        End SyncLock
        If marshal Is Nothing Then Throw New Exception("Sin pantalla", fallo)
        ' Waits for the program to be idle, when DialogosMono enables again the windows that a
        ' closed dialog left disabled, as they are when the operator goes on.
        Dim ocioso As New ManualResetEvent(False)
        Dim avisar As EventHandler = Sub() ocioso.Set()
        marshal.Invoke(Sub() AddHandler Application.Idle, avisar)
        ocioso.WaitOne(5000)
        marshal.Invoke(Sub() RemoveHandler Application.Idle, avisar)
        fallo = Nothing
        marshal.Invoke(Sub()
                           Try
                               accion()
                           Catch ex As Exception
                               fallo = ex
                           End Try
                       End Sub)
        If fallo IsNot Nothing Then Throw New Exception(String.Join(" | ", Mensajes) & vbLf & fallo.ToString(), fallo)
        If Not errorEsperado Then Assert.DoesNotContain(Mensajes.Skip(antes), Function(m) m.StartsWith("Error"))
    End Sub
End Module
