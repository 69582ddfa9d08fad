''' <summary>The reports over the sales and services recorded through the sale window.</summary>
<Collection("App")>
Public Class ReportsTests
    ''' <summary>
    ''' Today's date in the same form as MySQL's CURDATE, fixed once when the class is first used
    ''' and typed into the date fields of the search windows.
    ''' </summary>
    Private Shared ReadOnly Hoy As String = Format(Now, "yyyy-MM-dd")

    Public Sub New(ByVal app As AppFixture)
    End Sub

    ''' <summary>
    ''' Casts the grid's data source to a DataView, so Count gives the rows shown; a grid bound to
    ''' anything else makes the cast throw.
    ''' </summary>
    Private Shared Function Vista(ByVal grid As DataGridView) As DataView
        Return CType(grid.DataSource, DataView)
    End Function

    ''' <summary>
    ''' Takes a table name with an optional WHERE clause and returns COUNT(*); for example
    ''' Cuenta("arqueos") counts every closing.
    ''' </summary>
    Private Shared Function Cuenta(ByVal where As String) As Integer
        Return CInt(AppFixture.Sql("SELECT COUNT(*) FROM " & where))
    End Function

    <Fact>
    Public Sub VentasDelDiaAndTheSearchesByDateClientEmployeeAndArticle()
        Dim emp = AltaEmpleado("Informe", "informe-indice", 1)
        Dim cli = AltaCliente("Nuria", Nothing)
        Articulo("Tapiceria", "30", "3", "0", False)
        Articulo("Ambientador", "0", "0", "2", True)
        ' One cash sale of Tapiceria (price 30, 3 points a unit) and one Ambientador sale paid
        ' with 2 points, so today holds both kinds of payment.
        Venta(emp, cli, False, "Tapiceria", 1)
        Venta(emp, cli, True, "Ambientador", 1)
        Dim art = CStr(AppFixture.Sql("SELECT id FROM articulos WHERE nombre = 'Tapiceria'"))
        ' The body is handed over before the menu click that opens form9; expected values are
        ' queried rather than written as literals, so they hold whatever other sales from today
        ' the table already has.
        EnVentana("form9", Sub()
                               Dim f = MyProject.Forms.form9
                               Assert.Equal(Cuenta("ventas WHERE fecha = CURDATE()"), Vista(f.DataGrid1).Count)
                               Assert.Equal(CStr(Cuenta("ventas WHERE fecha = CURDATE()")), f.nventas.Text)
                               Assert.Equal(CDbl(AppFixture.Sql("SELECT SUM(importe) FROM ventas WHERE fecha = CURDATE() AND t_cobro = 'Metalico'")), CDbl(f.tmetalico.Text))
                               ' Points earned (tpr) add up only the sales not paid with points,
                               ' while points spent (tpc) add up only those paid with points.
                               Assert.Equal(CDbl(AppFixture.Sql("SELECT SUM(p_sumados) FROM ventas WHERE fecha = CURDATE() AND t_cobro <> 'Puntos'")), CDbl(f.tpr.Text))
                               Assert.Equal(CDbl(AppFixture.Sql("SELECT SUM(p_restados) FROM ventas WHERE fecha = CURDATE() AND t_cobro = 'Puntos'")), CDbl(f.tpc.Text))
                           End Sub)
        Ui.Run(Sub() F1.VentasDelDiaToolStripMenuItem.PerformClick())
        EnVentana("form4", Sub()
                               Dim f = MyProject.Forms.form4
                               ' Both ends set to today make a one-day range, which must list the
                               ' same sales the daily report counts.
                               f.fecha1.Text = Hoy
                               f.fecha2.Text = Hoy
                               Clic(f.Button1)
                               Assert.Equal(Cuenta("ventas WHERE fecha = CURDATE()"), Vista(f.DataGrid1).Count)
                           End Sub)
        Ui.Run(Sub() F1.BusquedaVentasPorFechaToolStripMenuItem.PerformClick())
        EnVentana("form7", Sub()
                               Dim f = MyProject.Forms.form7
                               ' Combo items read "code - name", and the string has to match a
                               ' list entry exactly for the selection to take.
                               f.Combo1.SelectedItem = cli & " - Nuria"
                               Clic(f.Button3)
                               Assert.Equal(Cuenta("ventas WHERE cliente = '" & cli & "'"), Vista(f.DataGrid1).Count)
                           End Sub)
        Ui.Run(Sub() F1.BusquedaVentasPorClienteToolStripMenuItem.PerformClick())
        EnVentana("form6", Sub()
                               Dim f = MyProject.Forms.form6
                               f.Combo1.SelectedItem = emp & " - Informe"
                               Clic(f.Button3)
                               Assert.Equal(Cuenta("ventas WHERE vendedor = '" & emp & "'"), Vista(f.DataGrid1).Count)
                           End Sub)
        Ui.Run(Sub() F1.BusquedaVentasPorEmpleadoToolStripMenuItem.PerformClick())
        EnVentana("form8", Sub()
                               Dim f = MyProject.Forms.form8
                               ' Single requires the article search to return exactly one row, the
                               ' Tapiceria sale made above, whose Articulo column holds the
                               ' article's id.
                               f.Combo1.SelectedItem = art & " - Tapiceria"
                               Clic(f.Button3)
                               Assert.Equal(art, Vista(f.DataGrid1).Cast(Of DataRowView)().Single()("Articulo"))
                           End Sub)
        Ui.Run(Sub() F1.BusquedaVentasPorArticuloToolStripMenuItem.PerformClick())
    End Sub

    <Fact>
    Public Sub CerrarArqueoSavesTheSessionTotalsAndArqueosAddsThemUp()
        Dim emp = AltaEmpleado("Arqueo", "arqueo-indice", 1)
        Dim cli = AltaCliente("Sara", Nothing)
        Articulo("Motor", "50", "5", "0", False)
        Venta(emp, cli, False, "Motor", 1)
        ' Configuracion row 2 holds the current session number; the session's cash sales are
        ' summed before it is closed.
        Dim sesion = CStr(AppFixture.Sql("SELECT valor FROM configuracion WHERE id = 2"))
        Dim metalico = CDbl(AppFixture.Sql("SELECT SUM(importe) FROM ventas WHERE n_serie = '" & sesion & "' AND t_cobro = 'Metalico'"))
        ' Clicking isButton13 in form3 must store an arqueos row with that cash total and move the
        ' session number on by one, e.g. from 7 to 8; Val turns the stored text into a number for
        ' the sum.
        EnVentana("form3", Sub() Clic(MyProject.Forms.form3.isButton13))
        Ui.Run(Sub() Clic(F1.Button2))
        Assert.Equal(metalico, AppFixture.Sql("SELECT ventas_metalico FROM arqueos ORDER BY id DESC LIMIT 1"))
        Assert.Equal(CStr(Val(sesion) + 1), AppFixture.Sql("SELECT valor FROM configuracion WHERE id = 2"))
        Ui.Run(Sub() Assert.Equal(CStr(Val(sesion) + 1), F1.nsesion.Text))
        EnVentana("form23", Sub()
                                Dim f = MyProject.Forms.form23
                                ' The arqueos report covers every closing, so its cash total and
                                ' count are compared with sums over the whole table.
                                Assert.Equal(CDbl(AppFixture.Sql("SELECT SUM(ventas_metalico) FROM arqueos")), CDbl(f.tmetalico.Text))
                                Assert.Equal(CStr(Cuenta("arqueos")), f.nventas.Text)
                            End Sub)
        Ui.Run(Sub() F1.ArqueosToolStripMenuItem.PerformClick())
    End Sub

    <Fact>
    Public Sub ServiciosSearchShowsEachStateWithItsTotals()
        Dim emp = AltaEmpleado("Estados", "estados-indice", 1)
        Dim cli = AltaCliente("Lucia", Nothing)
        Articulo("Limpieza", "8", "5", "0", False)
        NuevoServicio(emp, cli)
        ' Maps each radio button of form18 to the SQL condition it filters by: check3 lists all
        ' services, while check2, check1 and check4 select cerrado 0, 1 and 2.
        Dim casos = New Dictionary(Of String, String) From {{"check3", "1=1"}, {"check2", "cerrado = 0"}, {"check1", "cerrado = 1"}, {"check4", "cerrado = 2"}}
        EnVentana("form18", Sub()
                                Dim f = MyProject.Forms.form18
                                ' An empty start date with a state chosen must be refused with the
                                ' "Seleccione las fechas" message.
                                f.fecha1.Text = ""
                                f.check2.Checked = True
                                Clic(f.Button3)
                                Assert.Equal("Seleccione las fechas", Ui.Mensajes.Last())
                                f.fecha1.Text = Hoy
                                f.fecha2.Text = Hoy
                                For Each caso In casos
                                    ' Controls.Find searches nested containers too, and taking the
                                    ' first match throws if the name is not found.
                                    CType(f.Controls.Find(caso.Key, True)(0), RadioButton).Checked = True
                                    Clic(f.Button3)
                                    Dim n = Cuenta("servicios WHERE fecha = CURDATE() AND " & caso.Value)
                                    Assert.Equal(n, Vista(f.DataGrid1).Count)
                                    Assert.Equal(CStr(n), f.nventas.Text)
                                Next
                            End Sub)
        Ui.Run(Sub() F1.ServiciosToolStripMenuItem.PerformClick())
    End Sub

    <Fact>
    Public Sub BreakdownsByClientAndArticleCoverExactlyTheDates()
        Dim emp = AltaEmpleado("Desglose", "desglose-indice", 1)
        Dim cli = AltaCliente("Elena", Nothing)
        ' Price written with a decimal comma, 20,25.
        Articulo("Faros", "20,25", "2", "0", False)
        Venta(emp, cli, False, "Faros", 2)
        Venta(emp, cli, False, "Faros", 1)
        ' Only the second sale has one unit at this point, so it alone is moved three days back;
        ' the third sale, also one unit, is recorded today afterwards.
        AppFixture.Sql("UPDATE ventas SET fecha = DATE_SUB(CURDATE(), INTERVAL 3 DAY) WHERE cliente = '" & cli & "' AND n_articulos = 1")
        Venta(emp, cli, False, "Faros", 1)
        Dim enFechas = "ventas WHERE cliente = '" & cli & "' AND fecha = CURDATE()"
        Dim art = CStr(AppFixture.Sql("SELECT id FROM articulos WHERE nombre = 'Faros'"))
        EnVentana("desgloseclientes", Sub()
                                          Dim f = MyProject.Forms.desgloseclientes
                                          ' From yesterday to today the client breakdown sees two
                                          ' purchases, the 2-unit sale and the last 1-unit sale,
                                          ' with their amounts; the sale from three days ago falls
                                          ' outside.
                                          f.fecha1.Text = Format(Now.AddDays(-1), "yyyy-MM-dd")
                                          f.fecha2.Text = Hoy
                                          Clic(f.Button1)
                                          Dim fila = Vista(f.DataGrid4).Cast(Of DataRowView)().Single(Function(r) CStr(r("Codigo_Cliente")) = cli)
                                          Assert.Equal("2", fila("Numero_de_Compras"))
                                          Assert.Equal(CDbl(AppFixture.Sql("SELECT SUM(importe) FROM " & enFechas)), CDbl(fila("Importe_Consumido")))
                                      End Sub)
        Ui.Run(Sub() F1.DesgloseDeVentasClientesToolStripMenuItem.PerformClick())
        EnVentana("desglosearticulos", Sub()
                                           Dim f = MyProject.Forms.desglosearticulos
                                           ' Four days back takes in all three sales, and
                                           ' Numero_de_ventas must read 4, the units 2 + 1 + 1,
                                           ' rather than 3, the number of sales.
                                           f.fecha1.Text = Format(Now.AddDays(-4), "yyyy-MM-dd")
                                           f.fecha2.Text = Hoy
                                           Clic(f.Button1)
                                           Dim fila = Vista(f.DataGrid4).Cast(Of DataRowView)().Single(Function(r) CStr(r("Codigo_Articulo")) = art)
                                           Assert.Equal("4", fila("Numero_de_ventas"))
                                       End Sub)
        Ui.Run(Sub() F1.DesgloseDeArticulosToolStripMenuItem.PerformClick())
    End Sub
End Class
