Imports Mono.Data.Sqlite

''' <summary>Lists the rows of a reference table (e.g. the annotation codes) for the user to read.</summary>
Public Class frmRicerca
    Inherits System.Windows.Forms.Form

    Friend WithEvents grdRicerca As New DataGridView

    Public Sub New()
        ClientSize = New Size(640, 400)
        StartPosition = FormStartPosition.CenterParent
        grdRicerca.Dock = DockStyle.Fill
        grdRicerca.ReadOnly = True
        grdRicerca.AllowUserToAddRows = False
        grdRicerca.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Controls.Add(grdRicerca)
    End Sub

    ''' <summary>Loads the rows of Tabella, restricted by Filtro when it is not empty.</summary>
    Public Sub CortruisciRicerca(ByVal Tabella As String, ByVal Filtro As String)
        Dim Righe As New DataTable(Tabella)
        Using Adattatore As New SqliteDataAdapter("SELECT * FROM [" & Tabella & "]", Base.SqliteConnection)
            Adattatore.Fill(Righe)
        End Using
        Righe.DefaultView.RowFilter = Filtro
        Text = Tabella
        grdRicerca.DataSource = Righe.DefaultView
    End Sub

End Class
