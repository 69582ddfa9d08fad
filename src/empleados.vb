''' <summary>
''' Controls come from InitializeComponent; Guardar, Eliminar, code and faltae start disabled.
''' </summary>
Public Class empleados

End Class
