' Reloj1's jobs, through Form1 as the program shows it: its designer's controls, found by name,
' and its own handlers, run by clicks and by the timer's ticks in the message loop.
Public Class Form1Tests
    Implements IDisposable

    Private form As Form1

    Private Sub Open()
        form = New Form1()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    ' Runs the message loop, timer ticks included, for the given time.
    Private Sub Pump(milliseconds As Integer)
        Dim ends As Date = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < ends
    End Sub

    ' A dispatch time the given minutes from now, kept within today so that no case crosses midnight.
    Private Shared Function DispatchTime(offsetMinutes As Integer) As String
        Dim time As Date = Date.Now.AddMinutes(offsetMinutes)
        If time.Date < Date.Today Then time = Date.Today
        If time.Date > Date.Today Then time = Date.Today.AddMinutes(24 * 60 - 1)
        Return time.ToString("HH:mm")
    End Function

    ' The whole minutes between the dispatch time and the clock at a moment, seconds dropped.
    Private Shared Function Minutes(dispatch As String, moment As Date) As String
        Dim clock As New TimeSpan(moment.Hour, moment.Minute, moment.Second)
        Return CStr(Math.Floor(Math.Abs((clock - CDate(dispatch).TimeOfDay).TotalMinutes)))
    End Function

    ' Types the dispatch time, presses INICIAR and lets the timer tick; the count then shows the
    ' minutes from that time as of a moment between the two clock readings, so either is taken.
    Private Sub StartAndTick(dispatch As String)
        Find(Of TextBox)("TXTRESTA").Text = dispatch
        Dim before As Date = Date.Now
        Find(Of Button)("Button1").PerformClick()
        Pump(500)
        Dim after As Date = Date.Now
        Assert.Contains(Find(Of Label)("LBTIEMPOS1").Text, {Minutes(dispatch, before), Minutes(dispatch, after)})
    End Sub

    <Fact>
    Public Sub StartShowsTheCurrentTimeWithTheCountOff()
        Dim before As Date = Date.Now
        Open()
        Dim after As Date = Date.Now
        Dim shown As TimeSpan = CDate(Find(Of Label)("LBACTUAL").Text).TimeOfDay
        Assert.InRange(shown, New TimeSpan(before.Hour, before.Minute, before.Second), after.TimeOfDay)

        Find(Of TextBox)("TXTRESTA").Text = DispatchTime(-95)
        Pump(500)
        Assert.Equal("0", Find(Of Label)("LBTIEMPOS1").Text)
    End Sub

    <Theory>
    <InlineData(-95)>
    <InlineData(95)>
    Public Sub IniciarCountsTheMinutesFromTheDispatchTime(offsetMinutes As Integer)
        Open()
        Dim dispatch As String = DispatchTime(offsetMinutes)
        StartAndTick(dispatch)
        Assert.False(Find(Of Button)("Button1").Visible)
        Assert.True(Find(Of Button)("Button2").Visible)
    End Sub

    <Fact>
    Public Sub DetenerStopsTheCountAndResetsIt()
        Open()
        Dim dispatch As String = DispatchTime(-95)
        StartAndTick(dispatch)
        Find(Of Button)("Button2").PerformClick()
        Assert.Equal("0", Find(Of Label)("LBTIEMPOS1").Text)
        Assert.False(Find(Of Button)("Button2").Visible)
        Assert.True(Find(Of Button)("Button1").Visible)
        Pump(500)
        Assert.Equal("0", Find(Of Label)("LBTIEMPOS1").Text)
    End Sub

    ' A dispatch time that is not a time, such as one partly typed, is not counted from midnight.
    <Fact>
    Public Sub ADispatchTimeThatIsNoTimeLeavesTheCount()
        Open()
        Find(Of TextBox)("TXTRESTA").Text = "18:"
        Find(Of Button)("Button1").PerformClick()
        Pump(500)
        Assert.Equal("0", Find(Of Label)("LBTIEMPOS1").Text)
    End Sub
End Class
