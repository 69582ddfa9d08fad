Imports MySQLDriverCS
Imports System.Data.OleDb
Imports System.Management
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "controles"


#End Region


End Class
