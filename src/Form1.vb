' Holds the designer-generated half of the main form: the Dispose override, the constructor, the
' WithEvents fields for its tool strip of split-button menus, labels, text boxes, picture boxes,
' buttons and status strip, and the class-level state that the form's other methods share.
' Construction runs InitializeComponent first, so the control fields can only be used after New
' returns. Each instance keeps one copy of every field here, and all methods of the partial class
' read and write it. The Public fields (AppPath, the three MySQL connections, tvalor and xExt) can
' also be changed by any code holding a reference to the form. A private Win32 declaration, under
' the alias GetVolumeSerialNumber, binds to kernel32's GetVolumeInformationA.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Imports System.Threading.Thread
Imports System.Management
Imports MySQLDriverCS
Imports NBioBSPCOMLib


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form dispose run even if disposing the component
        ' container throws, so the window handle and base resources are still released.
        Try
            ' Managed components are disposed only when disposing is True, which means an explicit
            ' Dispose call rather than finalization; components can be Nothing, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets handler methods bind to them through Handles clauses, and
    ''' assigning a new control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' Several fields named ToolStripButton are typed as ToolStripSplitButton, so each has a
    ''' clickable button face as well as its own drop-down item list.
    ''' </summary>
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AltaClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListadoDeClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesgloseDeVentasClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AltaDeEmpleadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListadoDeEmpleadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ComprobacionClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComprobacionEmpleadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ArticulosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesgloseDeArticulosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSplitButton4 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents VentasDelDiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusquedaVentasPorFechaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusquedaVentasPorImporteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusquedaVentasPorClienteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusquedaVentasPorEmpleadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusquedaVentasPorArticuloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BusquedaVentasPorTipoDeCobroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArqueosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ServiciosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton5 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AccesosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpcionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AcerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents versionb As System.Windows.Forms.Label
    Friend WithEvents ver As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cusu As System.Windows.Forms.GroupBox
    Friend WithEvents ok As System.Windows.Forms.Button
    Friend WithEvents textcompro2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents textcompro As System.Windows.Forms.TextBox
    Friend WithEvents password As System.Windows.Forms.TextBox
    Friend WithEvents server As System.Windows.Forms.TextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Text9 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents estadoserv As System.Windows.Forms.Label
    Friend WithEvents nservicio As System.Windows.Forms.Label
    Friend WithEvents estadot As System.Windows.Forms.Label
    Friend WithEvents nticket As System.Windows.Forms.Label
    Friend WithEvents estados As System.Windows.Forms.Label
    Friend WithEvents nsesion As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents nivel As System.Windows.Forms.Label
    Friend WithEvents Usuario As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents erro As System.Windows.Forms.PictureBox
    Friend WithEvents bien As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

    ''' <summary>
    ''' The public parameterless constructor calls the designer's InitializeComponent before
    ''' anything else, the usual Windows Forms order that creates and configures the controls
    ''' referenced by the fields above; code that touches those fields earlier finds Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private iname As String
    Private comprobando As Boolean

    Private enproceso2 As Boolean

    Private inciden As String

    ''' <summary>
    ''' Because the field is typed as Object, every member call made through it is resolved at run
    ''' time by late binding, so mistakes show up as run-time exceptions rather than compile errors.
    ''' </summary>
    Private Obj_Hoja As Object 'Lamada al objeto excel

    Private libro As String

    Private doc As String

    Private tabla As String

    Private inci As Integer
    Private enproceso As Boolean
    Private x As Integer
    Private tec As String

    ''' <summary>
    ''' Evaluated once, when the form instance is constructed, from the process's current working
    ''' directory, which need not be the executable's folder; later changes to the working directory
    ''' are not reflected here.
    ''' </summary>
    Public AppPath As String = IO.Directory.GetCurrentDirectory
    ''' <summary>
    ''' Binds to the ANSI entry point GetVolumeInformationA in kernel32, so String arguments are
    ''' marshaled as ANSI text; GetVolumeSerialNumber is only the Visual Basic alias, and because it
    ''' is Private only this class can call it.
    ''' </summary>
    Private Declare Function GetVolumeSerialNumber Lib "kernel32" Alias "GetVolumeInformationA" ( _
    ByVal lpRootPathName As String, _
    ByVal lpVolumeNameBuffer As String, _
    ByVal nVolumeNameSize As Long, _
    ByVal lpVolumeSerialNumber As Long, _
    ByVal lpMaximumComponentLength As Long, _
    ByVal lpFileSystemFlags As Long, _
    ByVal lpFileSystemNameBuffer As String, _
    ByVal nFileSystemNameSize As Long) _
    As Long

    Private xa As Integer
    Dim regi As String
    Dim xat As Integer
    Dim formulario As Form

    Dim versionbd As String

    Dim versiondsp As String
    Dim nivelusu As Integer
    Dim nacceso As String
    Dim Nivelmin As Integer

#Region "Class members: Para Compilar"

    ' Global flags
    Dim bEspAnsDisOBar As Boolean
    ''' <summary>
    ''' Until they are assigned, these Booleans start as False and the Integers start at 0.
    ''' </summary>
    Dim m_bOpenPort As Boolean
    Dim m_bSetUp As Boolean
    Dim tTimeOut As Integer
    Dim tTOutFinMis As Integer
#End Region

#Region "Grabación de datos privada"

    ''' <summary>
    ''' These Public connection fields from MySQLDriverCS start as Nothing until code assigns them,
    ''' and any caller holding the form can read or replace them.
    ''' </summary>
    Public DBCon As MySQLDriverCS.MySQLConnection
    Public DBCon2 As MySQLDriverCS.MySQLConnection
    Public DBCon3 As MySQLDriverCS.MySQLConnection
    'Crear una variable dato que servira para saber que cliente esta entrando
    Dim dato As String
    Dim bd As String
    Dim t As String
    ''' <summary>
    ''' serv, MREG, reg, aREG and SREG start as empty strings, while the other String fields start
    ''' as Nothing; calling an instance member such as Length on those others before assignment
    ''' throws a NullReferenceException.
    ''' </summary>
    Dim serv As String = ""
    Dim versionbdnec As String
    Dim MREG As String = ""
    Dim regipru As String
    ''' <summary>
    ''' Date fields such as this one default to Date.MinValue until they are assigned.
    ''' </summary>
    Dim regipru2 As Date
    Dim modelo_disco As String
    Dim pprue As Integer = 0
    Dim reg As String = ""
    Dim aREG As String = ""
    Dim SREG As String = ""
    Public tvalor As String

    Dim usu As String
    Public xExt As String
    Dim CxnFac As String
    Dim TVEHICULOS As String
    Dim xCount As Integer
    Dim ifile As String
    Dim Rx As Long
    Dim path As String
    Dim PASS As String


    Dim file_name2 As String
    Dim file2 As String
#End Region

#Region "Variables para la comprobación de la huella dactilar"

    ' Global data
    Dim sTipHard As String
    Dim bEspAnsActDigOut As Boolean

    Dim sHuellaBio1 As String
    Dim sHuellaBio2 As String
    Dim N As Integer
    Dim xs As Integer

    Dim xz As Integer
    Dim eSTADO As String
    ''' <summary>
    ''' fechalistados1/2 and fechalistadosemp1/2 are separate pairs that each default to
    ''' Date.MinValue, so setting one pair leaves the other unchanged.
    ''' </summary>
    Dim fechalistados1 As Date
    Dim fechalistados2 As Date
    Dim fechalistadosemp1 As Date
    Dim fechalistadosemp2 As Date
#End Region

End Class
