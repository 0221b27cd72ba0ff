' Plain stand-in for the Janus Windows Forms controls (Janus.Windows.EditControls), built on
' Windows Forms controls. Only what the CU2021 forms use.

Namespace Janus.Windows.EditControls

    Public Enum ComboStyle
        DropDownList
    End Enum

    Public Enum TextAlignment
        Far
    End Enum

    Public Class UICheckBox
        Inherits CheckBox

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

    Public Class UIRadioButton
        Inherits RadioButton

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

    Public Class UIButton
        Inherits Button

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property VisualStyle As Janus.Windows.UI.Dock.PanelVisualStyle
        Public Property TextAlignment As TextAlignment

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Looks of one combo item; only kept.
    Public Class UIComboBoxItemFormatStyle
        Public Property Alpha As Integer
    End Class

    ' One entry of a UIComboBox: the text shown and the value behind it.
    Public Class UIComboBoxItem
        Public Property Text As String = ""
        Public Property Value As Object
        Public Property IsSeparator As Boolean
        Public ReadOnly Property FormatStyle As New UIComboBoxItemFormatStyle

        Public Sub New()
        End Sub

        Public Sub New(text As String, value As Object)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ' The items of a UIComboBox, kept in the combo's own list.
    Public Class UIComboBoxItemCollection
        Private ReadOnly mLista As ComboBox.ObjectCollection

        Friend Sub New(lista As ComboBox.ObjectCollection)
            mLista = lista
        End Sub

        Public Function Add(text As String, value As Object) As UIComboBoxItem
            Dim item As New UIComboBoxItem(text, value)
            mLista.Add(item)
            Return item
        End Function

        Public Sub AddRange(items As UIComboBoxItem())
            mLista.AddRange(items)
        End Sub

        Public Sub Clear()
            mLista.Clear()
        End Sub
    End Class

    ' A drop-down list of UIComboBoxItem. SelectedValue gives the value of the selected item
    ' (Nothing when none); setting it selects the first item whose value reads the same as text
    ' or, both being numbers, is the same number (29 finds "029"), or none.
    Public Class UIComboBox
        Inherits ComboBox

        Private mItems As UIComboBoxItemCollection

        Public Sub New()
            mItems = New UIComboBoxItemCollection(MyBase.Items)
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public Property VisualStyle As Janus.Windows.UI.VisualStyle

        Public Property ComboStyle As ComboStyle

        Public Shadows ReadOnly Property Items As UIComboBoxItemCollection
            Get
                Return mItems
            End Get
        End Property

        Public Shadows Property SelectedValue As Object
            Get
                If SelectedIndex < 0 Then Return Nothing
                Return CType(MyBase.Items(SelectedIndex), UIComboBoxItem).Value
            End Get
            Set(v As Object)
                For i As Integer = 0 To MyBase.Items.Count - 1
                    Dim valore As Object = CType(MyBase.Items(i), UIComboBoxItem).Value
                    If ComeTesto(valore) = ComeTesto(v) OrElse (IsNumeric(valore) AndAlso IsNumeric(v) AndAlso CDec(valore) = CDec(v)) Then
                        SelectedIndex = i
                        Return
                    End If
                Next
                SelectedIndex = -1
            End Set
        End Property

        Private Shared Function ComeTesto(v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            Return CStr(v)
        End Function
    End Class

End Namespace
