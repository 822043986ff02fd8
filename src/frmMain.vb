Public Class frmMain
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DTPicker1.Value = Now()
        txt_Time.Text = TimeString()
    End Sub


    Private Sub DTPicker1_ValueChanged(sender As Object, e As EventArgs) Handles DTPicker1.ValueChanged
        Dim StarDateFrom As New DateTime(2001, 1, 1)
        Dim myDaysStr = DTPicker1.Value.Date.Subtract(StarDateFrom).ToString
        Try
            ' The span between the picked date and StarDateFrom is whole calendar days, so its text
            ' reads "d.00:00:00" and the part before the first dot is the days, negative before
            ' the epoch. For example, "2.00:00:00" gives 2 + 730486 = 730488. On the epoch day the
            ' text has no such prefix, the number conversion throws and the epoch's number is shown.
            txt_JulianNumber.Text = Strings.Left(myDaysStr, InStr(myDaysStr, ".") - 1) + 730486
        Catch
            txt_JulianNumber.Text = "730486"
        End Try


        txt_DayofYear.Text = Strings.Right("00" + CStr(DTPicker1.Value.DayOfYear), 3)
        Select Case DTPicker1.Value.DayOfWeek
            Case DayOfWeek.Sunday
                txt_DayName.Text = "Sunday"
            Case DayOfWeek.Monday
                txt_DayName.Text = "Monday"
            Case DayOfWeek.Tuesday
                txt_DayName.Text = "Tuesday"
            Case DayOfWeek.Wednesday
                txt_DayName.Text = "Wednesday"
            Case DayOfWeek.Thursday
                txt_DayName.Text = "Thursday"
            Case DayOfWeek.Friday
                txt_DayName.Text = "Friday"
            Case DayOfWeek.Saturday
                txt_DayName.Text = "Saturday"
        End Select

        Dim myDays3Last = Strings.Right(txt_JulianNumber.Text, 3)
        ' Everything except the last three digits, e.g. 730488 gives "730" and "488", so the star
        ' date is "730-488-003".
        Dim myDaysfirst = StrReverse(Strings.Right(StrReverse(txt_JulianNumber.Text), Len(txt_JulianNumber.Text) - 3))

        txt_StarDate.Text = myDaysfirst + "-" + myDays3Last + "-" + txt_DayofYear.Text

    End Sub


    Private Sub txt_Time_TextChanged(sender As Object, e As EventArgs) Handles txt_Time.TextChanged
        ' Cleared first so that unparsable time text leaves both boxes blank, not stale.
        txt_JSeconds.Text = ""
        txt_JMinutes.Text = ""
        Try
            ' For example, "13:41:56" gives 46800 + 2460 + 56 = 49316.
            txt_JSeconds.Text = (DateAndTime.Hour(txt_Time.Text) * 3600) + (DateAndTime.Minute(txt_Time.Text) * 60) + (DateAndTime.Second(txt_Time.Text))
            txt_JMinutes.Text = (DateAndTime.Hour(txt_Time.Text) * 60) + (DateAndTime.Minute(txt_Time.Text))
        Catch
        End Try
    End Sub

    Private Sub btn_TimeNow_Click(sender As Object, e As EventArgs) Handles btn_TimeNow.Click
        txt_Time.Text = TimeString()
    End Sub

End Class
