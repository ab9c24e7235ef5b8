' Stands in for the numeric controls of the maker's FenletorLib library (no registry serves it): azNumericUpDown, AccNumber2, AccCurrency, AccRialLabel.

Namespace FenletorLib
    ''' <summary>A NumericUpDown (it brings ISupportInitialize, which the designers cast to).</summary>
    Public Class azNumericUpDown
        Inherits NumericUpDown

        Public Sub New()
            ' Mono draws no text in a right-to-left NumericUpDown.
            RightToLeft = RightToLeft.No
        End Sub
    End Class

    ''' <summary>A right-aligned text box holding a Decimal Value: shows it (with thousands separators when
    ''' AllowThousands) and reads typed text back into it; takes digits, one point and, when AllowNegative, a leading minus.</summary>
    Public Class AccNumber2
        Inherits TextBox

        Private mValue As Decimal
        Private mAllowThousands As Boolean

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
            RightToLeft = RightToLeft.No
            Text = "0"
        End Sub

        Public Property AllowNegative As Boolean = True

        Public Property AllowThousands As Boolean
            Get
                Return mAllowThousands
            End Get
            Set(ByVal value As Boolean)
                mAllowThousands = value
                Me.Value = mValue
            End Set
        End Property

        Public Property Value As Decimal
            Get
                Return mValue
            End Get
            Set(ByVal value As Decimal)
                Text = value.ToString(If(mAllowThousands, "#,0.##########", "0.##########"))
                mValue = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not Decimal.TryParse(Text.Replace(",", ""), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, mValue) Then mValue = 0
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            ' Persian digits from a Farsi keyboard count as the Latin ones.
            If e.KeyChar >= "۰"c AndAlso e.KeyChar <= "۹"c Then e.KeyChar = ChrW(AscW(e.KeyChar) - AscW("۰"c) + AscW("0"c))
            Dim ok As Boolean = Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse _
                (e.KeyChar = "."c AndAlso Not Text.Contains(".")) OrElse (e.KeyChar = "-"c AndAlso AllowNegative AndAlso SelectionStart = 0 AndAlso Not Text.Contains("-"))
            e.Handled = Not ok
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            Value = mValue
            MyBase.OnLeave(e)
        End Sub
    End Class

    ''' <summary>An amount box: an AccNumber2 showing thousands separators unless told otherwise.</summary>
    Public Class AccCurrency
        Inherits AccNumber2

        Public Sub New()
            AllowThousands = True
        End Sub
    End Class

    ''' <summary>A label showing a Decimal Value as an amount with thousands separators.</summary>
    Public Class AccRialLabel
        Inherits Label

        Private mValue As Decimal

        Public Sub New()
            TextAlign = ContentAlignment.MiddleCenter
            Text = "0"
        End Sub

        ''' <summary>A label takes no input; kept as the designer sets it.</summary>
        Public Property [ReadOnly] As Boolean = True

        Public Property Value As Decimal
            Get
                Return mValue
            End Get
            Set(ByVal value As Decimal)
                mValue = value
                Text = value.ToString("#,0.##########")
            End Set
        End Property
    End Class
End Namespace
