Imports NBioBSPCOMLib

''' <summary>
''' Sharing the App collection gives these tests the one AppFixture, so they run against the same
''' started program and database as the other classes of the collection, and xUnit runs them one at
''' a time.
''' </summary>
<Collection("App")>
Public Class CardsVehiclesTests
    ''' <summary>
    ''' The fixture argument makes xUnit start the program before the first test; the instance is
    ''' not kept, since the tests reach the program through its shared forms.
    ''' </summary>
    Public Sub New(ByVal app As AppFixture)
    End Sub

    <Fact>
    Public Sub AltaClientesVehiclesAreAddedLoadedModifiedAndDeletedAndOfferedInTheSale()
        ' Filled inside the window's action and read only after the Ui.Run that opens Alta
        ' Clientes has returned.
        Dim codigo As String = Nothing
        ' EnVentana only registers the action; it runs once the menu click further down shows Alta
        ' Clientes, and the vehicle window's action is in turn registered inside it and run by the
        ' Button2 click.
        EnVentana("altacliente", Sub()
                                     Dim a = MyProject.Forms.altacliente
                                     codigo = a.codalta.Text
                                     EnVentana("altavehiculo", Sub()
                                                                   Dim v = MyProject.Forms.altavehiculo
                                                                   ' Guardar with no row loaded changes nothing.
                                                                   Clic(v.Modificar)
                                                                   Clic(v.Button3)
                                                                   v.Combo1.Text = "Seat" : v.Text1.Text = "Ibiza" : v.Text2.Text = "1234ABC"
                                                                   ' Two vehicles are added; the first is the row whose
                                                                   ' first cell is "1" and the second "2", which the
                                                                   ' Fila calls below select by.
                                                                   Clic(v.Button1)
                                                                   v.Combo1.Text = "Volvo" : v.Text1.Text = "V40" : v.Text2.Text = "5678DEF"
                                                                   Clic(v.Button1)
                                                                   Fila(v.DataGrid1, "1")
                                                                   Assert.Equal("Ibiza", v.cmodelo.Text)
                                                                   Clic(v.Modificar)
                                                                   v.cmatricula.Text = "9999ZZZ"
                                                                   ' The Ibiza's plate becomes 9999ZZZ; the Volvo in
                                                                   ' row "2" is then deleted, with the confirmation
                                                                   ' answered Yes only for the Button5 click and put
                                                                   ' back to OK after it.
                                                                   Clic(v.Button3)
                                                                   Fila(v.DataGrid1, "2")
                                                                   Clic(v.Modificar)
                                                                   Ui.Respuesta = DialogResult.Yes
                                                                   Clic(v.Button5)
                                                                   Ui.Respuesta = DialogResult.OK
                                                                   Clic(v.Button2)
                                                                   ' Finalizar (Button2) must hide the vehicle window
                                                                   ' before control goes back to Alta Clientes.
                                                                   Assert.False(v.Visible)
                                                               End Sub)
                                     Clic(a.Button2)
                                     a.nombrealta.Text = "Coches"
                                     a.apellidosalta.Text = "Prueba"
                                     ' Set before Button4 so the stub capture takes this name and
                                     ' asks nothing.
                                     NBioBSP.NextFinger = "coches-indice"
                                     Clic(a.Button4)
                                     Clic(a.Button3)
                                 End Sub)
        Ui.Run(Sub() F1.AltaClientesToolStripMenuItem.PerformClick())
        ' Proves both the change and the delete: the client's vehicle table tv plus the code must
        ' hold just the one plate, and a surviving Volvo would add its own plate and a comma.
        Assert.Equal("9999ZZZ", AppFixture.Sql("SELECT GROUP_CONCAT(matricula) FROM tv" & codigo))
        Assert.Equal("Coches", AppFixture.Sql("SELECT nombre FROM usuarios WHERE id = " & codigo))
        Articulo("Antiniebla", "20", "2", "0", False)
        EnVentana("form3", Sub()
                               Dim v = MyProject.Forms.form3
                               ' Qualified with Pasos because VB names are case-insensitive and
                               ' the local codigo would otherwise hide the Codigo helper; the
                               ' registered action types the client code into form13 when
                               ' isButton7 opens it.
                               Pasos.Codigo("form13", codigo)
                               Clic(v.isButton7)
                               ' The vehicle offered for the client ends with the plate that
                               ' survived in its table.
                               Assert.EndsWith("9999ZZZ", v.nomveh.Text)
                               ' The first entry of the vehicle list shows "(vacio)" instead of a
                               ' vehicle.
                               v.Combo3.SelectedIndex = 0
                               Assert.Equal("(vacio)", v.nomveh.Text)
                           End Sub)
        ' F1's Button2 opens the sale window, which runs the form3 action registered above.
        Ui.Run(Sub() Clic(F1.Button2))
    End Sub

    <Fact>
    Public Sub DuplicateClientCodeIsRefused()
        ' With Nothing the finger becomes "Unico-" and the code, unlike the "repetido-indice"
        ' given to the second attempt, so only the code is repeated.
        Dim codigo = AltaCliente("Unico", Nothing)
        EnVentana("altacliente", Sub()
                                     Dim a = MyProject.Forms.altacliente
                                     ' The code the window proposes is overwritten with the one
                                     ' just saved.
                                     a.codalta.Text = codigo
                                     a.nombrealta.Text = "Repetido"
                                     a.apellidosalta.Text = "Prueba"
                                     NBioBSP.NextFinger = "repetido-indice"
                                     Clic(a.Button4)
                                     Clic(a.Button3)
                                 End Sub)
        Ui.Run(Sub() F1.AltaClientesToolStripMenuItem.PerformClick())
        ' The refusal must be the last message shown, with its trailing space.
        Assert.Equal("Duplicate Record ", Ui.Mensajes.Last())
        ' COUNT(*) comes back as a Long, hence 0L.
        Assert.Equal(0L, AppFixture.Sql("SELECT COUNT(*) FROM usuarios WHERE nombre = 'Repetido'"))
    End Sub

    <Fact>
    Public Sub SaleWithPromotionCardRecordsItOnceAndUnknownCardsGiveNoDiscount()
        Dim emp = AltaEmpleado("Tarjetas", "tarjetas-indice", 1)
        Dim cli = AltaCliente("Carmen", Nothing)
        ' Llantas costs 40, grants 4 points and takes none away; the points check further down
        ' counts on the 4.
        Articulo("Llantas", "40", "4", "0", False)
        ' A sale window as the program first shows it records no card when none is entered.
        Ui.Run(Sub() MyProject.Forms.form3 = Nothing)
        ' The card count before a sale with no card; it must be the same after it.
        Dim usadas = AppFixture.Sql("SELECT COUNT(*) FROM tarjetas_utilizadas")
        Venta(emp, cli, False, "Llantas", 1)
        Assert.Equal(usadas, AppFixture.Sql("SELECT COUNT(*) FROM tarjetas_utilizadas"))
        EnVentana("Form17", Sub()
                                Dim t = MyProject.Forms.Form17
                                ' "7,5" is typed with a decimal comma, and the discount asserts
                                ' below expect 7.5 for card type 43.
                                t.nombre.Text = "Plata" : t.descuento.Text = "7,5" : t.numero.Text = "43"
                                Clic(t.Button1)
                                t.nombrel.Text = "Norte" : t.numerol.Text = "8"
                                ' Local 8 is later found from a card's "08" in the client window.
                                Clic(t.Button2)
                                Assert.Contains(t.DataGrid1.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells("nombre").Value) = "Plata")
                            End Sub)
        ' This toolbar item opens the card window (Form17) whose action is registered above.
        Ui.Run(Sub() F1.ToolStripLabel1.PerformClick())
        ' The three values are number, type and local; the sale keeps them joined as one card
        ' number, 11111111 & 43 & 08 = "111111114308".
        Venta(emp, cli, False, "Llantas", 1, credito:=True, tarjeta:={"11111111", "43", "08"})
        ' Both the used-card row and the sale take type 43's discount of 7.5.
        Assert.Equal(7.5, AppFixture.Sql("SELECT descuento FROM tarjetas_utilizadas WHERE numero = '111111114308'"))
        Assert.Equal(7.5, AppFixture.Sql("SELECT descuento FROM ventas WHERE numero_tarjeta = '111111114308'"))
        Assert.Equal("Tarjeta Credito", AppFixture.Sql("SELECT t_cobro FROM ventas WHERE numero_tarjeta = '111111114308'"))
        ' 8 points: the sale without a card and this one, each of one Llantas at 4 points.
        Assert.Equal(8.0, AppFixture.Sql("SELECT puntos FROM usuarios WHERE id = " & cli))
        ' The same card a second time is refused with this message.
        Venta(emp, cli, False, "Llantas", 1, tarjeta:={"11111111", "43", "08"})
        Assert.Contains("La tarjeta ya fue utilizada", Ui.Mensajes)
        ' Two cards in one sale: 44444444 with type 43, then 22222222 with type 99, which was
        ' never created.
        Venta(emp, cli, False, "Llantas", 1, tarjeta:={"44444444", "43", "08", "22222222", "99", "08"})
        ' The unknown type records no used card.
        Assert.Equal(0L, AppFixture.Sql("SELECT COUNT(*) FROM tarjetas_utilizadas WHERE numero = '222222229908'"))
        ' The sale row carries the last card entered, with no discount; with no such row the query
        ' would give Nothing and this would fail.
        Assert.Equal(0.0, AppFixture.Sql("SELECT descuento FROM ventas WHERE numero_tarjeta = '222222229908'"))
        EnVentana("altacliente", Sub()
                                     Dim a = MyProject.Forms.altacliente
                                     ' Only Button1, the card check, is pressed and never the save
                                     ' button, so no client is added; EnVentana hides the window
                                     ' afterwards.
                                     a.Check1.Checked = True
                                     a.Text3.Text = "11111111" : a.Text4.Text = "43" : a.Text5.Text = "08"
                                     Dim antes = Ui.Mensajes.Count
                                     Clic(a.Button1)
                                     ' The card already used sets sin_usar to "1".
                                     Assert.Equal("1", a.sin_usar.Text)
                                     ' Skip leaves only the messages shown since the count was
                                     ' taken, so exactly one refusal is expected from this check.
                                     Assert.Equal({"La tarjeta ya fue utilizada"}, Ui.Mensajes.Skip(antes))
                                     a.Text3.Text = "33333333"
                                     Clic(a.Button1)
                                     ' A fresh number with type 43 and local 08 brings back the
                                     ' type's name, the local entered as "8", and "0" in sin_usar.
                                     Assert.Equal("Plata", a.tipot.Text)
                                     Assert.Equal("Norte", a.local.Text)
                                     Assert.Equal("0", a.sin_usar.Text)
                                 End Sub)
        Ui.Run(Sub() F1.AltaClientesToolStripMenuItem.PerformClick())
    End Sub
End Class
