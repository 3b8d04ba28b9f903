''' <summary>
''' Each test shows the real form and fires its timers, so the form's own Handles wiring runs the
''' handlers.
''' </summary>
Public Class akbCalendarTests
    ''' <summary>
    ''' Show raises the form's Load event before returning, so every test starts from the state Load
    ''' sets up. Each caller disposes the form through its Using block.
    ''' </summary>
    Private Shared Function Shown() As Global.akbCalendar.akbCalendar
        Dim form As New Global.akbCalendar.akbCalendar()
        form.Show()
        Return form
    End Function

    ''' <summary>Timer.OnTick is Protected; it raises Tick as the running timer would.</summary>
    Private Shared Sub Tick(ByVal timer As Timer)
        ' Reflection reaches the protected OnTick method. Invoking it raises Tick at once on the
        ' test thread, without waiting for the interval, and it does so even when the timer is
        ' disabled.
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(timer, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs Timer1 as the program does until it switches itself off.</summary>
    Private Shared Sub ScrollUntilStopped(ByVal form As Global.akbCalendar.akbCalendar)
        ' The 1000 ticks are only a cap, so a strip that never stops ends the loop instead of
        ' hanging. The caller then asserts that Timer1 is off.
        For n = 1 To 1000
            ' Enabled is checked before every tick because Tick still fires on a disabled timer,
            ' and further ticks would keep moving the pictures.
            If Not form.Timer1.Enabled Then Return
            Tick(form.Timer1)
        Next
    End Sub

    <Fact>
    Public Sub PickTakesOneOfTheFivePicturesOnce()
        Using form = Shown()
            ' A single Timer2 tick must write an index from 0 to 4 into kari and then switch
            ' Timer2 off.
            Tick(form.Timer2)
            Assert.InRange(CInt(form.kari.Text), 0, 4)
            Assert.False(form.Timer2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BeforeThePickTheStripOnlyScrollsAndWrapsAboveItsTop()
        Using form = Shown()
            ' Timer2 is never ticked here, so for all 300 ticks the strip must keep scrolling with
            ' no picture chosen.
            For n = 1 To 300
                Dim tops = Enumerable.Range(0, 5).Select(Function(k) form.Controls("ma" & k).Top).ToArray()
                Tick(form.Timer1)
                For k = 0 To 4
                    Dim picture = form.Controls("ma" & k)
                    ' A normal step moves a picture down 3 px, so a top of 100 becomes 103; any
                    ' other result is treated as a wrap.
                    If picture.Top <> tops(k) + 3 Then
                        ' Wrapped: it now sits just above the picture that was on top of the strip.
                        Dim above = form.Controls("ma" & (k + 4) Mod 5)
                        ' A wrap may only happen when the 3 px step would have carried the picture
                        ' below waku0's bottom.
                        Assert.True(tops(k) + 3 > form.waku0.Bottom)
                        ' (k + 4) Mod 5 is the picture before k in the cycle, so ma0 wraps to sit
                        ' directly above ma4.
                        Assert.Equal(above.Top - above.Height, picture.Top)
                    End If
                    Assert.True(picture.Top <= form.waku0.Bottom)
                    Assert.True(picture.Visible)
                Next
            Next
            Assert.True(form.Timer1.Enabled)
            Assert.False(form.Timer3.Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub TheStripStopsWithThePickedPictureInTheFrame(ByVal picked As Integer)
        Using form = Shown()
            ' Assigning kari directly chooses the picture without Timer2; the Integer is converted
            ' to text.
            form.kari.Text = picked
            ScrollUntilStopped(form)
            Assert.False(form.Timer1.Enabled)
            Assert.True(form.Timer3.Enabled)
            For k = 0 To 4
                Assert.Equal(k = picked, form.Controls("ma" & k).Visible)
            Next
            Assert.False(form.mas0.Visible)
            Assert.False(form.mas1.Visible)
            Dim picture = form.Controls("ma" & picked)
            ' Only the picture's centre has to lie inside the frame: a top of 90 with a height of
            ' 40 gives 110.
            Assert.InRange(picture.Top + picture.Height \ 2, form.waku0.Top, form.waku0.Bottom)
        End Using
    End Sub

    <Fact>
    Public Sub ThePickedPictureGrowsAboutItsCentreUntilTheRevealShows()
        Using form = Shown()
            form.kari.Text = "3"
            ScrollUntilStopped(form)
            Dim picture = form.ma3
            ' The centre uses integer division, so growth must keep it fixed to the pixel.
            Dim centre = New Point(picture.Left + picture.Width \ 2, picture.Top + picture.Height \ 2)
            For n = 1 To 1000
                If Not form.Timer3.Enabled Then Exit For
                Dim height = picture.Height
                Tick(form.Timer3)
                ' Each Timer3 tick adds exactly 2 px of height and moves the picture to keep its
                ' centre fixed.
                Assert.Equal(height + 2, picture.Height)
                Assert.Equal(centre, New Point(picture.Left + picture.Width \ 2, picture.Top + picture.Height \ 2))
            Next
            Assert.False(form.Timer3.Enabled)
            ' Growth ends once the picture is taller than half the form. The reveal then sets one
            ' of these back colours, shows all four kotoba labels and starts Timer4.
            Assert.True(picture.Height > form.Height / 2)
            Assert.Contains(form.BackColor, {Color.Lime, Color.LightPink, Color.LightCoral, Color.LightBlue, Color.WhiteSmoke, Color.DarkBlue, Color.MistyRose, Color.DarkSeaGreen, Color.Turquoise})
            For k = 0 To 3
                Assert.True(form.Controls("kotoba" & k).Visible)
            Next
            Assert.True(form.Timer4.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheDateIsTodayOnceLoaded()
        Using form = Shown()
            Assert.Equal(Now.ToString("yyyy年MM月dd日"), form.kotoba2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheClockShowsTheTimeOfDay()
        Using form = Shown()
            Tick(form.Timer5)
            ' CDate parses the clock's text as a time, which must trail the current time by no
            ' more than 2 seconds.
            Assert.InRange((Now.TimeOfDay - CDate(form.kotoba3.Text).TimeOfDay).TotalSeconds, 0, 2)
        End Using
    End Sub

    <Fact>
    Public Sub TheClockBouncesWithinTheTopQuarter()
        Using form = Shown()
            Dim clock = form.kotoba3
            Dim reachedRight = False, reachedBottom = False
            ' A turn can wait one tick when both edges are reached together: 6 px is two steps.
            For n = 1 To 1000
                Tick(form.Timer6)
                ' The 6 px margin allows for two steps past an edge before the clock turns back.
                Assert.InRange(clock.Left, -6, form.Width - clock.Width + 6)
                Assert.InRange(clock.Top, -6, form.Height / 4 - clock.Height + 6)
                ' These flags show that the clock actually reached both the right edge and the
                ' bottom limit, not just that it stayed in range.
                reachedRight = reachedRight Or clock.Left >= form.Width - clock.Width
                reachedBottom = reachedBottom Or clock.Top >= form.Height / 4 - clock.Height
            Next
            Assert.True(reachedRight And reachedBottom)
        End Using
    End Sub

    <Fact>
    Public Sub TheLightsShowAndEachGroupTurnsTogether()
        Using form = Shown()
            ' The first tick gives even lights Magenta and odd lights Green; the second switches
            ' them to Yellow and Aqua.
            For Each colours In {({Color.Magenta, Color.Green}), ({Color.Yellow, Color.Aqua})}
                Tick(form.Timer4)
                For k = 0 To 11
                    Assert.True(form.Controls("hika" & k).Visible)
                    Assert.Equal(colours(k Mod 2), form.Controls("hika" & k).BackColor)
                Next
            Next
        End Using
    End Sub
End Class
