''' <summary>
''' The base of the program's forms.
''' </summary>
Public Class BaseForm
    Inherits Form
End Class
