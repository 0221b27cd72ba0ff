' Stand-in for the error-handling library the program and the print library call; written from
' its callers. GestioneERRORE shows the error and asks whether to go on: it returns "S" to go on
' (the callers Resume Next) or "N" to stop (the callers Exit or End).
Imports Microsoft.VisualBasic

Namespace ZallaFenGestioneErrore

    Public Module clsGestErr

        ''' <summary>The last error reported, as "number - description (where)".</summary>
        Public UltimoErrore As String = ""

        ''' <summary>When set (tests only), the answer given without showing the message.</summary>
        Public RispostaAutomatica As String = Nothing

        Public Function GestioneERRORE(ByVal Numero As Integer, ByVal Descrizione As String, ByVal Dove As String, Optional ByVal Flag As Boolean = True) As String
            UltimoErrore = Numero & " - " & Descrizione & " (" & Dove & ")"
            If RispostaAutomatica IsNot Nothing Then Return RispostaAutomatica
            If MsgBox("Errore " & UltimoErrore & vbNewLine & "Continuare?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "Errore") = MsgBoxResult.Yes Then
                Return "S"
            End If
            Return "N"
        End Function

    End Module

End Namespace
