' Stand-in for the fingerprint reader's SDK (NBioBSPCOMLib); the reader itself is a device not
' to be had here. "Placing a finger" means typing its name when the capture asks for it: the
' same name gives the same record. Empty or Cancel means nothing was captured.
Imports System.Collections.Generic
Imports System.IO

Namespace NBioBSPCOMLib

    Public Class NBioBSP
        ''' <summary>A test may set the next finger here; the capture then asks nothing.</summary>
        Public Shared Property NextFinger As String

        Public Sub OpenDevice()
        End Sub
        Public Sub CloseDevice()
        End Sub

        ''' <summary>Returns the record of the finger on the sensor, or "" when none.</summary>
        Public Function Capture() As String
            Dim dedo As String = NextFinger
            NextFinger = Nothing
            If dedo Is Nothing Then dedo = Microsoft.VisualBasic.Interaction.InputBox("Escriba el nombre del dedo", "Lector de huellas")
            dedo = If(dedo, "").Trim()
            If dedo = "" Then Return ""
            Return "FIR:" & dedo.ToLowerInvariant()
        End Function
    End Class

    ''' <summary>The search list: records enrolled under user codes.</summary>
    Public Class IndexSearch
        Private ReadOnly registros As New List(Of KeyValuePair(Of String, String))

        Public Sub AddFIR(ByVal fir As String, ByVal userId As String)
            registros.Add(New KeyValuePair(Of String, String)(userId, fir))
        End Sub
        Public Function Identify(ByVal fir As String, ByVal securityLevel As Integer) As String
            For Each r In registros
                If r.Value = fir Then Return r.Key
            Next
            Return ""
        End Function
        Public Sub RemoveUser(ByVal userId As String)
            registros.RemoveAll(Function(r) r.Key = userId)
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return registros.Count
            End Get
        End Property
        Public Sub SaveToFile(ByVal fichero As String)
            File.WriteAllLines(fichero, registros.ConvertAll(Function(r) r.Key & vbTab & r.Value))
        End Sub
        ''' <summary>Replaces the list with the file's records.</summary>
        Public Sub LoadFromFile(ByVal fichero As String)
            registros.Clear()
            For Each linea In File.ReadAllLines(fichero)
                Dim partes = linea.Split(ControlChars.Tab)
                If partes.Length = 2 Then AddFIR(partes(1), partes(0))
            Next
        End Sub
    End Class

End Namespace
