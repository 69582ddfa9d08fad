Imports NBioBSPCOMLib

<Collection("App")>
Public Class ScreensTests
    Public Sub New(ByVal app As AppFixture)
    End Sub

    <Fact>
    Public Sub EmployeesListLoadsSavesAndDeletesWithTheEnrolment()
        ' A second employee is enrolled first, so the list holds another row besides the one Fila
        ' picks.
        AltaEmpleado("Otro", "otro-indice", 1)
        Dim codigo = AltaEmpleado("Juan", "juan-indice", 3)
        EnVentana("empleados", Sub()
                                   Dim l = MyProject.Forms.empleados
                                   ' The employee was created with level 3, which Combo2 must
                                   ' show.
                                   Fila(l.DataGrid2, codigo)
                                   Assert.Equal("Juan", l.nombree.Text)
                                   Assert.Equal("Prueba", l.apellidose.Text)
                                   Assert.Equal("3", l.Combo2.Text)
                                   ' Button2 comes before each edit and Button3 saves; index 4 of
                                   ' Combo2 is stored as level 4, so index and level coincide.
                                   Clic(l.Button2)
                                   l.nombree.Text = "Juanito"
                                   l.Combo2.SelectedIndex = 4
                                   Clic(l.Button3)
                                   Assert.Equal("Juanito", AppFixture.Sql("SELECT nombre FROM empleados WHERE id = " & codigo))
                                   Assert.Equal(4, AppFixture.Sql("SELECT nivel FROM empleados WHERE id = " & codigo))
                                   Clic(l.Button2)
                                   ' Yes answers the delete confirmation, and OK is put back so
                                   ' later dialogs get the usual answer.
                                   Ui.Respuesta = DialogResult.Yes
                                   Clic(l.Button5)
                                   Ui.Respuesta = DialogResult.OK
                               End Sub)
        Ui.Run(Sub() F1.ListadoDeEmpleadosToolStripMenuItem.PerformClick())
        Assert.Null(AppFixture.Sql("SELECT id FROM empleados WHERE id = " & codigo))
        ' Deleting must also drop the employee's line, keyed by the code and a tab, from the
        ' enrolment file.
        Assert.DoesNotContain(IO.File.ReadAllLines("c:\infodsp\DSPhubc2.fdb"), Function(l) l.StartsWith(codigo & vbTab))
        ' The newest employee deleted, the next one gets a code of its own, stored under it.
        Dim nuevo = AltaEmpleado("Nuevo", "nuevo-indice", 1)
        Assert.NotEqual(codigo, nuevo)
        Assert.Equal("Nuevo", AppFixture.Sql("SELECT nombre FROM empleados WHERE id = " & nuevo))
    End Sub

    <Fact>
    Public Sub LevelsSavedInForm11DenyAMenuToALowerLevel()
        EnVentana("forma", Sub()
                               ' The hook removes itself so it runs once, then sets four menus to
                               ' level 5 and saves them with Button1.
                               Ui.OnShow("form11") = Sub(f)
                                                         Ui.OnShow.Remove("form11")
                                                         Dim n = MyProject.Forms.form11
                                                         ' Alta Clientes, Empleados, Comprobacion Empleados, Articulos.
                                                         For Each c In {n.nivel1, n.nivel3, n.nivel8, n.nivel10}
                                                             c.SelectedIndex = 5
                                                         Next
                                                         Clic(n.Button1)
                                                     End Sub
                               ' check2 is stored in configuracion row 7, which must read "1"
                               ' afterwards.
                               MyProject.Forms.forma.check2.Checked = True
                               Clic(MyProject.Forms.forma.Button2)
                           End Sub)
        Ui.Run(Sub() F1.AccesosToolStripMenuItem.PerformClick())
        Assert.Equal("5", AppFixture.Sql("SELECT listado_articulos FROM accesos WHERE id = 1"))
        Assert.Equal("1", AppFixture.Sql("SELECT valor FROM configuracion WHERE id = 7"))
        ' A level-0 employee becomes the current user through the finger set in NextFinger and the
        ' click on F1.Button3.
        AltaEmpleado("Aprendiz", "aprendiz-indice", 0)
        Ui.Run(Sub()
                   NBioBSP.NextFinger = "aprendiz-indice"
                   Clic(F1.Button3)
                   Assert.Equal("0", F1.nivel.Text)
                   ' The Articulos menu must be refused at level 0, and after SHOWacc the form11
                   ' combo still reads 5, so the saved level was reloaded.
                   F1.ArticulosToolStripMenuItem.PerformClick()
                   F1.SHOWacc()
                   Assert.Equal(5, MyProject.Forms.form11.nivel10.SelectedIndex)
               End Sub)
        Assert.Equal("No dispone de suficiente nivel de usuario", Ui.Mensajes.Last())
        Assert.Equal("0", AppFixture.Sql("SELECT listado_clientes FROM accesos WHERE id = 1"))
        ' Each menu reads its own level: Listado de Clientes and Tarjetas (0) open, the other two (5) do not.
        Dim abiertos = 0
        ' Each usuarios window adds 1 and is hidden, Form17 adds 10, and altacliente is only
        ' hidden; two refused menus and two opened ones give 2 messages and 1 + 10 = 11.
        Ui.OnShow("usuarios") = Sub(f)
                                    abiertos += 1
                                    f.Hide()
                                End Sub
        EnVentana("Form17", Sub() abiertos += 10)
        Ui.OnShow("altacliente") = Sub(f) f.Hide()
        Dim antes = Ui.Mensajes.Count
        Ui.Run(Sub()
                   F1.AltaClientesToolStripMenuItem.PerformClick()
                   F1.ComprobacionEmpleadosToolStripMenuItem.PerformClick()
                   ' cusu must stay hidden after the refused Comprobacion Empleados click.
                   Assert.False(F1.cusu.Visible)
                   F1.ListadoDeClientesToolStripMenuItem.PerformClick()
                   F1.ToolStripLabel1.PerformClick()
               End Sub)
        Assert.Equal(2, Ui.Mensajes.Skip(antes).Count(Function(m) m = "No dispone de suficiente nivel de usuario"))
        Assert.Equal(11, abiertos)
        ' When the levels cannot be read, the menu is refused.
        AppFixture.Sql("RENAME TABLE accesos TO accesos_fuera")
        Try
            Ui.Run(Sub() F1.ListadoDeClientesToolStripMenuItem.PerformClick(), errorEsperado:=True)
        Finally
            AppFixture.Sql("RENAME TABLE accesos_fuera TO accesos")
            Ui.OnShow.Remove("usuarios")
            Ui.OnShow.Remove("altacliente")
        End Try
        ' Still 11, so the client list was not opened.
        Assert.Equal(11, abiertos)
        Assert.Equal("No dispone de suficiente nivel de usuario", Ui.Mensajes.Last())
        ' All four levels go back to '0' so other tests can open those menus.
        AppFixture.Sql("UPDATE accesos SET alta_clientes = '0', empleados = '0', comprobacion_empleados = '0', listado_articulos = '0'")
    End Sub

    <Fact>
    Public Sub AccesosChecksWriteTheirConfiguration()
        EnVentana("forma", Sub()
                               Dim a = MyProject.Forms.forma
                               ' check1 and check3 are written as soon as they change, before any
                               ' button is clicked; unchecking check1 then stores "0" in row 6.
                               a.check1.Checked = True
                               a.check3.Checked = True
                               Assert.Equal("1", AppFixture.Sql("SELECT valor FROM configuracion WHERE id = 6"))
                               Assert.Equal("1", AppFixture.Sql("SELECT valor FROM configuracion WHERE id = 10"))
                               a.check1.Checked = False
                               Clic(a.Button1)
                           End Sub)
        Ui.Run(Sub() F1.AccesosToolStripMenuItem.PerformClick())
        Assert.Equal("0", AppFixture.Sql("SELECT valor FROM configuracion WHERE id = 6"))
    End Sub

    <Fact>
    Public Sub ListadoDeClientesSavesAChangedClient()
        Dim codigo = AltaCliente("Cambia", Nothing)
        EnVentana("usuarios", Sub()
                                  Dim u = MyProject.Forms.usuarios
                                  Fila(u.DataGrid1, codigo)
                                  ' Button2 comes before the edit and Button3 saves; saving must
                                  ' leave Button3 disabled.
                                  Clic(u.Button2)
                                  u.telefono.Text = "600111222"
                                  Clic(u.Button3)
                                  Assert.False(u.Button3.Enabled)
                              End Sub)
        Ui.Run(Sub() F1.ListadoDeClientesToolStripMenuItem.PerformClick())
        Assert.Equal("600111222", AppFixture.Sql("SELECT telefono FROM usuarios WHERE id = " & codigo))
    End Sub

    <Fact>
    Public Sub RowsClickedWhenTheServerRefusesThePasswordShowItAndLoadNothing()
        Dim emp = AltaEmpleado("Clave", "clave-indice", 1)
        Dim cli = AltaCliente("Clave", Nothing)
        Articulo("Limpieza", "8", "5", "0", False)
        Dim id = NuevoServicio(emp, cli)
        ' F1's password box is read and changed inside Ui.Run, and the old value is put back in
        ' Finally so later tests keep the working password.
        Dim clave = ""
        Ui.Run(Sub()
                   clave = F1.password.Text
                   ' With a wrong password the server refuses, so clicking the client's row must
                   ' not load its code.
                   F1.password.Text = "mal"
               End Sub)
        Try
            EnVentana("usuarios", Sub()
                                      Dim u = MyProject.Forms.usuarios
                                      Fila(u.DataGrid1, cli)
                                      Assert.NotEqual(cli, u.cod.Text)
                                  End Sub)
            Ui.Run(Sub() F1.ListadoDeClientesToolStripMenuItem.PerformClick())
            For Each evento In {"OnCellClick", "OnCellDoubleClick"}
                EnVentana("form3", Sub()
                                       Dim v = MyProject.Forms.form3
                                       ' Fila is given the grid event to raise, once a single
                                       ' click and once a double click; neither may show frame3.
                                       Fila(v.DataGrid1, id, evento)
                                       Assert.False(v.frame3.Visible)
                                   End Sub)
                Ui.Run(Sub() Clic(F1.Button2))
            Next
        Finally
            Ui.Run(Sub() F1.password.Text = clave)
        End Try
        ' Three refusals in all: one from the client list and one for each grid event.
        Assert.Equal(3, Ui.Mensajes.Where(Function(m) m.StartsWith("Access denied")).Count())
    End Sub
End Class

''' <summary>
''' Unchecks Check1 in the options window and, through form21 handled inside it, saves a company
''' name and tax id; the sale window must then hide isButton3, keep isButton7 visible and show the
''' company name.
''' </summary>
<Collection("App")>
Public Class OptionsTests
    Public Sub New(ByVal app As AppFixture)
    End Sub

    <Fact>
    Public Sub OpcionesHideTheCodeButtonsAndCompanyDataShowsInTheSaleWindow()
        EnVentana("form22", Sub()
                                Dim o = MyProject.Forms.form22
                                o.Check1.Checked = False
                                EnVentana("form21", Sub()
                                                        Dim d = MyProject.Forms.form21
                                                        d.nempresa.Text = "Lavados Sol"
                                                        d.Nif.Text = "B123"
                                                        Clic(d.Button1)
                                                    End Sub)
                                Clic(o.Button1)
                            End Sub)
        Ui.Run(Sub() F1.OpcionesToolStripMenuItem.PerformClick())
        Articulo("Abrillantado", "4", "0", "0", False)
        EnVentana("form3", Sub()
                               Assert.False(MyProject.Forms.form3.isButton3.Visible)
                               Assert.True(MyProject.Forms.form3.isButton7.Visible)
                               Assert.Equal("Lavados Sol", MyProject.Forms.form3.nempresa.Text)
                           End Sub)
        Ui.Run(Sub() Clic(F1.Button2))
        ' Puts configuracion row 12 back to '1' after the run so the options changed here do not
        ' carry into other tests.
        AppFixture.Sql("UPDATE configuracion SET valor = '1' WHERE id = 12")
    End Sub
End Class
