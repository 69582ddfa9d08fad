''' <summary>
''' Exercises the sale window and the sales searches against the shared database. Articles are
''' created with a price, points earned per unit and points cost per unit, and Venta records a sale
''' paid in cash or with points, so expected amounts and balances follow by multiplication. Checks
''' read the database through AppFixture.Sql and the messages shown through Ui.Mensajes. Window
''' bodies are registered with EnVentana or Ui.OnShow before the click that opens the window. A
''' schema change made by one test is undone in its Finally block.
''' </summary>
<Collection("App")>
Public Class SalesTests
    Public Sub New(ByVal app As AppFixture)
    End Sub

    <Fact>
    Public Sub SalesByCodeUpdatePointsAndTooFewPointsAreRefused()
        Dim emp = AltaEmpleado("Caja", "caja-indice", 1)
        Dim cli = AltaCliente("Pilar", Nothing)
        Articulo("Encerado", "12,5", "10", "0", False)
        Articulo("Regalo", "0", "0", "30", True)
        Venta(emp, cli, False, "Encerado", 2)
        ' The message gives how many open forms are form3 and every message shown, to explain a
        ' failure when the window stays disabled.
        Ui.Run(Sub() Assert.True(MyProject.Forms.form3.Enabled, "form3 " & Application.OpenForms.Cast(Of Form)().Count(Function(x) x Is MyProject.Forms.form3) & " " & String.Join("|", Ui.Mensajes)))
        ' 2 units at 10 points give 20 points, and 2 units at 12,5 give an amount of 25.
        Assert.Equal(20.0, AppFixture.Sql("SELECT puntos FROM usuarios WHERE id = " & cli))
        Assert.Equal(25.0, AppFixture.Sql("SELECT importe FROM ventas WHERE cliente = '" & cli & "' AND t_cobro = 'Metalico'"))
        ' Regalo costs 30 points and the client holds 20, so the sale is refused and the balance
        ' stays at 20.
        Venta(emp, cli, True, "Regalo", 1)
        Assert.Contains("El Cliente no dispone de suficientes puntos", Ui.Mensajes)
        Assert.Equal(20.0, AppFixture.Sql("SELECT puntos FROM usuarios WHERE id = " & cli))
        ' Another 2 units add 20 points, making 40; the Regalo sale then takes 30, leaving 10.
        Venta(emp, cli, False, "Encerado", 2)
        Venta(emp, cli, True, "Regalo", 1)
        Assert.Equal(10.0, AppFixture.Sql("SELECT puntos FROM usuarios WHERE id = " & cli))
    End Sub

    <Fact>
    Public Sub AClientWithNoAddressFromTheSchemaUpgradeIsFoundForSalesAndServices()
        Dim cli = AltaCliente("Antiguo", Nothing)
        ' Making the column nullable is what lets a NULL address be stored for this client.
        AppFixture.Sql("ALTER TABLE usuarios MODIFY direccion varchar(160) NULL")
        AppFixture.Sql("UPDATE usuarios SET direccion = NULL WHERE id = " & cli)
        Try
            EnVentana("form3", Sub()
                                   Dim v = MyProject.Forms.form3
                                   Codigo("form13", cli)
                                   Clic(v.isButton7)
                                   Assert.Equal("Antiguo", v.ncli.Text)
                                   ' The client is looked up twice: once for the sale into ncli
                                   ' and, after Button11, once for the service into ncli2; both
                                   ' must show the name despite the NULL address.
                                   Clic(v.Button11)
                                   Codigo("form15", cli)
                                   Clic(v.isButton11)
                                   Assert.Equal("Antiguo", v.ncli2.Text)
                                   Clic(v.isButton5)
                               End Sub)
            Ui.Run(Sub() Clic(F1.Button2))
        Finally
            ' NULLs are blanked first, because the column cannot go back to NOT NULL while such
            ' rows remain.
            AppFixture.Sql("UPDATE usuarios SET direccion = '' WHERE direccion IS NULL")
            AppFixture.Sql("ALTER TABLE usuarios MODIFY direccion varchar(160) NOT NULL DEFAULT ''")
        End Try
    End Sub

    <Fact>
    Public Sub UnknownCodeShowsDashes()
        ' Cleared so the final check only sees messages raised during this test.
        Ui.Mensajes.Clear()
        EnVentana("form3", Sub()
                               ' 99999 is taken as an employee code that does not exist; the
                               ' window must fall back to dashes and the unidentified-user text.
                               Codigo("form12", "99999")
                               Clic(MyProject.Forms.form3.isButton3)
                               Assert.Equal("----", MyProject.Forms.form3.codemp.Text)
                               Assert.Equal("Usuario No Identificado", MyProject.Forms.form3.nemp.Text)
                           End Sub)
        Articulo("Aspirado", "3", "1", "0", False)
        Ui.Run(Sub() Clic(F1.Button2))
        Assert.Contains("Empleado no encontrado", Ui.Mensajes, StringComparer.Ordinal)
    End Sub

    <Fact>
    Public Sub AmountAndPaymentKindSearchesListExactlyTheMatchingSales()
        Dim emp = AltaEmpleado("Busca", "busca-indice", 1)
        Dim cli = AltaCliente("Ines", Nothing)
        Articulo("Pulido", "777", "0", "0", False)
        Venta(emp, cli, False, "Pulido", 1)
        Dim importe = CDbl(AppFixture.Sql("SELECT importe FROM ventas WHERE cliente = '" & cli & "'"))
        EnVentana("form5", Sub()
                               Dim f = MyProject.Forms.form5
                               ' The range runs from half a unit below the sale's amount up to it,
                               ' with the lower bound forced to a decimal comma, e.g. 777 gives
                               ' 776,5 to 777, so only this sale falls in it.
                               f.importe1.Text = Replace(CStr(importe - 0.5), ".", ",")
                               f.importe2.Text = CStr(importe)
                               Clic(f.Button3)
                               Dim filas = CType(f.DataGrid1.DataSource, DataView)
                               Assert.Equal(1, filas.Count)
                               Assert.Equal(cli, filas(0)("Cliente"))
                           End Sub)
        Ui.Run(Sub() F1.BusquedaVentasPorImporteToolStripMenuItem.PerformClick())
        EnVentana("form16", Sub()
                                Dim f = MyProject.Forms.form16
                                f.Combo1.SelectedItem = "Metalico"
                                Clic(f.Button3)
                                Dim filas = CType(f.DataGrid1.DataSource, DataView).Cast(Of DataRowView)()
                                ' The count is compared with every cash sale in the table, and
                                ' each listed row must be a cash one.
                                Assert.Equal(CLng(AppFixture.Sql("SELECT COUNT(*) FROM ventas WHERE t_cobro = 'Metalico'")), filas.Count())
                                Assert.All(filas, Sub(r) Assert.Equal("Metalico", r("T_cobro")))
                                f.DataGrid1.Refresh()
                                Clic(f.Button1)
                            End Sub)
        Ui.Run(Sub() F1.BusquedaVentasPorTipoDeCobroToolStripMenuItem.PerformClick())
        Dim informe = IO.Directory.GetFiles(".", "c:\Informes\Informe*.csv").Single()
        ' The exported CSV separates fields with semicolons, and some line must carry this sale's
        ' amount as a whole field.
        Assert.Contains(IO.File.ReadAllLines(informe), Function(l) l.Contains(";" & importe & ";"))
    End Sub

    <Fact>
    Public Sub ClientSearchByNameAndSurname()
        Dim cli = AltaCliente("Zacarias", Nothing)
        EnVentana("form3", Sub()
                               ' The hook removes itself first so it runs only once; the name
                               ' search must put the client in the first row, and the surname
                               ' search must list it among the rows.
                               Ui.OnShow("form19") = Sub(f)
                                                         Ui.OnShow.Remove("form19")
                                                         Dim b = MyProject.Forms.form19
                                                         b.nombre.Text = "Zaca"
                                                         Clic(b.Button1)
                                                         Assert.Equal(cli, CStr(b.DataGrid1.Rows(0).Cells(0).Value))
                                                         b.nombre.Text = "Prueb"
                                                         Clic(b.Button2)
                                                         Assert.Contains(b.DataGrid1.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value) = cli)
                                                         Clic(b.Button3)
                                                     End Sub
                               Clic(MyProject.Forms.form3.isButton4)
                           End Sub)
        Articulo("Secado", "2", "0", "0", False)
        Ui.Run(Sub() Clic(F1.Button2))
    End Sub
End Class
