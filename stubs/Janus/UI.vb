' Plain stand-in for the Janus Windows Forms controls (Janus.Windows.UI, its Tab and Dock parts),
' built on Windows Forms controls. Only what the CU2021 forms use.

Namespace Janus.Windows.UI

    Public Enum VisualStyle
        Office2003
        Office2007
        Office2010
        OfficeXP
        OutlookExpress
        VS2005
    End Enum

End Namespace

Namespace Janus.Windows.UI.Dock

    Public Enum PanelVisualStyle
        [Default]
        Standard
        Office2003
        Office2007
        Office2010
        OutlookNavigationPane
    End Enum

End Namespace

Namespace Janus.Windows.UI.Tab

    Public Enum TabVisualStyle
        Office2003
        Office2007
        VisualStudio2005
    End Enum

    ' A tab page with a Key. Selected tells (and, set to True, makes) it the shown page of its
    ' UITab.
    Public Class UITabPage
        Inherits TabPage

        Public Property Key As String = ""

        Public Property Selected As Boolean
            Get
                Dim t As TabControl = TryCast(Parent, TabControl)
                Return t IsNot Nothing AndAlso t.SelectedTab Is Me
            End Get
            Set(value As Boolean)
                Dim t As TabControl = TryCast(Parent, TabControl)
                If value AndAlso t IsNot Nothing Then t.SelectedTab = Me
            End Set
        End Property
    End Class

    ' The pages of a UITab, kept in the tab control's own list; a page is found by index, or by
    ' its Key (or else its Name).
    Public Class UITabPageCollection
        Private ReadOnly mLista As TabControl.TabPageCollection

        Friend Sub New(lista As TabControl.TabPageCollection)
            mLista = lista
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As UITabPage
            Get
                Return CType(mLista(index), UITabPage)
            End Get
        End Property

        Default Public ReadOnly Property Item(key As String) As UITabPage
            Get
                For Each p As UITabPage In mLista
                    If p.Key = key Then Return p
                Next
                For Each p As UITabPage In mLista
                    If p.Name = key Then Return p
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(pages As UITabPage())
            mLista.AddRange(pages)
        End Sub
    End Class

    Public Class UITab
        Inherits TabControl
        Implements ISupportInitialize

        Private mTabPages As UITabPageCollection

        Public Sub New()
            mTabPages = New UITabPageCollection(MyBase.TabPages)
        End Sub

        Public Property VisualStyle As TabVisualStyle

        Public Shadows ReadOnly Property TabPages As UITabPageCollection
            Get
                Return mTabPages
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
