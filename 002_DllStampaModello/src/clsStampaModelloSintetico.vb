' Keeps the state shared by this partial class (a PDF document reference, the temporary folder,
' the model folder path and two form instances) and checks that a model folder holds the ten
' template files 1.pdf to 10.pdf.
Imports System
Imports System.IO
Imports System.Data.OleDb
Imports ADODB
Imports PDFCreatorPilotLib
Imports ZallaFenGestioneErrore


Partial Public Class clsStampaModelloSintetico

    Dim PDFPrincipale As PDFDocument4 = Nothing
    Dim IDs As String = ""
    ''' <summary>
    ''' Read once when the instance is created, and Nothing if the TEMP variable is not set.
    ''' </summary>
    Dim StrTmp As String = Environment.GetEnvironmentVariable("TEMP")
    Dim PathModelli As String = ""
    Dim FrmL As New frmLista()

    ''' <summary>
    ''' In Visual Basic 16 is the upper index, so each of these arrays has 17 elements, 0 through
    ''' 16.
    ''' </summary>
    Dim CFAZ(16) As String
    Dim CFSPEZZATO(16) As String
    Dim CFAZINTERO As String
    Dim DENOMINAZIONEAZ, NOMEAZ, TELAZ, EMAILAZ As String
    Dim CFINTERMEDIARIO As String
    Dim FiltroSingoloprogessivo As String
    Dim Pagine As Long


    ''' <summary>
    ''' Returns True only when every file from 1.pdf through 10.pdf exists in Pathm, and returns
    ''' False as soon as one is missing.
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Pathm As String) As Boolean
        If Not System.IO.File.Exists(Pathm & "\1.pdf") Then
            Return False
        End If

        If Not System.IO.File.Exists(Pathm & "\2.pdf") Then
            Return False
        End If
        If Not System.IO.File.Exists(Pathm & "\3.pdf") Then
            Return False
        End If
        If Not System.IO.File.Exists(Pathm & "\4.pdf") Then
            Return False
        End If
        If Not System.IO.File.Exists(Pathm & "\5.pdf") Then
            Return False
        End If
        If Not System.IO.File.Exists(Pathm & "\6.pdf") Then
            Return False
        End If
        If Not System.IO.File.Exists(Pathm & "\7.pdf") Then
            Return False
        End If
        If Not System.IO.File.Exists(Pathm & "\8.pdf") Then
            Return False
        End If
        If Not System.IO.File.Exists(Pathm & "\9.pdf") Then
            Return False
        End If
        If Not System.IO.File.Exists(Pathm & "\10.pdf") Then
            Return False
        End If
        Return True
    End Function
    Dim frmProg As New frmProgresso()
    Dim FIRMA, FIRMAINT As String
End Class
