' Plain stand-in for the Janus Windows Forms controls (Janus.Windows.GridEX and its EditControls),
' built on Windows Forms controls. Only what the CU2021 forms use.
Imports System.Globalization

Namespace Janus.Windows.GridEX

    Public Enum VisualStyle
        Standard
        Office2003
        Office2007
        Office2010
        VS2005
    End Enum

    Public Enum TextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum NumericEditValueType
        [Double]
        Currency
        CurrencyDouble
        CurrencyText
        CustomFormat
        DecimalNumber
        Int32
        [Integer]
        IntegerNumber
        LongInteger
        BigInt
        NumericEditDoubleType
        NumericText
        System_Double
        UnsignedIntegerValue
    End Enum

End Namespace

Namespace Janus.Windows.GridEX.EditControls

    Friend Module Allineamento
        Function DaTextAlignment(a As Janus.Windows.GridEX.TextAlignment) As HorizontalAlignment
            Select Case a
                Case Janus.Windows.GridEX.TextAlignment.Center : Return HorizontalAlignment.Center
                Case Janus.Windows.GridEX.TextAlignment.Far : Return HorizontalAlignment.Right
                Case Else : Return HorizontalAlignment.Left
            End Select
        End Function
    End Module

    ' A text box for free text.
    Public Class EditBox
        Inherits TextBox

        Private mTextAlignment As Janus.Windows.GridEX.TextAlignment

        Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle

        Public Property TextAlignment As Janus.Windows.GridEX.TextAlignment
            Get
                Return mTextAlignment
            End Get
            Set(value As Janus.Windows.GridEX.TextAlignment)
                mTextAlignment = value
                TextAlign = DaTextAlignment(value)
            End Set
        End Property
    End Class

    ' A text box whose Mask is only kept: the text is the plain typed text ("" when empty).
    Public Class MaskedEditBox
        Inherits EditBox

        Public Property Mask As String = ""
        Public Property Numeric As Boolean
    End Class

    ' A text box holding a number. Writing Value rewrites Text with FormatString, or with
    ' DecimalDigits decimals; typing in the box sets Value from Text (0 when blank or not a number).
    Public Class NumericEditBox
        Inherits EditBox

        Private mValue As Decimal
        Private mScrivendo As Boolean

        Public Property DecimalDigits As Integer = 2
        Public Property FormatString As String = ""
        Public Property ValueType As Janus.Windows.GridEX.NumericEditValueType

        Public Property Value As Object
            Get
                Return mValue
            End Get
            Set(v As Object)
                Dim d As Decimal = 0D
                If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso Trim(CStr(v)) <> "" Then d = CDec(v)
                mScrivendo = True
                If FormatString <> "" Then
                    Text = d.ToString(FormatString)
                Else
                    Text = d.ToString("N" & DecimalDigits)
                End If
                mScrivendo = False
                mValue = d
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not mScrivendo Then
                If Not Decimal.TryParse(Text, NumberStyles.Any, CultureInfo.CurrentCulture, mValue) Then mValue = 0D
            End If
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    ' An up-down box holding whole numbers; a value outside Minimum..Maximum is brought inside.
    Public Class IntegerUpDown
        Inherits NumericUpDown

        Private mTextAlignment As Janus.Windows.GridEX.TextAlignment

        Public Property VisualStyle As Janus.Windows.GridEX.VisualStyle

        Public Property TextAlignment As Janus.Windows.GridEX.TextAlignment
            Get
                Return mTextAlignment
            End Get
            Set(value As Janus.Windows.GridEX.TextAlignment)
                mTextAlignment = value
                TextAlign = DaTextAlignment(value)
            End Set
        End Property

        Public Shadows Property Value As Integer
            Get
                Return CInt(MyBase.Value)
            End Get
            Set(v As Integer)
                If v > Maximum Then v = Maximum
                If v < Minimum Then v = Minimum
                MyBase.Value = v
            End Set
        End Property

        Public Shadows Property Maximum As Integer
            Get
                Return CInt(MyBase.Maximum)
            End Get
            Set(v As Integer)
                MyBase.Maximum = v
            End Set
        End Property

        Public Shadows Property Minimum As Integer
            Get
                Return CInt(MyBase.Minimum)
            End Get
            Set(v As Integer)
                MyBase.Minimum = v
            End Set
        End Property
    End Class

End Namespace
