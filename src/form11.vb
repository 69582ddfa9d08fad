''' <summary>
''' Edits seventeen access levels. The constructor fills each list with 0 to 10, Button1 passes all
''' seventeen selections in order nivel0 to nivel16 to Form1.Guardar_accesos and hides the form, and
''' Button2 hides it without saving.
''' </summary>
Public Class form11

    ''' <summary>Each list holds the levels 0 to 10, so an index is its level (Form1.SHOWacc).</summary>
    Public Sub New()
        InitializeComponent()
        For Each combo In New ComboBox() {nivel0, nivel1, nivel2, nivel3, nivel4, nivel5, nivel6, nivel7, nivel8, nivel9, nivel10, nivel11, nivel12, nivel13, nivel14, nivel15, nivel16}
            For n = 0 To 10
                combo.Items.Add(n)
            Next
            ' Starting at index 0 means an untouched list is saved as level 0.
            combo.SelectedIndex = 0
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Guardar_accesos(nivel0.Text, nivel1.Text, nivel2.Text, nivel3.Text, nivel4.Text, nivel5.Text, nivel6.Text, nivel7.Text, nivel8.Text, nivel9.Text, nivel10.Text, nivel11.Text, nivel12.Text, nivel13.Text, nivel14.Text, nivel15.Text, nivel16.Text)
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
