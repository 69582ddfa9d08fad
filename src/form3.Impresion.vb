' Prints two one-page documents from the values currently shown on this form: a service sheet and
' an invoice. It also handles registering a service, three timers, fingerprint identification
' buttons and the payment-mode radio buttons. Each print routine builds a PrintDocument whose
' PrintPage event runs ImpresionMono.Ajustar and then a drawing handler. That handler places text
' and ruled boxes at fixed page coordinates and ends after one page. The payment handlers set the
' shared field tipo, switch which price or points fields are editable, and ask Form1.SHOWDATA5 to
' refresh. Saving and printing read control text as-is, so the panels must be filled before either
' runs.
Imports isRukus.Security.Cryptography
Imports MySQLDriverCS
Imports System.Resources
Imports System.Drawing.Printing
Imports Microsoft
Imports NBioBSPCOMLib
Imports System.Drawing.Drawing2D

Partial Public Class form3
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Prints the service sheet from whatever the service panel holds at the moment of the click.
    ''' </summary>
    Private Sub isButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton17.Click
        imprimir_Servicio()
    End Sub
    Sub imprimir_Servicio()

        ' Handlers run in the order they were added, so ImpresionMono.Ajustar receives each page
        ' event before prt_PrintPage draws on it.
        Dim pr As New Printing.PrintDocument
        AddHandler pr.PrintPage, AddressOf ImpresionMono.Ajustar
        AddHandler pr.PrintPage, AddressOf prt_PrintPage
        ' Print raises PrintPage on this thread, so every field value is read while this call is
        ' running.
        pr.Print()


    End Sub
    ''' <summary>
    ''' Same pipeline as imprimir_Servicio, but the page is drawn by the invoice handler
    ''' prt_Printticket.
    ''' </summary>
    Sub imprimir_ticket()

        Dim pr As New Printing.PrintDocument
        AddHandler pr.PrintPage, AddressOf ImpresionMono.Ajustar
        AddHandler pr.PrintPage, AddressOf prt_Printticket
        pr.Print()


    End Sub
    ''' <summary>
    ''' Draws the service sheet with absolute coordinates. Printer graphics default to hundredths of
    ''' an inch, so x 780 is 7.8 inches from the page edge. Rows are placed by hard-coded Y values
    ''' 20 units apart, not by font height, so longer or larger text can overlap the next row.
    ''' </summary>
    Private Sub prt_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim x As Single = e.MarginBounds.Top
        Dim fh As Single
        Dim fnt As Font
        ' The three fonts are created for each page and disposed at the end of this handler.
        Dim PrintFont As Font = New Font("Arial", 9, FontStyle.Regular)
        Dim Variable As String = ""
        fnt = PrintFont


        Dim font As New Font("Arial", 15, FontStyle.Bold)
        Dim font2 As New Font("Arial", 5, FontStyle.Regular)

        fh = fnt.GetHeight(e.Graphics)

        e.Graphics.DrawString("Hoja de Servicio " & Variable, font, Brushes.Black, 100, 50)
        x += font.GetHeight(e.Graphics)
        x += fh

        ' Number and print date sit inside the box drawn at x 580–780, y 90–150 by the four lines
        ' that follow.
        e.Graphics.DrawString("Servicio Nº: " & nservicio.Text, fnt, Brushes.Black, 600, 100)
        x += fh
        ' Now is taken when the page is drawn, so the sheet shows the printing time, formatted by
        ' the current culture.
        e.Graphics.DrawString("Fecha: " & Now.ToString, fnt, Brushes.Black, 600, 120)
        e.Graphics.DrawLine(Pens.Black, 580, 90, 580, 150)
        e.Graphics.DrawLine(Pens.Black, 580, 90, 780, 90)
        e.Graphics.DrawLine(Pens.Black, 780, 90, 780, 150)
        e.Graphics.DrawLine(Pens.Black, 780, 150, 580, 150)

        x += fh
        ' Company block, rows at y 100–160, framed by the rectangle x 70–450, y 90–180.
        e.Graphics.DrawString("Empresa: " & nempresa.Text, fnt, Brushes.Black, 80, 100)
        x += fh
        e.Graphics.DrawString("NIF: " & nif.Text, fnt, Brushes.Black, 80, 120)
        x += fh
        e.Graphics.DrawString("Direccion: " & direccion.Text, fnt, Brushes.Black, 80, 140)
        x += fh
        e.Graphics.DrawString("Telefono: " & telefono.Text, fnt, Brushes.Black, 80, 160)
        e.Graphics.DrawLine(Pens.Black, 70, 90, 450, 90)
        e.Graphics.DrawLine(Pens.Black, 70, 90, 70, 180)
        e.Graphics.DrawLine(Pens.Black, 70, 180, 450, 180)
        e.Graphics.DrawLine(Pens.Black, 450, 180, 450, 90)


        x += fh
        ' Employee, customer, address, notes and vehicle rows run from y 200 to 300 inside the
        ' frame x 70–780, y 190–320.
        e.Graphics.DrawString("Codigo Empleado: " & codemp2.Text & " - Empleado: " & nemp2.Text & " - Realiza Servicio: " & Text11.Text, fnt, Brushes.Black, 80, 200)
        x += fh
        e.Graphics.DrawString("Codigo Cliente: " & codcli2.Text & " - Nombre: " & ncli2.Text & " - NIF: " & nifcli2.Text, fnt, Brushes.Black, 80, 220)
        x += fh
        e.Graphics.DrawString("Telefono: " & Text1.Text, fnt, Brushes.Black, 80, 240)
        x += fh
        e.Graphics.DrawString("Direccion de Servicio: " & Text9.Text, fnt, Brushes.Black, 80, 260)

        x += fh
        e.Graphics.DrawString("Observaciones: " & Text10.Text, fnt, Brushes.Black, 80, 280)
        x += fh
        e.Graphics.DrawString("Vehiculo: " & Combo6.Text, fnt, Brushes.Black, 80, 300)
        e.Graphics.DrawLine(Pens.Black, 70, 190, 780, 190)
        e.Graphics.DrawLine(Pens.Black, 70, 190, 70, 320)
        e.Graphics.DrawLine(Pens.Black, 70, 320, 780, 320)
        e.Graphics.DrawLine(Pens.Black, 780, 320, 780, 190)

        x += fh
        ' Article table: header band y 330–360, body down to y 760, column separators at x 140,
        ' 460, 560 and 660; each header starts 20 units right of its separator.
        e.Graphics.DrawString("Cod. Art.", fnt, Brushes.Black, 80, 340)
        e.Graphics.DrawString("Articulo", fnt, Brushes.Black, 160, 340)


        x += fh
        'Cabecera
        e.Graphics.DrawString("Cantidad", fnt, Brushes.Black, 480, 340)
        e.Graphics.DrawString("Puntos Regalo", fnt, Brushes.Black, 570, 340)
        e.Graphics.DrawString("Importe ", fnt, Brushes.Black, 680, 340)

        e.Graphics.DrawLine(Pens.Black, 140, 330, 140, 760)
        e.Graphics.DrawLine(Pens.Black, 460, 330, 460, 760)
        e.Graphics.DrawLine(Pens.Black, 560, 330, 560, 760)
        e.Graphics.DrawLine(Pens.Black, 660, 330, 660, 760)
        e.Graphics.DrawLine(Pens.Black, 70, 330, 780, 330)

        e.Graphics.DrawLine(Pens.Black, 70, 330, 70, 360)
        e.Graphics.DrawLine(Pens.Black, 70, 360, 780, 360)
        e.Graphics.DrawLine(Pens.Black, 780, 360, 780, 330)

        e.Graphics.DrawLine(Pens.Black, 70, 760, 780, 760)

        e.Graphics.DrawLine(Pens.Black, 70, 360, 70, 760)
        e.Graphics.DrawLine(Pens.Black, 780, 760, 780, 360)

        ' Only one article row is printed, at y 370, taken from the currently selected article
        ' controls.
        e.Graphics.DrawString(codart2.Text, fnt, Brushes.Black, 80, 370)
        e.Graphics.DrawString(Combo4.Text, fnt, Brushes.Black, 160, 370)

        x += fh
        e.Graphics.DrawString(Combo5.Text, fnt, Brushes.Black, 480, 370)
        e.Graphics.DrawString(Label69.Text, fnt, Brushes.Black, 570, 370)
        e.Graphics.DrawString(Label64.Text, fnt, Brushes.Black, 680, 370)



        e.Graphics.DrawString("Iva (16%)  - Importe Neto", fnt, Brushes.Black, 570, 800)
        Dim iva As Double
        ' Label64.Text is converted to Double implicitly by VB under the current culture;
        ' non-numeric text throws InvalidCastException and aborts the page. Example: "50" gives
        ' iva = 50 * 16 / 100 = 8.
        iva = (Label64.Text * 16) / 100
        ' Arithmetic binds tighter than &, so Label64.Text - iva is computed as a number before
        ' concatenation: with "50" the line reads "8 €     -   42 €".
        e.Graphics.DrawString(iva & " €     -   " & Label64.Text - iva & " €", fnt, Brushes.Black, 570, 830)

        e.Graphics.DrawString("TOTAL IMPORTE", font, Brushes.Black, 570, 860)
        ' The total is the label text itself, printed unformatted in the 15-point bold font.
        e.Graphics.DrawString(Label64.Text & " €", font, Brushes.Black, 570, 890)
        ' Footer in the 5-point font near the page bottom, including the text of Form1.ver.
        e.Graphics.DrawString("JALRENOR - Velnenix Sistema de Puntos Version " & Form1.ver.Text & " - Velnenix Biometria - www.velnenix.com", font2, Brushes.Black, 90, 1090)
        ' Always a single page; nothing here splits content across pages.
        e.HasMorePages = False
        ' Disposal happens only if drawing reaches this line; an exception from a conversion above
        ' skips it.
        PrintFont.Dispose() : font.Dispose() : font2.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the invoice with the same frame layout as the service sheet, but from the sale
    ''' controls, with an eight-column article table and a closing points balance.
    ''' </summary>
    Private Sub prt_Printticket(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim x As Single = e.MarginBounds.Top
        Dim fh As Single
        Dim fnt As Font
        Dim PrintFont As Font = New Font("Arial", 9, FontStyle.Regular)
        Dim Variable As String = ""
        fnt = PrintFont


        Dim font As New Font("Arial", 15, FontStyle.Bold)
        Dim font2 As New Font("Arial", 5, FontStyle.Regular)

        fh = fnt.GetHeight(e.Graphics)

        e.Graphics.DrawString("Factura " & Variable, font, Brushes.Black, 100, 50)
        x += font.GetHeight(e.Graphics)
        x += fh

        e.Graphics.DrawString("Factura  Nº: " & nticket.Text, fnt, Brushes.Black, 600, 100)
        x += fh
        e.Graphics.DrawString("Fecha: " & Now.ToString, fnt, Brushes.Black, 600, 120)
        e.Graphics.DrawLine(Pens.Black, 580, 90, 580, 150)
        e.Graphics.DrawLine(Pens.Black, 580, 90, 780, 90)
        e.Graphics.DrawLine(Pens.Black, 780, 90, 780, 150)
        e.Graphics.DrawLine(Pens.Black, 780, 150, 580, 150)
        x += fh
        e.Graphics.DrawString("Empresa: " & nempresa.Text, fnt, Brushes.Black, 80, 100)
        x += fh
        e.Graphics.DrawString("NIF: " & nif.Text, fnt, Brushes.Black, 80, 120)
        x += fh
        e.Graphics.DrawString("Direccion: " & direccion.Text, fnt, Brushes.Black, 80, 140)
        x += fh
        e.Graphics.DrawString("Telefono: " & telefono.Text, fnt, Brushes.Black, 80, 160)
        e.Graphics.DrawLine(Pens.Black, 70, 90, 450, 90)
        e.Graphics.DrawLine(Pens.Black, 70, 90, 70, 180)
        e.Graphics.DrawLine(Pens.Black, 70, 180, 450, 180)
        e.Graphics.DrawLine(Pens.Black, 450, 180, 450, 90)


        x += fh
        ' The invoice reads the sale-side controls (codemp, codcli, telcli and so on), not the
        ' service-side ones ending in 2.
        e.Graphics.DrawString("Codigo Empleado: " & codemp.Text & " - Empleado: " & nemp.Text, fnt, Brushes.Black, 80, 200)
        x += fh
        e.Graphics.DrawString("Codigo Cliente: " & codcli.Text & " - Nombre: " & ncli.Text & " - NIF: " & nifcli.Text, fnt, Brushes.Black, 80, 220)
        x += fh
        e.Graphics.DrawString("Telefono: " & telcli.Text, fnt, Brushes.Black, 80, 240)
        x += fh
        e.Graphics.DrawString("Email: " & emailcli.Text, fnt, Brushes.Black, 80, 260)
        x += fh
        e.Graphics.DrawString("Direccion: " & direccli.Text, fnt, Brushes.Black, 80, 280)
        x += fh
        e.Graphics.DrawString("Vehiculo: " & Combo3.Text, fnt, Brushes.Black, 80, 300)
        e.Graphics.DrawLine(Pens.Black, 70, 190, 780, 190)
        e.Graphics.DrawLine(Pens.Black, 70, 190, 70, 320)
        e.Graphics.DrawLine(Pens.Black, 70, 320, 780, 320)
        e.Graphics.DrawLine(Pens.Black, 780, 320, 780, 190)

        x += fh
        e.Graphics.DrawString("Cod. Art.", fnt, Brushes.Black, 80, 340)
        e.Graphics.DrawString("Articulo", fnt, Brushes.Black, 160, 340)


        x += fh
        'Cabecera
        e.Graphics.DrawString("Cantidad", fnt, Brushes.Black, 400, 340)
        e.Graphics.DrawString("Precio €", fnt, Brushes.Black, 460, 340)
        e.Graphics.DrawString("Dto.", fnt, Brushes.Black, 520, 340)
        e.Graphics.DrawString("Puntos +", fnt, Brushes.Black, 555, 340)
        e.Graphics.DrawString("Puntos -", fnt, Brushes.Black, 615, 340)
        e.Graphics.DrawString("Saldo P.", fnt, Brushes.Black, 675, 340)
        e.Graphics.DrawString("Importe ", fnt, Brushes.Black, 733, 340)


        e.Graphics.DrawLine(Pens.Black, 140, 330, 140, 760)
        e.Graphics.DrawLine(Pens.Black, 395, 330, 395, 760)
        e.Graphics.DrawLine(Pens.Black, 455, 330, 455, 760)
        e.Graphics.DrawLine(Pens.Black, 515, 330, 515, 760)
        e.Graphics.DrawLine(Pens.Black, 550, 330, 550, 760)
        e.Graphics.DrawLine(Pens.Black, 610, 330, 610, 760)
        e.Graphics.DrawLine(Pens.Black, 670, 330, 670, 760)
        e.Graphics.DrawLine(Pens.Black, 730, 330, 730, 760)


        e.Graphics.DrawLine(Pens.Black, 70, 330, 780, 330)

        e.Graphics.DrawLine(Pens.Black, 70, 330, 70, 360)
        e.Graphics.DrawLine(Pens.Black, 70, 360, 780, 360)
        e.Graphics.DrawLine(Pens.Black, 780, 360, 780, 330)

        e.Graphics.DrawLine(Pens.Black, 70, 760, 780, 760)

        e.Graphics.DrawLine(Pens.Black, 70, 360, 70, 760)
        e.Graphics.DrawLine(Pens.Black, 780, 760, 780, 360)

        x += fh
        e.Graphics.DrawString(codart.Text, fnt, Brushes.Black, 80, 370)
        e.Graphics.DrawString(Combo1.Text, fnt, Brushes.Black, 160, 370)


        x += fh
        ' All seven values of the single article row are printed as raw control text at y 370.
        e.Graphics.DrawString(Combo2.Text, fnt, Brushes.Black, 400, 370)
        e.Graphics.DrawString(costeprecio.Text, fnt, Brushes.Black, 460, 370)
        e.Graphics.DrawString(dtoventa.Text, fnt, Brushes.Black, 520, 370)
        e.Graphics.DrawString(puntosregalo.Text, fnt, Brushes.Black, 555, 370)
        e.Graphics.DrawString(costepuntost.Text, fnt, Brushes.Black, 615, 370)
        e.Graphics.DrawString(puntosobrantes.Text, fnt, Brushes.Black, 675, 370)
        e.Graphics.DrawString(costepreciot.Text, fnt, Brushes.Black, 733, 370)


        e.Graphics.DrawString("Iva (16%)  - Importe Neto", fnt, Brushes.Black, 570, 800)
        Dim iva As Double
        ' Same implicit conversion as the service sheet: costepreciot "100" gives iva 16, and the
        ' next line prints "16 €     -   84 €".
        iva = (costepreciot.Text * 16) / 100
        e.Graphics.DrawString(iva & " €     -   " & costepreciot.Text - iva & " €", fnt, Brushes.Black, 570, 830)

        e.Graphics.DrawString("TOTAL IMPORTE", font, Brushes.Black, 570, 860)
        e.Graphics.DrawString(costepreciot.Text & " €", font, Brushes.Black, 570, 890)

        e.Graphics.DrawString("SALDO ACTUAL PUNTOS", fnt, Brushes.Black, 100, 800)
        ' Balance = puntosobrantes + puntosregalo − costepuntos, each converted with CDbl.
        ' Example: 200 + 10 − 50 prints "160 Puntos". Empty or non-numeric text throws.
        e.Graphics.DrawString(CDbl(puntosobrantes.Text) + CDbl(puntosregalo.Text) - CDbl(costepuntos.Text) & " Puntos", font, Brushes.Black, 100, 830)

        e.Graphics.DrawString("JALRENOR - Velnenix Sistema de Puntos Version " & Form1.ver.Text & " - Velnenix Biometria - www.velnenix.com", font2, Brushes.Black, 90, 1090)
        e.HasMorePages = False
        PrintFont.Dispose() : font.Dispose() : font2.Dispose()
    End Sub


    ''' <summary>
    ''' The button is disabled before validation, and this handler does not re-enable it on any
    ''' path, including failed validation.
    ''' </summary>
    Private Sub regnserv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regnserv.Click
        regnserv.Enabled = False

        ' Checks run in order and only the first failure is reported. Or evaluates both sides,
        ' which is harmless here since each side only compares text.
        If nsesion.Text = "" Or nservicio.Text = "" Then
            MsgBox("Error Sesion o ticket")
        ElseIf codemp2.Text = "" Or codemp2.Text = "----" Then
            MsgBox("Error en la Identificacion de Empleado")
        ElseIf Combo4.Text = "Seleccione Articulo" Then
            MsgBox("Seleccione Articulo")
        ElseIf codcli2.Text = "" Or codcli2.Text = "----" Then
            MsgBox("Error en la Identificacion de Cliente")
        ElseIf Combo6.Text = "Seleccione vehiculo" Then
            MsgBox("Seleccione vehiculo")
        Else
            ' Minutes between the start time text in Label63 and now. Example: 10:15 to 11:02
            ' gives 47. Label63 must hold text convertible to a date, or DateDiff throws.
            Dim tiempo2 As Integer = DateDiff("n", Label63.Text, Now)


            ' In Format, "/" is replaced by the current culture's date separator and ":" by its
            ' time separator, so the saved strings follow machine settings.
            Dim fecha As String = Format(Now, "yyyy/MM/dd")
            Dim hora As String = Format(Now, "HH:mm:ss")

            ' Passes tipo2, which the payment-option handlers in this file do not set; they set
            ' tipo. The elapsed minutes computed above go in as the last argument.
            Form1.Guardar_nuevo_servicio(nsesion.Text, nservicio.Text, fecha, hora, codemp2.Text, codcli2.Text, ncli2.Text, Combo5.Text, Combo4.Text, Combo6.Text, tipo2, Label64.Text, Label66.Text, Label69.Text, Text9.Text, Text10.Text, Text1.Text, Text11.Text, tiempo2)
            ' The two UPDATE_CONFIGURACION calls run only when every validation check passes,
            ' after the save call returns.
            Form1.UPDATE_CONFIGURACION(1, 9)
            Form1.UPDATE_CONFIGURACION(nservicio.Text, 8)
            limpiar_servicios()
        End If
        ' Runs whether or not validation passed: the service panel is hidden and the services grid
        ' is reloaded.
        frame3.Visible = False
        Form1.SHOWGRIDservicios()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Clock label, refreshed with the current date and time on each tick in the default
        ' format.
        Label11.Text = Now
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Copies the card discount into dtoventa unless it is "--" or empty. The CDbl round-trip
        ' normalises the text, e.g. "05" becomes "5". Any other non-numeric text throws on every
        ' tick.
        If dtotarjeta.Text <> "--" And dtotarjeta.Text <> "" Then
            dtoventa.Text = CStr(CDbl(dtotarjeta.Text))
        End If

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' The time is formatted to text here and converted back to a date inside DateDiff under
        ' the current culture's rules.
        Dim tiempo2 As String = Format(Now, "dd/MM/yyyy HH:mm:ss")


        ' Shows elapsed minutes since the start time in Label63, e.g. "47 min ".
        Label70.Text = DateDiff("n", Label63.Text, tiempo2) & " min "
    End Sub


    Private Sub isButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton3.Click
        form12.ShowDialog()
    End Sub

    ''' <summary>
    ''' Employee identification: reloads data through Form1, clears the employee fields, captures a
    ''' fingerprint string and hands it to Form1.UserIdentify2.
    ''' </summary>
    Private Sub isButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton1.Click
        Form1.cmdLoadDB_Click2()
        codemp.Text = ""
        nemp.Text = ""

        Dim str2 As String
        str2 = NSDK.NSDK_GetHuella()
        Form1.UserIdentify2(str2)
    End Sub
    Private Sub isButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles isButton7.Click
        form13.ShowDialog()
    End Sub

    ''' <summary>
    ''' Customer counterpart of isButton1_Click: it uses cmdLoadDB_Click and UserIdentify3, then
    ''' passes the resulting codcli.Text to SHOWDATA6.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.cmdLoadDB_Click()
        codcli.Text = ""
        ncli.Text = ""

        Dim str2 As String
        str2 = NSDK.NSDK_GetHuella()
        Form1.UserIdentify3(str2)

        ' Reads codcli.Text after identification, so whatever UserIdentify3 left in that field is
        ' what SHOWDATA6 receives.
        Form1.SHOWDATA6(codcli.Text)

    End Sub

    ''' <summary>
    ''' option1, option5 and option2 share this exact body and each re-reads option1 then option2,
    ''' so the outcome depends only on which is checked. option1 selects cash-style fields, option2
    ''' selects points fields, and neither selects card mode.
    ''' </summary>
    Private Sub option1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles option1.CheckedChanged
        Select Case option1.Checked
            Case True
                ' Cash and card modes enable the money fields (costeprecio, costepreciot, numart,
                ' puntosregalo) and disable the points fields. Points mode does the reverse.
                tipo = "Metalico"
                costeprecio.Enabled = True
                costepreciot.Enabled = True
                numart.Enabled = True
                puntosregalo.Enabled = True
                costepuntost.Enabled = False
                numart2.Enabled = False
                costepuntos.Enabled = False
                puntosobrantes.Enabled = False

            Case False
                Select Case option2.Checked
                    Case True
                        costeprecio.Enabled = False
                        puntosregalo.Enabled = False
                        costepreciot.Enabled = False
                        numart.Enabled = False
                        costepuntost.Enabled = True
                        numart2.Enabled = True
                        costepuntos.Enabled = True
                        puntosobrantes.Enabled = True
                        tipo = "Puntos"
                    Case False
                        tipo = "Tarjeta Credito"
                        costeprecio.Enabled = True
                        costepreciot.Enabled = True
                        numart.Enabled = True
                        puntosregalo.Enabled = True
                        costepuntost.Enabled = False
                        numart2.Enabled = False
                        costepuntos.Enabled = False
                        puntosobrantes.Enabled = False
                        ' Card mode sets tipo to "Tarjeta Credito" but asks SHOWDATA5 for
                        ' "Metalico", then returns early so the call after the Select is skipped.
                        Form1.SHOWDATA5("Metalico")
                        Exit Sub


                End Select


        End Select
        ' Reached only in cash or points mode, so SHOWDATA5 receives "Metalico" or "Puntos".
        Form1.SHOWDATA5(tipo)
    End Sub

    ''' <summary>
    ''' Same logic as option1_CheckedChanged, triggered by option5; option5's own state is never
    ''' read.
    ''' </summary>
    Private Sub option5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles option5.CheckedChanged
        Select Case option1.Checked
            Case True
                tipo = "Metalico"
                costeprecio.Enabled = True
                costepreciot.Enabled = True
                numart.Enabled = True
                puntosregalo.Enabled = True
                costepuntost.Enabled = False
                numart2.Enabled = False
                costepuntos.Enabled = False
                puntosobrantes.Enabled = False

            Case False
                Select Case option2.Checked
                    Case True
                        costeprecio.Enabled = False
                        puntosregalo.Enabled = False
                        costepreciot.Enabled = False
                        numart.Enabled = False
                        costepuntost.Enabled = True
                        numart2.Enabled = True
                        costepuntos.Enabled = True
                        puntosobrantes.Enabled = True
                        tipo = "Puntos"
                    Case False
                        tipo = "Tarjeta Credito"
                        costeprecio.Enabled = True
                        costepreciot.Enabled = True
                        numart.Enabled = True
                        puntosregalo.Enabled = True
                        costepuntost.Enabled = False
                        numart2.Enabled = False
                        costepuntos.Enabled = False
                        puntosobrantes.Enabled = False
                        Form1.SHOWDATA5("Metalico")
                        Exit Sub


                End Select


        End Select
        Form1.SHOWDATA5(tipo)
    End Sub

    ''' <summary>
    ''' Same logic as option1_CheckedChanged, triggered by option2.
    ''' </summary>
    Private Sub option2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles option2.CheckedChanged
        Select Case option1.Checked
            Case True
                tipo = "Metalico"
                costeprecio.Enabled = True
                costepreciot.Enabled = True
                numart.Enabled = True
                puntosregalo.Enabled = True
                costepuntost.Enabled = False
                numart2.Enabled = False
                costepuntos.Enabled = False
                puntosobrantes.Enabled = False

            Case False
                Select Case option2.Checked
                    Case True
                        costeprecio.Enabled = False
                        puntosregalo.Enabled = False
                        costepreciot.Enabled = False
                        numart.Enabled = False
                        costepuntost.Enabled = True
                        numart2.Enabled = True
                        costepuntos.Enabled = True
                        puntosobrantes.Enabled = True
                        tipo = "Puntos"
                    Case False
                        tipo = "Tarjeta Credito"
                        costeprecio.Enabled = True
                        costepreciot.Enabled = True
                        numart.Enabled = True
                        puntosregalo.Enabled = True
                        costepuntost.Enabled = False
                        numart2.Enabled = False
                        costepuntos.Enabled = False
                        puntosobrantes.Enabled = False
                        Form1.SHOWDATA5("Metalico")
                        Exit Sub


                End Select


        End Select
        Form1.SHOWDATA5(tipo)
    End Sub
    Private Sub Combo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo1.KeyPress
        e.KeyChar = ""
    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        ' Form1.precioa runs for every selection, including the placeholder, before the check
        ' below decides whether to use its results.
        Form1.precioa(Combo1.Text)

        If Combo1.Text <> "Seleccione Articulo" Then
            nomart.Text = (Combo1.Text)
            nomart.ForeColor = Color.DarkGreen

            ' Copies the values held in precio, cp and po into the sale fields for the chosen
            ' article.
            costeprecio.Text = precio.Text
            costepuntos.Text = cp.Text
            puntosregalo.Text = po.Text
        Else
            ' For the placeholder, the name shows "(vacio)" in red and four cost fields are reset
            ' to "0". puntosregalo is left unchanged.
            nomart.Text = "(vacio)"
            nomart.ForeColor = Color.Red
            costeprecio.Text = "0"
            costepreciot.Text = "0"
            costepuntost.Text = "0"
            costepuntos.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Fills both quantity combos with the integers 0 to 10 (11 items) and selects 0. Clearing
    ''' first keeps repeated calls from adding duplicates.
    ''' </summary>
    Private Sub rellenar_combo2()
        Combo5.Items.Clear()
        Combo2.Items.Clear()
        Dim cont As Integer
        For cont = 0 To 10
            Combo5.Items.Add(cont)
            Combo2.Items.Add(cont)
        Next
        Combo2.SelectedIndex = 0
        Combo5.SelectedIndex = 0
    End Sub


End Class
