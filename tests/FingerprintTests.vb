Imports NBioBSPCOMLib

''' <summary>
''' In the App collection, so these tests share one program, database and finger file with the other
''' classes in it.
''' </summary>
<Collection("App")>
Public Class FingerprintTests
    Public Sub New(ByVal app As AppFixture)
    End Sub

    <Fact>
    Public Sub AltaClientesEnrolsTheFingerAndSavesTheFile()
        Dim codigo = AltaCliente("Huella", "huella-indice")
        ' The finger file holds one line per enrolment: code, a tab, then the record; the stub
        ' capture turns "huella-indice" into "FIR:huella-indice".
        Assert.Contains(codigo & vbTab & "FIR:huella-indice", IO.File.ReadAllLines("c:\infodsp\DSPhubc.fdb"))
        Assert.Equal("Huella", AppFixture.Sql("SELECT nombre FROM usuarios WHERE id = " & codigo))
    End Sub

    <Fact>
    Public Sub ComprobacionIdentifiesClientsAndEmployeesOrSaysUnknown()
        AltaCliente("Clara", "clara-pulgar")
        AltaEmpleado("Eva", "eva-pulgar", 2)
        Ui.Run(Sub()
                   F1.ComprobacionClientesToolStripMenuItem.PerformClick()
                   ' Set before each ok click so the stub capture reads this name instead of
                   ' asking.
                   NBioBSP.NextFinger = "clara-pulgar"
                   Clic(F1.ok)
                   Assert.Equal("Clara", F1.textcompro2.Text)
                   NBioBSP.NextFinger = "eva-pulgar"
                   ' An employee's finger while clients are checked is not found: the code shows
                   ' "----" and the name "Usuario No Identificado".
                   Clic(F1.ok)
                   Assert.Equal("----", F1.textcompro.Text)
                   Assert.Equal("Usuario No Identificado", F1.textcompro2.Text)
                   ' Switching to the employee check makes the same finger identify Eva.
                   F1.ComprobacionEmpleadosToolStripMenuItem.PerformClick()
                   NBioBSP.NextFinger = "eva-pulgar"
                   Clic(F1.ok)
                   Assert.Equal("Eva", F1.textcompro2.Text)
                   ' After Button1 the cusu panel must be hidden.
                   Clic(F1.Button1)
                   Assert.False(F1.cusu.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CambioDeUsuarioSetsTheEmployeeAndLevel()
        ' Level 7 is chosen as index 7 of the level list; the same number must appear in nivel.
        AltaEmpleado("Lola", "lola-indice", 7)
        Ui.Run(Sub()
                   NBioBSP.NextFinger = "lola-indice"
                   ' Button3 changes the user by finger alone.
                   Clic(F1.Button3)
                   Assert.Equal("Lola", F1.Usuario.Text)
                   Assert.Equal("7", F1.nivel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaleWindowTakesEmployeeAndClientByFinger()
        Dim emp = AltaEmpleado("Vera", "vera-indice", 1)
        Dim cli = AltaCliente("Rosa", "rosa-indice")
        Articulo("Lavado", "10", "1", "20", False)
        EnVentana("form3", Sub()
                               Dim v = MyProject.Forms.form3
                               NBioBSP.NextFinger = "vera-indice"
                               ' isButton1 takes the employee, isButton2 the client and isButton10
                               ' the second employee field, each from the finger set just before.
                               Clic(v.isButton1)
                               ' codemp must hold the code AltaEmpleado read from its window, so
                               ' the finger led to that employee.
                               Assert.Equal(emp, v.codemp.Text)
                               Assert.Equal("Vera", v.nemp.Text)
                               NBioBSP.NextFinger = "rosa-indice"
                               Clic(v.isButton2)
                               Assert.Equal(cli, v.codcli.Text)
                               Assert.Equal("Rosa", v.ncli.Text)
                               NBioBSP.NextFinger = "vera-indice"
                               Clic(v.isButton10)
                               Assert.Equal("Vera", v.nemp2.Text)
                           End Sub)
        Ui.Run(Sub() Clic(F1.Button2))
    End Sub

    <Fact>
    Public Sub EliminarClienteRemovesTheEnrolmentAndKeepsTheOthers()
        AltaCliente("Queda", "queda-indice")
        Dim codigo = AltaCliente("Borrar", "borrar-indice")
        ' An employee identified last: the search list holds the employees.
        AltaEmpleado("Jefe", "jefe-indice", 1)
        Ui.Run(Sub()
                   NBioBSP.NextFinger = "jefe-indice"
                   ' The delete below therefore runs with the employees' list loaded, and must
                   ' still reach the clients' file.
                   Clic(F1.Button3)
               End Sub)
        EnVentana("usuarios", Sub()
                                  Dim u = MyProject.Forms.usuarios
                                  Fila(u.DataGrid1, codigo)
                                  Assert.Equal("Borrar", u.nombre.Text)
                                  ' Button2 then Button5 with the answer Yes removes the row
                                  ' loaded from the grid; the answer goes back to OK right after.
                                  Clic(u.Button2)
                                  Ui.Respuesta = DialogResult.Yes
                                  Clic(u.Button5)
                                  Ui.Respuesta = DialogResult.OK
                              End Sub)
        Ui.Run(Sub() F1.ListadoDeClientesToolStripMenuItem.PerformClick())
        ' The tab in the prefix keeps a longer code starting with the same digits, such as 12 for
        ' 1, from counting as this one.
        Assert.DoesNotContain(IO.File.ReadAllLines("c:\infodsp\DSPhubc.fdb"), Function(l) l.StartsWith(codigo & vbTab))
        ' With no row read, Sql gives Nothing.
        Assert.Null(AppFixture.Sql("SELECT id FROM usuarios WHERE id = " & codigo))
        Ui.Run(Sub()
                   F1.ComprobacionClientesToolStripMenuItem.PerformClick()
                   NBioBSP.NextFinger = "queda-indice"
                   Clic(F1.ok)
                   ' The other client's enrolment still identifies after the delete.
                   Assert.Equal("Queda", F1.textcompro2.Text)
                   Clic(F1.Button1)
               End Sub)
        ' The newest client deleted, the next one gets a code of its own: the finger, the stored
        ' row and the vehicle table all under it.
        Dim nueva = AltaCliente("Nueva", "nueva-indice")
        Assert.NotEqual(codigo, nueva)
        Assert.Equal("Nueva", AppFixture.Sql("SELECT nombre FROM usuarios WHERE id = " & nueva))
        ' The new client's vehicle table holds just the one vehicle AltaCliente adds.
        Assert.Equal(1L, AppFixture.Sql("SELECT COUNT(*) FROM tv" & nueva))
    End Sub
End Class
