''' <summary>A small window whose title the print classes update while the pages are written.</summary>
Public Class frmProgresso
    Inherits System.Windows.Forms.Form

    Public Sub New()
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(420, 0)
        ShowInTaskbar = False
        Text = "Stampa in corso, attendere..."
    End Sub

End Class
