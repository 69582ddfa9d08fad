''' <summary>
''' The sale window's "Codigo" dialogs (form12 to form15): the code typed here takes the place of
''' a finger. Each puts the code in its field of form3 and runs its lookup; a code that matches
''' nobody is shown as "----", as an unknown finger is.
''' </summary>
Public Class formcodigo

    Protected Overridable Sub Poner(ByVal codigo As String)
    End Sub

    Protected Overridable Function Buscar(ByVal codigo As String) As Boolean
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Poner(codigo.Text)
        If Not Buscar(codigo.Text) Then
            Poner("----")
            Buscar("----")
        End If
        codigo.Text = ""
        Me.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class

Public Class form12
    Inherits formcodigo
    Public Sub New()
        Name = "form12"
        Text = "Codigo de Empleado"
    End Sub
    Protected Overrides Sub Poner(ByVal codigo As String)
        form3.codemp.Text = codigo
    End Sub
    Protected Overrides Function Buscar(ByVal codigo As String) As Boolean
        Return Form1.CodeSearch3(codigo)
    End Function
End Class

Public Class form13
    Inherits formcodigo
    Public Sub New()
        Name = "form13"
        Text = "Codigo de Cliente"
    End Sub
    Protected Overrides Sub Poner(ByVal codigo As String)
        form3.codcli.Text = codigo
    End Sub
    Protected Overrides Function Buscar(ByVal codigo As String) As Boolean
        Return Form1.CodeSearch4(codigo)
    End Function
End Class

Public Class form14
    Inherits formcodigo
    Public Sub New()
        Name = "form14"
        Text = "Codigo de Empleado"
    End Sub
    Protected Overrides Sub Poner(ByVal codigo As String)
        form3.codemp2.Text = codigo
    End Sub
    Protected Overrides Function Buscar(ByVal codigo As String) As Boolean
        Return Form1.CodeSearch5(codigo)
    End Function
End Class

Public Class form15
    Inherits formcodigo
    Public Sub New()
        Name = "form15"
        Text = "Codigo del Cliente"
    End Sub
    Protected Overrides Sub Poner(ByVal codigo As String)
        form3.codcli2.Text = codigo
    End Sub
    Protected Overrides Function Buscar(ByVal codigo As String) As Boolean
        Return Form1.CodeSearch6(codigo)
    End Function
End Class
