Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>
''' A masked date box, Persian (IsShamsi) or Gregorian, year first. A mask with four digit places
''' for the year shows the century; with two digits the year nearest to this year is read.
''' </summary>
Public Class AccDateFull
    Inherits MaskedTextBox

    ''' <summary>
    ''' _Date is the value that is kept. _Shown is the text last shown or accepted, which ReadText
    ''' compares with to see whether the user edited the box.
    ''' </summary>
    Private _Date As Date = Date.Today
    Private _Shown As String = ""
    Private _IsShamsi As Boolean = True

    Public Sub New()
        MyBase.New()
        ' Forced left to right so that the year-first digits read in order even inside a
        ' right-to-left parent such as RTLPanel.
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

    Public Property IsShamsi As Boolean
        Get
            Return _IsShamsi
        End Get
        Set(ByVal value As Boolean)
            _IsShamsi = value
            ' The same stored date is shown again in the other calendar.
            ShowDate()
        End Set
    End Property

    Public Property GeorgianValue As Date
        Get
            ' Any edit is taken first; text that does not form a valid date leaves the previous
            ' _Date.
            ReadText()
            Return _Date
        End Get
        Set(ByVal value As Date)
            _Date = value
            ShowDate()
        End Set
    End Property

    Public Property GeorgianStr As String
        Get
            Return DateValue.GeorgianStr
        End Get
        Set(ByVal value As String)
            Dim d As New PersianDate
            d.GeorgianStr = value
            DateValue = d
        End Set
    End Property

    Public Property DateValue As PersianDate
        Get
            Return New PersianDate(GeorgianValue)
        End Get
        Set(ByVal value As PersianDate)
            GeorgianValue = value.GeorgianValue
        End Set
    End Property

    Private Function Calendar() As Calendar
        Return If(_IsShamsi, New PersianCalendar, New GregorianCalendar)
    End Function

    Private Sub ShowDate()
        Dim c As Calendar = Calendar()
        _Shown = ""
        ' A date earlier than the calendar's first supported day shows as empty text; under
        ' PersianCalendar this includes the default Date value.
        If _Date >= c.MinSupportedDateTime Then
            Dim y As Integer = c.GetYear(_Date)
            ' A mask starting with four of 0, 9 or # shows the full year; otherwise only the last
            ' two digits show, so 1403 shows as 03.
            _Shown = If(Regex.IsMatch(Mask, "^[09#]{4}"), y.ToString("0000"), (y Mod 100).ToString("00")) & "/" &
                     c.GetMonth(_Date).ToString("00") & "/" & c.GetDayOfMonth(_Date).ToString("00")
        End If
        Text = _Shown
        ' Reading Text back stores the text in the form the mask gave it, so ReadText's comparison
        ' matches what the box actually holds.
        _Shown = Text
    End Sub

    ''' <summary>
    ''' Takes the typed date, when the text is a whole valid date.
    ''' </summary>
    Private Sub ReadText()
        If Text = _Shown Then Exit Sub
        ' Any run of non-digits splits the text, so 1403/02/15 gives three parts. A trailing
        ' separator or a missing part gives an empty part or a different count, and the text is
        ' ignored.
        Dim parts() As String = Regex.Split(Text.Trim, "[^0-9]+")
        Dim y, m, d As Integer
        If parts.Length <> 3 OrElse Not (Integer.TryParse(parts(0), y) AndAlso Integer.TryParse(parts(1), m) AndAlso Integer.TryParse(parts(2), d)) Then Exit Sub
        Dim c As Calendar = Calendar()
        If y < 100 Then
            Dim thisYear As Integer = c.GetYear(Date.Today)
            ' The year lands within 50 years ahead of this year. With this year 1403, 3 gives
            ' 1403, and 60 gives 1460, which is above 1453 and so becomes 1360.
            y += thisYear - thisYear Mod 100
            If y > thisYear + 50 Then y -= 100
        End If
        Try
            ' An impossible month or day throws ArgumentOutOfRangeException; _Date and _Shown then
            ' stay unchanged, so the same text is tried again on the next read.
            _Date = c.ToDateTime(y, m, d, 0, 0, 0, 0)
            _Shown = Text
        Catch ex As ArgumentOutOfRangeException
        End Try
    End Sub

    Protected Overrides Sub OnMaskChanged(ByVal e As EventArgs)
        MyBase.OnMaskChanged(e)
        ' A new mask can switch between two-digit and four-digit years, so the date is drawn
        ' again.
        ShowDate()
    End Sub

    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        ' Reading first brings _Date up to date before Validating handlers run.
        ReadText()
        MyBase.OnValidating(e)
    End Sub
End Class
