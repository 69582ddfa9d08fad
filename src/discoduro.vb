' Holds three independent strings, Tipo, Modelo and Serial, each exposed as a plain read-write
' property over its own private field with no checks.
Imports MySql.Data.MySqlClient
Imports System.Runtime
Imports System.IO.ports

Imports System.Management
Imports System.Math
Public Class discoduro
    ''' <summary>
    ''' Every backing field starts as Nothing, so reading a property before setting it returns
    ''' Nothing.
    ''' </summary>
    Private l_Modelo As String = Nothing
    Private l_Tipo As String = Nothing
    Private l_Serial As String = Nothing

    Public Property Tipo() As String
        Get
            Return l_Tipo
        End Get
        Set(ByVal value As String)
            l_Tipo = value
        End Set
    End Property
    Public Property Modelo() As String
        Get
            Return l_Modelo
        End Get
        Set(ByVal value As String)
            l_Modelo = value
        End Set
    End Property
    Public Property Serial() As String
        Get
            Return l_Serial
        End Get
        Set(ByVal value As String)
            l_Serial = value
        End Set
    End Property
End Class
