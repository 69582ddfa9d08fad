Imports NBioBSPCOMLib

''' <summary>Steps through the program's own windows that several tests share.</summary>
Public Module Pasos
    ''' <summary>
    ''' The default instance of Form1 from My.Forms, the same one AppFixture showed.
    ''' </summary>
    Public ReadOnly Property F1 As Form1
        Get
            Return MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>A click as the operator makes it, whether or not the window has the focus; only on a control shown and enabled.</summary>
    Public Sub Clic(ByVal control As Control)
        ' The message names the control, so a test fails here rather than firing Click on
        ' something the operator could not press.
        Assert.True(control.Visible AndAlso control.Enabled, control.Name & " no se puede pulsar")
        ' OnClick is protected, so it is found by reflection on the runtime type and invoked
        ' directly; this raises Click without the checks PerformClick makes and also works for
        ' controls that have no PerformClick.
        control.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        ' Handles the messages the click queued before the test goes on to its next step.
        Application.DoEvents()
    End Sub

    ''' <summary>A click (or the event named) on the row of the grid whose first cell holds the value.</summary>
    Public Sub Fila(ByVal grid As DataGridView, ByVal valor As String, Optional ByVal evento As String = "OnCellClick")
        ' Rows are scanned in order and the first whose trimmed first cell equals the value is
        ' used; with no match First throws and the test fails.
        Dim r = grid.Rows.Cast(Of DataGridViewRow)().First(Function(x) Trim(CStr(x.Cells(0).Value)) = valor)
        ' The protected handler is invoked with column 0 and that row's index, as a click on the
        ' row's first cell would report.
        grid.GetType().GetMethod(evento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, r.Index)})
    End Sub

    ''' <summary>Runs the action on the window named once it is shown, then hides it.</summary>
    Public Sub EnVentana(ByVal nombre As String, ByVal accion As Action)
        ' The action is only registered here, so EnVentana must be called before whatever shows
        ' the window; nested calls register windows opened from inside an action.
        Ui.OnShow(nombre) = Sub(f)
                                ' Removed before the action runs so it fires once: a later showing
                                ' of the same window, in this test or another, is not caught
                                ' again.
                                Ui.OnShow.Remove(nombre)
                                Try
                                    accion()
                                Finally
                                    ' Finally hides the window even when an assertion fails, and
                                    ' the failure still goes up; Hide leaves the form undisposed.
                                    f.Hide()
                                End Try
                            End Sub
    End Sub

    ''' <summary>Alta Clientes with the finger given (Nothing: one of its own) and one vehicle; returns the code.</summary>
    Public Function AltaCliente(ByVal nombre As String, ByVal dedo As String) As String
        Dim codigo As String = Nothing
        EnVentana("altacliente", Sub()
                                     Dim a = MyProject.Forms.altacliente
                                     ' The code is the one the window proposes, read before
                                     ' anything is typed.
                                     codigo = a.codalta.Text
                                     a.nombrealta.Text = nombre
                                     a.apellidosalta.Text = "Prueba"
                                     ' The plate is "M" and the code, so each client's plate
                                     ' differs.
                                     Vehiculo(a, "Seat", "Ibiza", "M" & codigo)
                                     ' With no finger given, name, hyphen and code: client Unico
                                     ' with code 12 gets "Unico-12", which the stub capture
                                     ' records as "FIR:unico-12".
                                     NBioBSP.NextFinger = If(dedo, nombre & "-" & codigo)
                                     ' Button4 captures the finger, then Button3 saves the client.
                                     Clic(a.Button4)
                                     Clic(a.Button3)
                                 End Sub)
        ' The menu click shows Alta Clientes and so runs the action registered above; codigo is
        ' set once this returns.
        Ui.Run(Sub() F1.AltaClientesToolStripMenuItem.PerformClick())
        Return codigo
    End Function

    ''' <summary>Alta Clientes' "Añadir Vehiculo": adds the vehicle, then Finalizar.</summary>
    Public Sub Vehiculo(ByVal a As altacliente, ByVal marca As String, ByVal modelo As String, ByVal matricula As String)
        EnVentana("altavehiculo", Sub()
                                      Dim v = MyProject.Forms.altavehiculo
                                      v.Combo1.Text = marca : v.Text1.Text = modelo : v.Text2.Text = matricula
                                      Clic(v.Button1)
                                      ' Button2 (Finalizar) must hide the vehicle window, as the
                                      ' assert checks.
                                      Clic(v.Button2)
                                      Assert.False(v.Visible)
                                  End Sub)
        ' Called from inside Alta Clientes' action: the handler above is registered first, then
        ' Button2 opens the vehicle window.
        Clic(a.Button2)
    End Sub

    ''' <summary>Alta de Empleados with a level and a finger; returns the code.</summary>
    Public Function AltaEmpleado(ByVal nombre As String, ByVal dedo As String, ByVal nivel As Integer) As String
        Dim codigo As String = Nothing
        EnVentana("altaempl", Sub()
                                  Dim a = MyProject.Forms.altaempl
                                  codigo = a.codaltae.Text
                                  a.nombrealtae.Text = nombre
                                  a.apellidosaltae.Text = "Prueba"
                                  ' The level is the list index, so level 7 is SelectedIndex 7.
                                  a.Combo1.SelectedIndex = nivel
                                  ' Unlike AltaCliente, no finger is made up: Nothing leaves
                                  ' NextFinger unset and the stub capture then asks in an input
                                  ' box.
                                  NBioBSP.NextFinger = dedo
                                  Clic(a.Button4)
                                  Clic(a.Button3)
                              End Sub)
        Ui.Run(Sub() F1.AltaDeEmpleadosToolStripMenuItem.PerformClick())
        Return codigo
    End Function

    ''' <summary>Creates an article in the Articulos window.</summary>
    Public Sub Articulo(ByVal nombre As String, ByVal precio As String, ByVal otorga As String, ByVal resta As String, ByVal enPuntos As Boolean)
        EnVentana("altaart", Sub()
                                 Dim a = MyProject.Forms.altaart
                                 a.nombre.Text = nombre
                                 a.precio.Text = precio
                                 a.puntos_otorga.Text = otorga
                                 a.puntos_resta.Text = resta
                                 a.option2.Checked = enPuntos
                                 ' Button1 saves; no close button is pressed, since EnVentana
                                 ' hides the window.
                                 Clic(a.Button1)
                             End Sub)
        Ui.Run(Sub() F1.ArticulosToolStripMenuItem.PerformClick())
    End Sub
    ''' <summary>
    ''' Registers a one-shot action for one of the code dialogs form12 to form15, so it must come
    ''' before the click that opens that dialog.
    ''' </summary>
    Public Sub Codigo(ByVal ventana As String, ByVal valor As String)
        Ui.OnShow(ventana) = Sub(f)
                                 Ui.OnShow.Remove(ventana)
                                 ' The cast holds for all four dialogs, which inherit formcodigo;
                                 ' its Button1 looks the code up, falls back to "----" and hides
                                 ' the dialog itself.
                                 CType(f, formcodigo).codigo.Text = valor
                                 Clic(CType(f, formcodigo).Button1)
                             End Sub
    End Sub

    ''' <summary>A sale in the sale window, employee and client typed by code.</summary>
    Public Sub Venta(ByVal emp As String, ByVal cli As String, ByVal puntos As Boolean, ByVal articulo As String, ByVal cantidad As Integer, Optional ByVal imprimir As Boolean = False, Optional ByVal credito As Boolean = False, Optional ByVal tarjeta As String() = Nothing)
        EnVentana("form3", Sub()
                               Dim v = MyProject.Forms.form3
                               ' Print or not: option3 when imprimir, option4 otherwise.
                               v.option3.Checked = imprimir
                               v.option4.Checked = Not imprimir
                               Codigo("form12", emp)
                               ' isButton3 opens form12 for the employee code and isButton7 form13
                               ' for the client's; the sale window must be enabled again after
                               ' each, and the assert message names the dialog after which it was
                               ' not.
                               Clic(v.isButton3)
                               Assert.True(v.Enabled, "tras form12")
                               Codigo("form13", cli)
                               Clic(v.isButton7)
                               Assert.True(v.Enabled, "tras form13")
                               ' Points take precedence over credit, and cash (option1) is the
                               ' choice when neither is asked.
                               If puntos Then
                                   v.option2.Checked = True
                               ElseIf credito Then
                                   v.option5.Checked = True
                               Else
                                   v.option1.Checked = True
                               End If
                               ' The article must already exist, as made by Articulo; the quantity
                               ' is set as the list index.
                               v.Combo1.SelectedItem = articulo
                               v.Combo2.SelectedIndex = cantidad
                               ' Each three values are one card, entered in turn.
                               For i = 0 To If(tarjeta Is Nothing, -1, tarjeta.Length - 1) Step 3
                                   Clic(v.isButton12)
                                   v.Numeroini.Text = tarjeta(i) : v.tipot.Text = tarjeta(i + 1) : v.locali.Text = tarjeta(i + 2)
                                   Clic(v.isButton14)
                               Next
                               ' Button9 completes the sale.
                               Clic(v.Button9)
                           End Sub)
        Ui.Run(Sub() Clic(F1.Button2))
    End Sub

    ''' <summary>A new service in the sale window, employee and client by code; returns its id.</summary>
    Public Function NuevoServicio(ByVal emp As String, ByVal cli As String, Optional ByVal articulo As String = "Limpieza") As String
        EnVentana("form3", Sub()
                               Dim v = MyProject.Forms.form3
                               ' Button11 starts a new service; the employee and client then come
                               ' from form14 and form15 through isButton9 and isButton11.
                               Clic(v.Button11)
                               Codigo("form14", emp)
                               Clic(v.isButton9)
                               Codigo("form15", cli)
                               Clic(v.isButton11)
                               ' The payment kind chosen again loads the articles created since.
                               v.option8.Checked = True
                               v.option7.Checked = True
                               v.Combo4.SelectedItem = articulo
                               v.Combo5.SelectedIndex = 2
                               ' regnserv records the service.
                               Clic(v.regnserv)
                           End Sub)
        Ui.Run(Sub() Clic(F1.Button2))
        ' The new service is taken to be the one with the highest id in servicios.
        Return CStr(AppFixture.Sql("SELECT MAX(id) FROM servicios"))
    End Function

    ''' <summary>
    ''' Opens the sale window, clicks the service's row in DataGrid1 by its id, then hands the form
    ''' to the action.
    ''' </summary>
    Public Sub EnServicio(ByVal id As String, ByVal accion As Action(Of form3))
        EnVentana("form3", Sub()
                               Dim v = MyProject.Forms.form3
                               ' The row is found by the id in the grid's first cell.
                               Fila(v.DataGrid1, id)
                               accion(v)
                           End Sub)
        Ui.Run(Sub() Clic(F1.Button2))
    End Sub

End Module
