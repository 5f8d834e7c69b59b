''' <summary>
''' ag holds the week as year, " KW" and a two-digit week number.
''' </summary>
Public Class KW
  Public ag As String
  Public Sub New(newDate As Date)
    ausgabe(newDate)
  End Sub
  ''' <summary>
  ''' Returns the year followed by a two-digit week. Dates from Monday of next year's week 1 count
  ''' as week 01 of next year, dates before Monday of this year's week 1 as last year's last week.
  ''' </summary>
  Public Function DateToWeek(dDate As Date) As String
    Dim dWoche1 As Date = CalendarWeek(1, dDate.Year)
    Dim dWoche1Folgejahr As Date = CalendarWeek(1, dDate.Year + 1)
    If dDate >= dWoche1Folgejahr Then
      DateToWeek = (dDate.Year + 1) & "01"
    ElseIf dDate < dWoche1 Then
      DateToWeek = (dDate.Year - 1) & Format(dDate.Subtract(CalendarWeek(1, dDate.Year - 1)).Days \ 7 + 1, "00")
    Else
      DateToWeek = dDate.Year & Format(dDate.Subtract(dWoche1).Days \ 7 + 1, "00")
    End If
  End Function
  Public Function CalendarWeek(nWeek As Integer, nYear As Integer) As Date
    Dim dd As New Date(nYear, 1, 4)
    Dim wd As Integer = (CInt(dd.DayOfWeek) + 6) Mod 7 + 1
    CalendarWeek = dd.AddDays(1 - wd).AddDays((nWeek - 1) * 7)
  End Function
  Public Sub ausgabe(newDate As Date)
    Dim s As String = Me.DateToWeek(newDate)
    Me.ag = s.Remove(4, 2) & " KW" & s.Substring(4, 2)
  End Sub
End Class
