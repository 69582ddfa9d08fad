Imports NBioBSPCOMLib

''' <summary>
''' The program's fingerprint module over the reader's SDK: 0 means success. Clients and
''' employees take turns in the one search list; loading a file replaces what was loaded.
''' </summary>
Public Module NSDK
    ''' <summary>
    ''' One reader shared by every function here; NSDK_Ini opens its device and NSDK_Fin closes it.
    ''' </summary>
    Private lector As New NBioBSP
    Private lista As New IndexSearch

    Public Function NSDK_Ini() As Integer
        lector.OpenDevice()
        Return 0
    End Function

    Public Function NSDK_Fin() As Integer
        lector.CloseDevice()
        Return 0
    End Function

    ''' <summary>
    ''' Both capture functions make the same Capture call on the shared reader.
    ''' </summary>
    Public Function NSDK_GetUserFIR() As String
        Return lector.Capture()
    End Function

    Public Function NSDK_GetHuella() As String
        Return lector.Capture()
    End Function

    ''' <summary>
    ''' The integer code is stored in its string form, and NSDK_DelUser passes a trimmed string for
    ''' the same key.
    ''' </summary>
    Public Function NSDK_AddFIR(ByVal fir As String, ByVal codigo As Integer) As Integer
        lista.AddFIR(fir, CStr(codigo))
        Return 0
    End Function

    Public Function NSDK_DelUser(ByVal codigo As String) As Integer
        lista.RemoveUser(Trim(codigo))
        Return 0
    End Function

    Public Function NSDK_IdentifyUser(ByVal fir As String, ByVal nivel As Integer) As String
        ' An empty capture returns an empty string without consulting the list.
        If fir = "" Then Return ""
        Return lista.Identify(fir, nivel)
    End Function

    Public Function NSDK_GetNumDB() As Integer
        Return lista.Count
    End Function

    Public Function NSDK_SaveDB(ByVal fichero As String) As Integer
        lista.SaveToFile(fichero)
        Return 0
    End Function

    Public Function NSDK_LoadDB(ByVal fichero As String) As Integer
        ' The list is replaced before the existence check, so earlier entries are dropped even
        ' when the file is missing and 1 is returned, leaving the list empty.
        lista = New IndexSearch
        If Not IO.File.Exists(fichero) Then Return 1
        lista.LoadFromFile(fichero)
        Return 0
    End Function
End Module
