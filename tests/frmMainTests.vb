' Each job of frmMain, through the real form shown as the program shows it.
Public Class frmMainTests
    Implements IDisposable

    Private ReadOnly form As New frmMain()
    ''' <summary>
    ''' Clock readings taken just before and just after the form is shown, so the time the form
    ''' fills in at startup must equal one of them.
    ''' </summary>
    Private ReadOnly shownAt, shownBy As String

    Public Sub New()
        ' Reading the clock on both sides of Show still matches if the second ticks over while the
        ' form loads.
        shownAt = TimeString()
        form.Show()
        shownBy = TimeString()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Box(name As String) As Control
        ' Find searches nested containers too, and indexing the result fails at once if no control
        ' has that name.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Pick(day As Date)
        ' Each test reads the text boxes right after this assignment, so the conversion must
        ' already have run when Value is set.
        CType(Box("DTPicker1"), DateTimePicker).Value = day
    End Sub

    Private Sub AssertDate(julianNumber As String, dayOfYear As String, dayName As String, starDate As String)
        Assert.Equal(julianNumber, Box("txt_JulianNumber").Text)
        Assert.Equal(dayOfYear, Box("txt_DayofYear").Text)
        Assert.Equal(dayName, Box("txt_DayName").Text)
        Assert.Equal(starDate, Box("txt_StarDate").Text)
    End Sub

    ' Earth Time holds one of the two times read around the action, with Seconds and Minutes from it.
    Private Sub AssertTimeNow(timeBefore As String, timeAfter As String)
        Dim time = Box("txt_Time").Text
        Assert.True(time = timeBefore OrElse time = timeAfter, time)
        ' For "13:41:56", TotalSeconds is 49316 and TotalMinutes is 821.93, which is floored to
        ' 821.
        Dim span = TimeSpan.Parse(time)
        Assert.Equal(CStr(span.TotalSeconds), Box("txt_JSeconds").Text)
        Assert.Equal(CStr(Math.Floor(span.TotalMinutes)), Box("txt_JMinutes").Text)
    End Sub

    <Fact>
    Public Sub StartFillsTodayAndTheTimeNow()
        Dim today = CType(Box("DTPicker1"), DateTimePicker).Value.Date
        Assert.Equal(Date.Today, today)
        ' Counts whole days since 1 January of year 1, plus one so that day is 1. For example, 1
        ' January 2001 is 730485 days later, giving 730486.
        Dim julianNumber = CStr(today.Ticks \ TimeSpan.TicksPerDay + 1)
        Dim dayOfYear = today.DayOfYear.ToString("000")
        ' The star date splits the day number before its last three digits and appends the day of
        ' year. For example, 738000 and 210 give "738-000-210".
        AssertDate(julianNumber, dayOfYear, today.DayOfWeek.ToString(),
                   julianNumber.Substring(0, julianNumber.Length - 3) + "-" + julianNumber.Substring(julianNumber.Length - 3) + "-" + dayOfYear)
        AssertTimeNow(shownAt, shownBy)
    End Sub

    <Fact>
    Public Sub PickedDateIsConverted()
        Pick(New Date(2021, 7, 29, 13, 41, 56))
        AssertDate("738000", "210", "Thursday", "738-000-210")
        Pick(New Date(2001, 1, 3, 13, 41, 56))
        AssertDate("730488", "003", "Wednesday", "730-488-003")
    End Sub

    ' Whole calendar days count, whatever the time of day, on both sides of 1 January 2001.
    <Fact>
    Public Sub DatesAroundTheEpochKeepTheirOwnNumbers()
        ' Every picked date carries an afternoon time, so a time of day must not change the day
        ' number.
        Pick(New Date(2000, 12, 30, 13, 41, 56))
        Assert.Equal("730484", Box("txt_JulianNumber").Text)
        Pick(New Date(2000, 12, 31, 13, 41, 56))
        AssertDate("730485", "366", "Sunday", "730-485-366")
        Pick(New Date(2001, 1, 1, 13, 41, 56))
        AssertDate("730486", "001", "Monday", "730-486-001")
        Pick(New Date(2001, 1, 2, 13, 41, 56))
        Assert.Equal("730487", Box("txt_JulianNumber").Text)
    End Sub

    <Fact>
    Public Sub TypedTimeIsConvertedAndNoTimeLeavesBlanks()
        Box("txt_Time").Text = "13:41:56"
        Assert.Equal("49316", Box("txt_JSeconds").Text)
        Assert.Equal("821", Box("txt_JMinutes").Text)
        ' Text that does not parse as a time leaves both boxes empty.
        Box("txt_Time").Text = "no time"
        Assert.Equal("", Box("txt_JSeconds").Text)
        Assert.Equal("", Box("txt_JMinutes").Text)
    End Sub

    <Fact>
    Public Sub TimeNowButtonPutsTheTimeNowBack()
        ' A time other than now is typed first, so the click's effect can be seen.
        Box("txt_Time").Text = "01:02:03"
        Dim clickedAt = TimeString()
        CType(Box("btn_TimeNow"), Button).PerformClick()
        AssertTimeNow(clickedAt, TimeString())
    End Sub
End Class
