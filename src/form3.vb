<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class form3
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' InitializeComponent creates every control declared below. Until it has run, all of these
    ''' fields are Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        ' The base constructor call has to be the first statement of a VB constructor.
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base class Dispose run even if disposing the component container
        ' throws, so the form's window handle is still released.
        Try
            ' disposing is False when called from the finalizer; managed objects must not be
            ' touched then. components is Nothing when no container was ever created.
            If disposing AndAlso components IsNot Nothing Then
                ' This disposes every component that was registered in the container.
                components.Dispose()
            End If
        Finally
            ' This always runs, with the same disposing flag, after any cleanup above.
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents direccli2 As System.Windows.Forms.Label
#End Region

    'SEGUIMIENTO DE TIPO DE BUSQUEDA - CODIGO DE EMPLEADO O CODIGO DE BARRAS
    Dim tipo As String
    ''' <summary>
    ''' A class-level Dim is Private. A String field starts as Nothing, and VB's = treats Nothing as
    ''' equal to "", so a check against "" is True before the first assignment.
    ''' </summary>
    Dim tipo2 As String
    'VARIABLES EXTERNAS - MODIFICACIONES
    Dim nusesion As String
    ''' <summary>
    ''' Each new instance of the form starts with these fields empty. Nothing carries over from an
    ''' earlier instance unless code copies it in.
    ''' </summary>
    Dim nuticket As String
    ''' <summary>
    ''' A Boolean field starts as False until code sets it.
    ''' </summary>
    Dim sin_usar As Boolean
    ''' <summary>
    ''' motivo is Nothing until assigned. Reading .Length on it before that throws, while
    ''' Len(motivo) returns 0.
    ''' </summary>
    Dim motivo As String

End Class
