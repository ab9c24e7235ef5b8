' Stands in for PersianDate of the maker's FenletorLib library (no registry serves it): a date held both ways through the Persian calendar.
Imports System.Globalization

Namespace FenletorLib
    Public Class PersianDate
        Private Shared ReadOnly Calendar As New PersianCalendar

        Public Sub New()
            Me.New(Date.Today)
        End Sub

        Public Sub New(ByVal value As Date)
            GeorgianValue = value
        End Sub

        Public Property GeorgianValue As Date

        ''' <summary>The Gregorian date as yyyy/MM/dd.</summary>
        Public Property GeorgianStr As String
            Get
                Return GeorgianValue.ToString("yyyy/MM/dd", CultureInfo.InvariantCulture)
            End Get
            Set(ByVal value As String)
                GeorgianValue = Date.ParseExact(value, "yyyy/MM/dd", CultureInfo.InvariantCulture)
            End Set
        End Property

        ''' <summary>The Persian year; 0 for a date the Persian calendar does not reach (an empty date).</summary>
        Public ReadOnly Property Year As Integer
            Get
                If GeorgianValue < Calendar.MinSupportedDateTime Then Return 0
                Return Calendar.GetYear(GeorgianValue)
            End Get
        End Property

        ''' <summary>The date as text: Persian (isShamsi) or Gregorian, year/month/day joined by separator,
        ''' the year in two digits when noCentury, and the time appended when withTime.</summary>
        Public Function Value(ByVal isShamsi As Boolean, ByVal withTime As Boolean, ByVal noCentury As Boolean, ByVal separator As String) As String
            Dim y, m, d As Integer
            If Not isShamsi Then
                y = GeorgianValue.Year : m = GeorgianValue.Month : d = GeorgianValue.Day
            ElseIf Year = 0 Then
                Return String.Empty
            Else
                y = Calendar.GetYear(GeorgianValue) : m = Calendar.GetMonth(GeorgianValue) : d = Calendar.GetDayOfMonth(GeorgianValue)
            End If
            Dim s As String = If(noCentury, (y Mod 100).ToString("00"), y.ToString("0000")) & separator & m.ToString("00") & separator & d.ToString("00")
            If withTime Then s &= " " & GeorgianValue.ToString("HH:mm", CultureInfo.InvariantCulture)
            Return s
        End Function
    End Class
End Namespace
