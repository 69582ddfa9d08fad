''' <summary>
''' Drives the service screens end to end and checks each outcome in the database through
''' AppFixture.Sql. The first test opens a service, edits it, finishes it as a sale, and then
''' cancels a second service with a reason. The second test backdates an open service and checks the
''' delay stored for it. Both tests share the "App" collection with the other tests, so Ui state
''' such as Respuesta is put back to OK after it is changed.
''' </summary>
<Collection("App")>
Public Class ServiceTests
    Public Sub New(ByVal app As AppFixture)
    End Sub

    <Fact>
    Public Sub ServiceIsSavedFinishedAsASaleAndCancelledWithAReason()
        Dim emp = AltaEmpleado("Taller", "taller-indice", 1)
        Dim cli = AltaCliente("Marta", Nothing)
        Articulo("Vapor", "8,25", "5", "0", False)
        Articulo("Ozono", "8,25", "5", "0", False)
        Dim id = NuevoServicio(emp, cli, "Vapor")
        ' 16.5 is twice the 8,25 given for the article.
        Assert.Equal(16.5, AppFixture.Sql("SELECT importe FROM servicios WHERE id = " & id))
        EnServicio(id, Sub(v)
                           Assert.Equal("Marta", v.ncli2.Text)
                           v.Text10.Text = "Llaves en recepcion"
                           v.Combo4.SelectedItem = "Ozono"
                           Clic(v.guarser)
                       End Sub)
        Assert.Equal("Llaves en recepcion", AppFixture.Sql("SELECT observaciones FROM servicios WHERE id = " & id))
        Assert.Equal(CStr(AppFixture.Sql("SELECT id FROM articulos WHERE nombre = 'Ozono'")), CStr(AppFixture.Sql("SELECT articulo FROM servicios WHERE id = " & id)))
        ' Changing the article to one with the same figures leaves the amount at 16.5.
        Assert.Equal(16.5, AppFixture.Sql("SELECT importe FROM servicios WHERE id = " & id))
        ' Ui answers the confirmation box with Cancel, so the service stays open and no points are
        ' added.
        Ui.Respuesta = DialogResult.Cancel
        EnServicio(id, Sub(v) Clic(v.finser))
        Ui.Respuesta = DialogResult.OK
        Assert.Equal(0, AppFixture.Sql("SELECT cerrado FROM servicios WHERE id = " & id))
        Assert.Equal(0.0, AppFixture.Sql("SELECT puntos FROM usuarios WHERE id = " & cli))
        ' Confirmed with OK, the service is closed as 1, a sale tagged Servicio-id is written, and
        ' the client gets points.
        EnServicio(id, Sub(v) Clic(v.finser))
        Assert.Equal(1, AppFixture.Sql("SELECT cerrado FROM servicios WHERE id = " & id))
        Assert.Equal(16.5, AppFixture.Sql("SELECT importe FROM servicios WHERE id = " & id))
        Assert.Equal(16.5, AppFixture.Sql("SELECT importe FROM ventas WHERE t_operacion = 'Servicio-" & id & "'"))
        Assert.Equal(10.0, AppFixture.Sql("SELECT puntos FROM usuarios WHERE id = " & cli))
        Dim otro = NuevoServicio(emp, cli, "Vapor")
        ' The dialog is matched by its title. The handler removes itself first so the form is not
        ' handled twice, then fills the reason and accepts.
        Ui.OnShow("Incidencia de Servicio") = Sub(f)
                                                  Ui.OnShow.Remove("Incidencia de Servicio")
                                                  f.Controls.OfType(Of TextBox)().First().Text = "Cliente ausente"
                                                  f.AcceptButton.PerformClick()
                                              End Sub
        EnServicio(otro, Sub(v) Clic(v.aser))
        ' 2 marks a service cancelled with a reason, and its amount is kept.
        Assert.Equal(2, AppFixture.Sql("SELECT cerrado FROM servicios WHERE id = " & otro))
        Assert.Equal("Cliente ausente", AppFixture.Sql("SELECT incidencia FROM servicios WHERE id = " & otro))
        Assert.Equal(16.5, AppFixture.Sql("SELECT importe FROM servicios WHERE id = " & otro))
    End Sub

    <Fact>
    Public Sub OpenServicesGetTheirDelayInMinutes()
        Dim emp = AltaEmpleado("Retraso", "retraso-indice", 1)
        Dim cli = AltaCliente("Paco", Nothing)
        Articulo("Limpieza", "8", "5", "0", False)
        Dim id = NuevoServicio(emp, cli)
        ' Both date and time are moved back 90 minutes, so the delay holds across midnight.
        AppFixture.Sql("UPDATE servicios SET hora = '" & Format(Now.AddMinutes(-90), "HH:mm:ss") & "', fecha = '" & Format(Now.AddMinutes(-90), "yyyy-MM-dd") & "' WHERE id = " & id)
        ' A client with no vehicle left keeps the placeholder in a new service.
        AppFixture.Sql("DELETE FROM tv" & cli)
        EnVentana("form3", Sub()
                               Dim v = MyProject.Forms.form3
                               Clic(v.Button11)
                               Codigo("form15", cli)
                               Clic(v.isButton11)
                               Assert.Equal(1, v.Combo6.Items.Count)
                               Clic(v.isButton5)
                           End Sub)
        Ui.Run(Sub() Clic(F1.Button2))
        ' The range allows for a minute boundary passing during the run.
        Assert.InRange(CInt(AppFixture.Sql("SELECT t_retraso FROM servicios WHERE id = " & id)), 89, 91)
    End Sub
End Class
