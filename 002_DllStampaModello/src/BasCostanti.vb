Imports System.Globalization

''' <summary>
''' The database connection shared by both print classes, and the text helpers their sheets use.
''' </summary>
Public Module BasCostanti

    Public Base As ADODB.Connection

    ''' <summary>Opens Base on the database named by the connection string.</summary>
    Public Sub ApriDataBase(ByVal StringaConnessione As String)
        Base = New ADODB.Connection
        Base.Open(StringaConnessione)
    End Sub

    ''' <summary>
    ''' Right-aligns a value in a box Larghezza characters wide. An amount keeps at most Decimali
    ''' decimals, with the Italian comma ("1234.5" gives "1234,50", "15" gives "15"); an empty or
    ''' zero amount leaves the box blank. Text that is not a number is aligned as it is.
    ''' </summary>
    Public Function FormattaADestra(ByVal Valore As Object, ByVal Larghezza As Integer, ByVal Decimali As Integer) As String
        Dim Testo As String = Trim(CStr(Valore))
        Dim Importo As Decimal
        If Decimal.TryParse(Testo, NumberStyles.Number, CultureInfo.CurrentCulture, Importo) Then
            If Importo = 0 Then
                Testo = ""
            ElseIf Importo = Decimal.Truncate(Importo) Then
                Testo = Importo.ToString("0", CultureInfo.InvariantCulture)
            Else
                Testo = Math.Round(Importo, Decimali).ToString("0." & New String("0"c, Decimali), CultureInfo.GetCultureInfo("it-IT"))
            End If
        End If
        Return Testo.PadLeft(Larghezza)
    End Function

    ''' <summary>A flag prints as "X" when true ("True", "-1", "1") and as an empty box otherwise.</summary>
    Public Function DaBooleanAX(ByVal Valore As Object) As String
        Dim Testo As String = Trim(CStr(Valore))
        Dim Vero As Boolean
        If Boolean.TryParse(Testo, Vero) Then Return If(Vero, "X", "")
        If IsNumeric(Testo) AndAlso Val(Testo) <> 0 Then Return "X"
        Return ""
    End Function

End Module
