Imports MySQLDriverCS

''' <summary>
''' Starts the program once for all tests, as a new user does: an empty server, a data folder
''' holding only the password file, the trial started in the registration window, and the
''' database created through crearbd.
''' </summary>
Public Class AppFixture
    Public Shared ReadOnly Clave As String = If(Environment.GetEnvironmentVariable("JALRENOR_DB_PASSWORD"), "jalrenor")
    Public ReadOnly Property F1 As Form1
        Get
            Return MyProject.Forms.Form1
        End Get
    End Property

    Public Sub New()
        Dim datos = IO.Path.Combine(IO.Path.GetTempPath(), "jalrenor-tests-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(datos)
        IO.Directory.SetCurrentDirectory(datos)
        IO.File.WriteAllText("c:\infodsp\PMR.DP", Clave & vbLf)
        Dim prueba = False
        Sql("DROP DATABASE IF EXISTS JALRENOR", "")
        Ui.OnShow("registro") = Sub(f)
                                    If Not prueba Then MyProject.Forms.registro.Button3.PerformClick()
                                    prueba = True
                                    f.Close()
                                End Sub
        Ui.OnShow("crearbd") = Sub(f) MyProject.Forms.crearbd.Button1.PerformClick()
        Ui.Run(Sub()
                   DialogosMono.Iniciar()
                   F1.Show()
               End Sub)
        Ui.OnShow.Clear()
    End Sub

    ''' <summary>Runs SQL as root and gives back the first column of the first row.</summary>
    Public Shared Function Sql(ByVal texto As String, Optional ByVal bd As String = "JALRENOR") As Object
        Dim con As New MySQLConnection(New MySQLConnectionString("", bd, "root", Clave, 3306).AsString)
        Dim cmd As New MySQLCommand With {.Connection = con, .CommandText = texto}
        Dim r = cmd.ExecuteReader()
        Dim valor As Object = Nothing
        If r.Read() Then valor = r(0)
        con.Close()
        Return valor
    End Function
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class
