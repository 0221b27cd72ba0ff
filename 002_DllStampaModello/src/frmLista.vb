''' <summary>
''' Holds the list of the page files written during a print: each item's text is the file, its
''' first subitem the three-digit position ("000", "001", ...) the pages are merged in.
''' </summary>
Public Class frmLista
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstvLista As New ListView

    Public Sub New()
        lstvLista.View = View.Details
        lstvLista.Columns.Add("File", 400)
        lstvLista.Columns.Add("Posizione", 80)
        lstvLista.Dock = DockStyle.Fill
        Controls.Add(lstvLista)
        Text = "Pagine"
    End Sub

    ''' <summary>Puts the items in the order of their position subitem.</summary>
    Public Sub OrdinaLista()
        Dim Elementi As New List(Of ListViewItem)
        For Each Elemento As ListViewItem In lstvLista.Items
            Elementi.Add(Elemento)
        Next
        Elementi.Sort(Function(a, b) Val(a.SubItems(1).Text).CompareTo(Val(b.SubItems(1).Text)))
        lstvLista.Items.Clear()
        lstvLista.Items.AddRange(Elementi.ToArray())
    End Sub

End Class
