''' <summary>
''' Drives the printing of a sale ticket and a service sheet, then checks the text of the PDFs they
''' produce. Impreso notes the files already in the folder named by JALRENOR_PDF, runs the printing
''' action, waits for a new file and turns it into text with pdftotext. The expected rows follow
''' from the article data: 3 units at 21 with 2 points each give 6 points and 63, and 2 units of
''' Limpieza at 8 with 5 points each give 10 points and 16.
''' </summary>
<Collection("App")>
Public Class PrintTests
    Public Sub New(ByVal app As AppFixture)
    End Sub

    ''' <summary>The text of the next PDF the default printer writes (printer.sh).</summary>
    Private Shared Function Impreso(ByVal imprimir As Action) As String
        Dim carpeta = Environment.GetEnvironmentVariable("JALRENOR_PDF")
        Dim antes = IO.Directory.GetFiles(carpeta)
        imprimir()
        ' Polls up to 60 times, 500 ms apart, so for about 30 seconds; on timeout the empty string
        ' makes the Contains checks fail.
        For i = 1 To 60
            Dim nuevos = IO.Directory.GetFiles(carpeta).Except(antes).ToArray()
            If nuevos.Length > 0 Then
                ' A second pause lets a file that has just appeared finish being written; the
                ' output is read to the end before WaitForExit.
                Threading.Thread.Sleep(500)
                Dim p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & nuevos(0) & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim texto = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                Return texto
            End If
            Threading.Thread.Sleep(500)
        Next
        Return ""
    End Function

    <Fact>
    Public Sub TicketAndServiceSheetComeOutAsPdfWithTheirFigures()
        Dim emp = AltaEmpleado("Imprime", "imprime-indice", 1)
        Dim cli = AltaCliente("Olga", Nothing)
        Articulo("Limpieza", "8", "5", "0", False)
        Articulo("Cristales", "21", "2", "0", False)
        Dim ticket = Impreso(Sub() Venta(emp, cli, False, "Cristales", 3, True))
        Assert.Contains("Factura", ticket)
        Assert.Contains("Olga", ticket)
        Assert.Matches("Cristales\s+3\s+21\s+0\s+6\s+0\s+0\s+63\s", ticket)
        Assert.Matches("TOTAL IMPORTE\s+63\s", ticket)
        Dim id = NuevoServicio(emp, cli)
        Dim hoja = Impreso(Sub() EnServicio(id, Sub(v) Clic(v.isButton17)))
        Assert.Contains("Hoja de Servicio", hoja)
        Assert.Contains("Olga", hoja)
        Assert.Matches("Limpieza\s+2\s+10\s+16\s", hoja)
        Assert.Matches("TOTAL IMPORTE\s+16\s", hoja)
    End Sub
End Class
