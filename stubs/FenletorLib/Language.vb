' Stands in for Language of the maker's FenletorLib library (no registry serves it): standard Persian text and the keyboard language.

Namespace FenletorLib
    Public Class Language
        Public Enum Keyboards
            English
            Farsi
        End Enum

        ''' <summary>Text in standard Persian letters (Arabic Yeh and Kaf become Persian ones); with latinDigits Persian
        ''' digits become Latin, with changeDigitShapes Latin digits become Persian.</summary>
        Public Shared Function StandardText(ByVal text As String, ByVal latinDigits As Boolean, ByVal changeDigitShapes As Boolean) As String
            Dim sb As New System.Text.StringBuilder(text.Replace("ي"c, "ی"c).Replace("ك"c, "ک"c))
            For i As Integer = 0 To 9
                If latinDigits Then sb.Replace(ChrW(&H6F0 + i), ChrW(48 + i))
                If changeDigitShapes Then sb.Replace(ChrW(48 + i), ChrW(&H6F0 + i))
            Next
            Return sb.ToString
        End Function

        ''' <summary>The input language: setting it switches to an installed one of that kind, if any.</summary>
        Public Shared Property Keyboard As Keyboards
            Get
                Return If(InputLanguage.CurrentInputLanguage.Culture.TwoLetterISOLanguageName = "fa", Keyboards.Farsi, Keyboards.English)
            End Get
            Set(ByVal value As Keyboards)
                Dim name As String = If(value = Keyboards.Farsi, "fa", "en")
                For Each lang As InputLanguage In InputLanguage.InstalledInputLanguages
                    If lang.Culture.TwoLetterISOLanguageName = name Then InputLanguage.CurrentInputLanguage = lang : Exit Property
                Next
            End Set
        End Property
    End Class
End Namespace
