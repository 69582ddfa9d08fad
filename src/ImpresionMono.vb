''' <summary>
''' Under Mono the printer's Graphics places lines in hundredths of an inch but text in points,
''' with its font a third too large. Registered ahead of the program's PrintPage handlers, this
''' makes both points and scales them by 0.72, so a page drawn in hundredths of an inch comes out
''' as drawn.
''' </summary>
Friend Module ImpresionMono
    Friend Sub Ajustar(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        e.Graphics.PageUnit = GraphicsUnit.Point
        e.Graphics.ScaleTransform(0.72F, 0.72F)
    End Sub
End Module
