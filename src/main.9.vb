' On each timer tick, copies the current local date and time into the rtc_ controls, but only
' while rtc_pc_sync is checked.
Partial Public Class main
    Inherits System.Windows.Forms.Form

    Public Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        If rtc_pc_sync.Checked = True Then

            ' One reading of the clock, so every field tells the same instant.
            Dim jetzt As Date = Now
            rtc_jahr.Value = jetzt.Year
            ' With Monday as the first day, DatePart returns 1 for Monday through 7 for Sunday, so
            ' subtracting 1 gives list indexes 0 to 6 (Sunday: 7 − 1 = 6).
            rtc_wochentag.SelectedIndex = DatePart(DateInterval.Weekday, jetzt, _
                            FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1) - 1

            rtc_monat.Value = jetzt.Month
            rtc_tag.Value = jetzt.Day

            ' The week arguments don't change the hour, minute or second results.
            rtc_stunden.Value = DatePart(DateInterval.Hour, jetzt, _
                            FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

            rtc_minuten.Value = DatePart(DateInterval.Minute, jetzt, _
                                FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)

            rtc_sekunden.Value = DatePart(DateInterval.Second, jetzt, _
                                FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        End If
    End Sub

End Class
