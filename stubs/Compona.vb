' Stand-in for the Compona numeric edit controls (outside code that can't be had here): text boxes
' whose Value is the number typed in them, 0 when left empty.
Namespace Compona

    Public Enum NegativeMode
        Prefix
    End Enum

End Namespace

Namespace Compona.Drawing

    Public Class ControlPaint
        Public Enum ControlStyle
            Normal
        End Enum
    End Class

End Namespace

Namespace Compona.Windows.Forms

    Public Enum BorderStyle
        Etched
    End Enum

    Public Enum FormatMode
        UserCulture
    End Enum

    Public Enum ImageAlign
        RightCenter
    End Enum

    Public MustInherit Class NumericEditControl
        Inherits System.Windows.Forms.TextBox

        Public Shadows BorderStyle As BorderStyle
        Public AllowNull, CustomBorder, ShowSpinButton, TextAreaEnabled As Boolean
        Public BorderColor, ButtonColor, NegativeForeColor As Color
        Public FormatMode As FormatMode
        Public GroupSize As Integer
        Public GroupSymbol As Char
        Public ImageAlign As ImageAlign
        Public Increment, MaxValue, MinValue As Decimal
        Public NegativeMode As Compona.NegativeMode
        Public NullString, ValuePostfix, ValuePrefix As String
        Public Style As Compona.Drawing.ControlPaint.ControlStyle

        Protected Function TypedValue() As Decimal
            If Text.Trim() = "" Then Return 0
            Return Decimal.Parse(Text.Trim(), Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class IntegerEditControl
        Inherits NumericEditControl

        Public Property Value() As Long
            Get
                Return TypedValue()
            End Get
            Set(ByVal value As Long)
                Text = value.ToString()
            End Set
        End Property
    End Class

    Public Class CurrencyEditControl
        Inherits NumericEditControl

        Public DecimalSymbol As Char
        Public FormatDecimals As Boolean

        Public Property Value() As Decimal
            Get
                Return TypedValue()
            End Get
            Set(ByVal value As Decimal)
                Text = value.ToString(Globalization.CultureInfo.InvariantCulture)
            End Set
        End Property
    End Class

End Namespace
