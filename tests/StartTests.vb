''' <summary>
''' Checks the state right after start-up: the stored configuration value, the trial notice, and the
''' fields shown on F1.
''' </summary>
<Collection("App")>
Public Class StartTests
    Private ReadOnly app As AppFixture
    Public Sub New(ByVal app As AppFixture)
        Me.app = app
    End Sub

    <Fact>
    Public Sub StartCreatesTheDatabaseAndShowsItsConfiguration()
        Assert.Equal("1.03", AppFixture.Sql("SELECT valor FROM configuracion WHERE id = 11"))
        ' Ui.Mensajes holds the text of every message box Ui closed since start-up.
        Assert.Contains("Dispone de 30 dias de prueba", Ui.Mensajes)
        Ui.Run(Sub()
                   Assert.True(app.F1.Visible)
                   Assert.Equal("1.03", app.F1.versionb.Text)
                   Assert.Equal("0", app.F1.nsesion.Text)
                   Assert.Equal("Cerrada", app.F1.estados.Text)
                   Assert.Equal("Cerrado", app.F1.estadoserv.Text)
               End Sub)
    End Sub
End Class
