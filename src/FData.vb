Option Explicit Off
Option Strict Off
Imports System.Data.OleDb

Module FData

    ''' <summary>
    ''' Returns the folder of the running assembly, keeping its trailing folder separator ("\" on
    ''' Windows, "/" under Mono on Linux), so callers can append a bare file name: "X\Y\juego.exe"
    ''' gives "X\Y\".
    ''' </summary>
    Function app() As String
        'Funcion que nos proporciona la ruta de la aplicacion
        Dim CadenadeEntrada As String
        Dim Antes As Integer
        Dim cont As Integer
        CadenadeEntrada = System.Reflection.Assembly.GetExecutingAssembly().Location
        cont = 1

        ' Each pass moves cont to the next folder separator. When none is left, cont holds the
        ' position of the last one.
        Do
            Antes = InStr(cont + 1, CadenadeEntrada, System.IO.Path.DirectorySeparatorChar)
            If Antes = 0 Then Exit Do
                cont = Antes
        Loop
        app = Mid(CadenadeEntrada, 1, cont)
    End Function
    Sub DataSource(ByVal Valor As String, ByVal C As OleDbConnection)
        '//Esta sub introduce en la cadena de conexión una ruta de base de datos, si es que hubiera alguna
        Dim Antes As Integer
        Dim Despues As Integer
        Dim ConnectionString As String

        ConnectionString = C.ConnectionString
        '//Buscamos el inicio del "Valor"
        Antes = InStr(1, ConnectionString, "Data Source=")
        '//Buscamos el final del "Valor"
        Despues = InStr(Antes, ConnectionString, ";")
        ' Antes + 11 keeps everything up to and including the "=" of "Data Source=". The
        ' connection string must contain that key followed by a ";".
        C.ConnectionString = Mid(ConnectionString, 1, Antes + 11) & Valor & Mid(ConnectionString, Despues, Len(ConnectionString))
    End Sub
End Module
