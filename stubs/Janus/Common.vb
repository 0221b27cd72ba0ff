' Plain stand-in for the Janus Windows Forms controls (Janus.Windows.Common super tips), built on
' the Windows Forms ToolTip.

Namespace Janus.Windows.Common

    ' What a super tip shows: a header and a text.
    Public Class SuperTipSettings
        Public Property HeaderText As String = ""
        Public Property Text As String = ""
        Public Property ImageListProvider As Object
    End Class

    ' Shows the super tip of a control as a tooltip (header on the first line, then the text).
    Public Class JanusSuperTip
        Inherits Component

        Private ReadOnly mTip As New ToolTip

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ImageList As ImageList

        Public Property AutoPopDelay As Integer
            Get
                Return mTip.AutoPopDelay
            End Get
            Set(value As Integer)
                mTip.AutoPopDelay = value
            End Set
        End Property

        Public Sub SetSuperTip(control As Control, settings As SuperTipSettings)
            mTip.SetToolTip(control, settings.HeaderText & vbCrLf & settings.Text)
        End Sub
    End Class

End Namespace
