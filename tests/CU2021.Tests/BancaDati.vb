Imports Mono.Data.Sqlite

''' <summary>A fresh database made from the program's schema script, in a folder of its own.</summary>
Public Class BancaDati
    Public ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "cu2021-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly StringaConnessione As String

    Public Sub New()
        Directory.CreateDirectory(Cartella)
        StringaConnessione = "Data Source=" & Path.Combine(Cartella, "CU2021.db") & ";Version=3;"
        Esegui(File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "CU2021.sql")))
    End Sub

    ''' <summary>Runs a statement whose values are the parameters @p0, @p1, ...</summary>
    Public Sub Esegui(ByVal Sql As String, ParamArray Valori() As Object)
        Leggi(Sql, Valori)
    End Sub

    ''' <summary>Runs a statement with parameters @p0, @p1, ... and gives its first value.</summary>
    Public Function Leggi(ByVal Sql As String, ParamArray Valori() As Object) As Object
        Using Connessione As New SqliteConnection(StringaConnessione)
            Connessione.Open()
            Using Comando As New SqliteCommand(Sql, Connessione)
                For i As Integer = 0 To Valori.Length - 1
                    Comando.Parameters.AddWithValue("@p" & i, Valori(i))
                Next
                Return Comando.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A payee of declaration 1 of company 1.</summary>
    Public Sub Percipiente(ByVal Progressivo As Integer, ByVal CF As String, ByVal Cognome As String, ByVal Nome As String, Optional ByVal OrdineInterno As String = "")
        Esegui("INSERT INTO D (ID, CodiceAz, PROGRESSIVO, CF, COGNOME, NOME, ORDINEINTERNO) VALUES (1, '1', @p0, @p1, @p2, @p3, @p4)", Progressivo, CF, Cognome, Nome, OrdineInterno)
    End Sub

    ''' <summary>The text of a PDF, through pdftotext.</summary>
    Public Shared Function TestoPdf(ByVal File As String) As String
        Dim Avvio As New ProcessStartInfo("pdftotext", """" & File & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using Processo As Process = Process.Start(Avvio)
            Dim Testo As String = Processo.StandardOutput.ReadToEnd()
            Processo.WaitForExit()
            Return Testo
        End Using
    End Function
End Class
