' Stands in for PrinterOptions of the maker's FenletorTools library (no registry serves it): the print options dialog.

Namespace FenletorTools
    Public Class PrinterOptions
        Public Enum PaperType
            Portrait
            Landscape
            A5
        End Enum

        Public Property Paper As PaperType
            Get
                If rbLandscape.Checked Then Return PaperType.Landscape
                If rbA5.Checked Then Return PaperType.A5
                Return PaperType.Portrait
            End Get
            Set(ByVal value As PaperType)
                rbPortrait.Checked = (value = PaperType.Portrait)
                rbLandscape.Checked = (value = PaperType.Landscape)
                rbA5.Checked = (value = PaperType.A5)
            End Set
        End Property

        Public Property MultiLine As Boolean
            Get
                Return cbMultiLine.Checked
            End Get
            Set(ByVal value As Boolean)
                cbMultiLine.Checked = value
            End Set
        End Property

        Public Property UseAlternate As Boolean
            Get
                Return cbUseAlternate.Checked
            End Get
            Set(ByVal value As Boolean)
                cbUseAlternate.Checked = value
            End Set
        End Property

        ''' <summary>A note shown on the dialog.</summary>
        Public Property Note As String
            Get
                Return lblNote.Text
            End Get
            Set(ByVal value As String)
                lblNote.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A radio button whose state is also reachable as IsChecked.</summary>
    Public Class azRadioButton
        Inherits RadioButton

        Public Property IsChecked As Boolean
            Get
                Return Checked
            End Get
            Set(ByVal value As Boolean)
                Checked = value
            End Set
        End Property
    End Class
End Namespace
