' Stand-in for the commercial PDF component PDFCreatorPilotLib (PDFDocument4), built on
' iTextSharp.LGPLv2.Core. Only the members the print library calls are provided.
Imports System.IO
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Namespace PDFCreatorPilotLib

    Public Enum fontCharset
        DEFAULT_CHARSET = 1
    End Enum

    Public Enum eventCode
        evNone = 0
    End Enum

    ''' <summary>
    ''' A PDF opened from a template: texts are kept in memory and stamped on its first page at
    ''' SaveToFile, followed by the pages of the appended files.
    ''' </summary>
    Public Class PDFDocument4

        Private Class Testo
            Public X As Single
            Public Y As Single
            Public Valore As String
            Public Font As BaseFont
            Public Dimensione As Single
        End Class

        Private LicenseName As String
        Private LicenseKey As String
        Private Modello As Byte()
        Private ReadOnly Accodati As New List(Of Byte())
        Private ReadOnly Fonts As New List(Of BaseFont)
        Private ReadOnly Testi As New List(Of Testo)
        Private FontCorrente As BaseFont
        Private DimensioneCorrente As Single = 10

        Public Sub SetLicenseData(ByVal Name As String, ByVal Key As String)
            LicenseName = Name
            LicenseKey = Key
        End Sub

        Public Sub Open(ByVal FileName As String, Optional ByVal Password As String = "")
            Modello = File.ReadAllBytes(FileName)
        End Sub

        ' Every font is drawn with the PDF standard Courier (monospace like Lucida Console).
        Public Function AddFont(ByVal FontName As String, Optional ByVal Bold As Boolean = False, Optional ByVal Italic As Boolean = False, Optional ByVal Underline As Boolean = False, Optional ByVal StrikeOut As Boolean = False, Optional ByVal Charset As fontCharset = fontCharset.DEFAULT_CHARSET) As Integer
            Dim Nome As String = If(Bold, BaseFont.COURIER_BOLD, BaseFont.COURIER)
            Fonts.Add(BaseFont.CreateFont(Nome, BaseFont.CP1252, BaseFont.NOT_EMBEDDED))
            Return Fonts.Count - 1
        End Function

        Public Sub UseFont(ByVal FontIndex As Integer, ByVal Size As Single)
            FontCorrente = Fonts(FontIndex)
            DimensioneCorrente = Size
        End Sub

        ' Writes on the first page of the template. X in points from the left edge; Y in points
        ' from the top edge of the page (the text baseline).
        Public Sub ShowTextAt(ByVal X As Single, ByVal Y As Single, ByVal Text As String)
            Testi.Add(New Testo With {.X = X, .Y = Y, .Valore = Text, .Font = FontCorrente, .Dimensione = DimensioneCorrente})
        End Sub

        Public Sub Append(ByVal FileName As String, Optional ByVal Password As String = "")
            Accodati.Add(File.ReadAllBytes(FileName))
        End Sub

        Public Sub SaveToFile(ByVal FileName As String, Optional ByVal OpenAfterSave As Boolean = False)
            Dim Parti As New List(Of Byte()) From {Timbra()}
            Parti.AddRange(Accodati)

            Using Uscita As New FileStream(FileName, FileMode.Create)
                Dim Doc As New Document()
                Dim Copia As New PdfCopy(Doc, Uscita)
                Doc.Open()
                For Each Parte In Parti
                    Dim Lettore As New PdfReader(Parte)
                    For p As Integer = 1 To Lettore.NumberOfPages
                        Copia.AddPage(Copia.GetImportedPage(Lettore, p))
                    Next
                Next
                Doc.Close()
            End Using
        End Sub

        ' The template with the kept texts written on its first page.
        Private Function Timbra() As Byte()
            Dim Lettore As New PdfReader(Modello)
            Using Memoria As New MemoryStream()
                Dim Stamper As New PdfStamper(Lettore, Memoria)
                For Each T In Testi
                    Dim Altezza As Single = Lettore.GetPageSize(1).Height
                    Dim cb As PdfContentByte = Stamper.GetOverContent(1)
                    cb.BeginText()
                    cb.SetFontAndSize(T.Font, T.Dimensione)
                    cb.ShowTextAligned(Element.ALIGN_LEFT, If(T.Valore, ""), T.X, Altezza - T.Y, 0)
                    cb.EndText()
                Next
                Stamper.Close()
                Return Memoria.ToArray()
            End Using
        End Function
    End Class

    Public Class PDFDocument4Class
        Inherits PDFDocument4
    End Class

End Namespace
