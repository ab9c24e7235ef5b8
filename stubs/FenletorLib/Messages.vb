' Stands in for AzMsgBox and azExceptionShow of the maker's FenletorLib library (no registry serves it): right-to-left message boxes.

Namespace FenletorLib
    Public Class AzMsgBox
        Private Const Rtl As MessageBoxOptions = MessageBoxOptions.RightAlign Or MessageBoxOptions.RtlReading

        Public Shared Function Show(ByVal text As String, ByVal caption As String) As DialogResult
            Return Show(text, caption, MessageBoxButtons.OK, MessageBoxIcon.None)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, MessageBoxDefaultButton.Button1, Rtl)
        End Function
    End Class

    Public Class azExceptionShow
        ''' <summary>Shows the exception's message, the given text and the exception's details under caption (or "خطا").</summary>
        Public Shared Sub Show(ByVal ex As Exception, ByVal caption As String, ByVal text As String)
            Dim msg As String = If(text = "", "", text & vbCrLf) & ex.Message & vbCrLf & vbCrLf & ex.ToString
            AzMsgBox.Show(msg, If(caption = "", "خطا", caption), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub
    End Class
End Namespace
