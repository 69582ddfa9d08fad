''' <summary>
''' Under Mono a modal dialog re-enables the other windows when it is closed, not when it is
''' hidden, and the program ends its dialogs with Hide. Once idle, the window the user can work in
''' is enabled again: the topmost visible modal dialog, or every window when none is shown.
''' </summary>
Friend Module DialogosMono
    Private ReadOnly conocidas As New List(Of Form)

    Friend Sub Iniciar()
        AddHandler Application.Idle, AddressOf Reactivar
    End Sub

    Private Sub Reactivar(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            If Not conocidas.Contains(f) Then conocidas.Add(f)
        Next
        Dim modal = conocidas.LastOrDefault(Function(f) f.Visible AndAlso f.Modal)
        For Each f In conocidas
            If Not f.Enabled AndAlso (modal Is Nothing OrElse f Is modal) Then f.Enabled = True
        Next
    End Sub
End Module
