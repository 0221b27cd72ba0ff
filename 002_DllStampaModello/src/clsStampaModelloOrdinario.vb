' Holds per-instance state for printing an ordinary model: a PDF document handle, a list form and
' a progress form, a temp path, a models folder path, and company and intermediary identification
' fields. ControllaEsistenzaModelli checks that a folder holds the numbered template files 1.pdf
' to 14.pdf.
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class clsStampaModelloOrdinario
    Dim PDFPrincipale As PDFCreatorPilotLib.PDFDocument4 = Nothing
    Dim IDs As String = ""
    ''' <summary>
    ''' Read once, when the instance is created; it is Nothing if TEMP is not set.
    ''' </summary>
    Dim StrTmp As String = Environment.GetEnvironmentVariable("TEMP")
    Dim PathModelli As String = ""
    Dim FrmL As New frmLista

    ''' <summary>
    ''' In VB the bound 16 is the upper index, so each of these arrays has 17 slots (0 to 16).
    ''' </summary>
    Dim CFAZ(16) As String
    Dim CFSPEZZATO(16) As String
    Dim CFAZINTERO As String
    Dim DENOMINAZIONEAZ As String
    Dim NOMEAZ As String
    Dim TELAZ As String
    Dim EMAILAZ As String

    Dim CFINTERMEDIARIO As String
    Dim FiltroSingoloprogessivo As String

    Dim Pagine As Long
    Dim frmProg As New frmProgresso

    Dim FIRMA, FIRMAINT As String

    ''' <summary>
    ''' Checks the files in order and stops at the first missing one; for example, if 5.pdf is
    ''' absent it returns False without checking 6 to 14.
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Pathm As String) As Boolean
        ' Set first so that every early Exit Function returns False.
        ControllaEsistenzaModelli = False
        If Not System.IO.File.Exists(Pathm & "\1.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\2.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\3.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\4.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\5.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\6.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\7.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\8.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\9.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\10.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\11.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\12.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\13.pdf") Then
            Exit Function
        End If
        If Not System.IO.File.Exists(Pathm & "\14.pdf") Then
            Exit Function
        End If
        ControllaEsistenzaModelli = True
    End Function
End Class
