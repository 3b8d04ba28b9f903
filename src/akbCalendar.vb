''' <summary>
''' A form that picks one of five controls by a random reel and then celebrates it. Timer2 writes a
''' random index from 0 to 4 into kari's text, and Timer1 scrolls ma0 to ma4 downward as a cycle
''' inside waku0 until the control matching that index comes up. Timer1 then hands off to Timer3,
''' which enlarges the chosen control, plays one of nine mp3 files through MCI, recolours the form
''' and starts Timer4 to blink the hika panels. kari's text is the shared state: Timer1 and Timer3
''' both read it, and Timer3 uses it to find the control Timer1 made visible. Separately, load
''' writes the date into kotoba2, Timer5 writes the time into kotoba3, and Timer6 bounces kotoba3
''' around the top of the form.
''' </summary>
Public Class akbCalendar
    ''' <summary>
    ''' The ANSI MCI command-string function; each call here passes an empty buffer with zero
    ''' length, so no reply text comes back, and its returned integer is discarded.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" ( _
       ByVal lpstrCommand As String, _
       ByVal lpstrReturnString As String, _
       ByVal uReturnLength As Integer, _
       ByVal hwndCallback As Integer) _
   As Integer

    ''' <summary>
    ''' Pixels added to the Top of all five reel controls per Timer1 tick, so they move down in
    ''' lockstep.
    ''' </summary>
    Dim scrollStep As Integer = 3
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim i As Integer
        ma0.Top += scrollStep
        ma1.Top += scrollStep
        ma2.Top += scrollStep
        ma3.Top += scrollStep
        ma4.Top += scrollStep


        ' A control that has dropped below waku0's bottom edge is placed one ma4-height above ma4,
        ' so the five stay stacked as a loop; for example, ma4.Top 100 and Height 80 put ma0 at
        ' Top 20.
        If ma0.Top > waku0.Top + waku0.Height Then
            ma0.Top = ma4.Top - ma4.Height
            ' The reveal pairs the wrapping control with the next index: ma0 wrapping with kari 1
            ' shows ma1, ma1 with 2 shows ma2, and so on. The control made visible must be the one
            ' Timer3 looks up from kari, or Timer3 would enlarge a hidden control.
            If Val(kari.Text) = 1 Then
                For i = 0 To 4
                    ' The lookup is by Name in the form's own Controls collection, so each maN
                    ' must sit directly on the form.
                    Controls("ma" & i).Visible = False
                Next
                mas0.Visible = False
                mas1.Visible = False
                ma1.Visible = True

                ' Scrolling stops before Timer3 starts, so the reel never moves while the chosen
                ' control grows.
                Timer1.Enabled = False
                Timer3.Enabled = True
            End If
        End If


        If ma1.Top > waku0.Top + waku0.Height Then
            ma1.Top = ma0.Top - ma0.Height
            If Val(kari.Text) = 2 Then
                For i = 0 To 4
                    Controls("ma" & i).Visible = False
                Next
                mas0.Visible = False
                mas1.Visible = False
                ma2.Visible = True
                Timer1.Enabled = False
                Timer3.Enabled = True
            End If
        End If
        If ma2.Top > waku0.Top + waku0.Height Then
            ma2.Top = ma1.Top - ma1.Height
            If Val(kari.Text) = 3 Then
                For i = 0 To 4
                    Controls("ma" & i).Visible = False
                Next
                mas0.Visible = False
                mas1.Visible = False
                ma3.Visible = True
                Timer1.Enabled = False
                Timer3.Enabled = True
            End If
        End If


        If ma3.Top > waku0.Top + waku0.Height Then
            ma3.Top = ma2.Top - ma2.Height
            If Val(kari.Text) = 4 Then
                For i = 0 To 4
                    Controls("ma" & i).Visible = False
                Next
                mas0.Visible = False
                mas1.Visible = False
                ma4.Visible = True
                Timer1.Enabled = False
                Timer3.Enabled = True
            End If
        End If


        ' ma4 closes the cycle: it restacks above ma3 and pairs with index 0, showing ma0.
        If ma4.Top > waku0.Top + waku0.Height Then
            ma4.Top = ma3.Top - ma3.Height
            If Val(kari.Text) = 0 Then
                For i = 0 To 4
                    Controls("ma" & i).Visible = False
                Next
                mas0.Visible = False
                mas1.Visible = False
                ma0.Visible = True
                Timer1.Enabled = False
                Timer3.Enabled = True
            End If

        End If

    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Rnd returns a value in [0, 1), so Int(5 * Rnd()) is 0 to 4; Rnd 0.93 gives 4.65, then 4.
        ' The timer turns itself off, so one pick is made per enable.
        Randomize()
        kari.Text = Int(5 * Rnd())
        Timer2.Enabled = False
    End Sub


    Private Sub marina_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The month and day are zero-padded two-digit fields; the third month's fifth day gives 03
        ' and 05.
        kotoba2.Text = Now.ToString("yyyy年MM月dd日")
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim i As Integer
        Dim rd As Integer
        ' Each tick adds 2 to the width and height and moves the control 1 up and 1 left, so it
        ' grows evenly about its centre.
        Controls("ma" & Val(kari.Text)).Height += 2
        Controls("ma" & Val(kari.Text)).Top -= 1
        Controls("ma" & Val(kari.Text)).Width += 2
        Controls("ma" & Val(kari.Text)).Left -= 1
        ' Growth ends once the height passes half the form height; a 600-pixel form stops at the
        ' first height above 300. Int(9 * Rnd()) then picks one of the nine cases, 0 to 8.
        If Controls("ma" & Val(kari.Text)).Height > Me.Height / 2 Then
            Timer3.Enabled = False
            Randomize()
            rd = Int(9 * Rnd())
            Select Case rd
                Case Is = 0

                    ' MCI opens the file under an alias and then plays it by that alias. Each case
                    ' has its own alias, MySound21 to MySound29. The quotes around the path keep
                    ' names with spaces, like the one in case 4, as one argument. Play without
                    ' wait returns at once, so the code below runs while the sound continues.
                    Dim str As String = String.Format("open ""{0}"" alias MySound21", Application.StartupPath & "\aitakatta2.mp3")
                    Dim res As String = ""
                    mciSendString(str, res, 0, 0)
                    str = "play MySound21"
                    res = ""
                    mciSendString(str, res, 0, 0)

                    Me.BackColor = Color.Lime
                Case Is = 1
                    Dim str As String = String.Format("open ""{0}"" alias MySound22", Application.StartupPath & "\everyday2.mp3")
                    Dim res As String = ""

                    mciSendString(str, res, 0, 0)
                    str = "play MySound22"
                    res = ""
                    mciSendString(str, res, 0, 0)

                    Me.BackColor = Color.LightPink
                Case Is = 2
                    Dim str As String = String.Format("open ""{0}"" alias MySound23", Application.StartupPath & "\flying2.mp3")
                    Dim res As String = ""
                    mciSendString(str, res, 0, 0)
                    str = "play MySound23"
                    res = ""
                    mciSendString(str, res, 0, 0)
                    Me.BackColor = Color.LightCoral
                Case Is = 3
                    Dim str As String = String.Format("open ""{0}"" alias MySound24", Application.StartupPath & "\heavy3.mp3")
                    Dim res As String = ""
                    mciSendString(str, res, 0, 0)
                    str = "play MySound24"
                    res = ""
                    mciSendString(str, res, 0, 0)
                    Me.BackColor = Color.LightBlue
                Case Is = 4
                    Dim str As String = String.Format("open ""{0}"" alias MySound25", Application.StartupPath & "\sounds good2.mp3")
                    Dim res As String = ""
                    mciSendString(str, res, 0, 0)
                    str = "play MySound25"
                    res = ""
                    mciSendString(str, res, 0, 0)
                    Me.BackColor = Color.WhiteSmoke
                Case Is = 5
                    Dim str As String = String.Format("open ""{0}"" alias MySound26", Application.StartupPath & "\give.mp3")
                    Dim res As String = ""
                    mciSendString(str, res, 0, 0)
                    str = "play MySound26"
                    res = ""
                    mciSendString(str, res, 0, 0)
                    Me.BackColor = Color.DarkBlue
                Case Is = 6
                    Dim str As String = String.Format("open ""{0}"" alias MySound27", Application.StartupPath & "\pony.mp3")
                    Dim res As String = ""
                    mciSendString(str, res, 0, 0)
                    str = "play MySound27"
                    res = ""
                    mciSendString(str, res, 0, 0)
                    Me.BackColor = Color.MistyRose
                Case Is = 7
                    Dim str As String = String.Format("open ""{0}"" alias MySound28", Application.StartupPath & "\namida.mp3")
                    Dim res As String = ""
                    mciSendString(str, res, 0, 0)
                    str = "play MySound28"
                    res = ""
                    mciSendString(str, res, 0, 0)
                    Me.BackColor = Color.DarkSeaGreen
                Case Is = 8
                    Dim str As String = String.Format("open ""{0}"" alias MySound29", Application.StartupPath & "\Heavyrotation.mp3")
                    Dim res As String = ""
                    mciSendString(str, res, 0, 0)
                    str = "play MySound29"
                    res = ""
                    mciSendString(str, res, 0, 0)
                    Me.BackColor = Color.Turquoise
            End Select
            ' kotoba0 to kotoba3 are found by name the same way as the ma controls.
            For i = 0 To 3
                Controls("kotoba" & i).Visible = True
            Next


            ' Nothing here turns Timer4 off again, so once started the panels keep blinking.
            Timer4.Enabled = True

        End If


    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        hika0.Visible = True
        hika1.Visible = True
        hika2.Visible = True
        hika3.Visible = True
        hika4.Visible = True
        hika5.Visible = True
        hika6.Visible = True
        hika7.Visible = True
        hika8.Visible = True
        hika9.Visible = True
        hika10.Visible = True
        hika11.Visible = True
        ' Only hika0's colour decides the even-numbered group's next colour. The group alternates
        ' yellow and magenta, and any colour other than yellow, as on the first tick, moves it to
        ' yellow.
        If hika0.BackColor = Color.Yellow Then
            hika0.BackColor = Color.Magenta
            hika2.BackColor = Color.Magenta
            hika4.BackColor = Color.Magenta
            hika6.BackColor = Color.Magenta
            hika8.BackColor = Color.Magenta
            hika10.BackColor = Color.Magenta

        Else
            hika0.BackColor = Color.Yellow
            hika2.BackColor = Color.Yellow
            hika4.BackColor = Color.Yellow
            hika6.BackColor = Color.Yellow
            hika8.BackColor = Color.Yellow
            hika10.BackColor = Color.Yellow

        End If
        ' The odd-numbered group follows hika1 the same way, alternating aqua and green.
        If hika1.BackColor = Color.Aqua Then
            hika1.BackColor = Color.Green
            hika3.BackColor = Color.Green
            hika5.BackColor = Color.Green
            hika7.BackColor = Color.Green
            hika9.BackColor = Color.Green
            hika11.BackColor = Color.Green

        Else
            hika1.BackColor = Color.Aqua
            hika3.BackColor = Color.Aqua
            hika5.BackColor = Color.Aqua
            hika7.BackColor = Color.Aqua
            hika9.BackColor = Color.Aqua
            hika11.BackColor = Color.Aqua

        End If

    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        ' TimeOfDay is a Date holding only the time, and assigning it to Text converts it with the
        ' current culture's time format.
        kotoba3.Text = TimeOfDay

    End Sub
    ''' <summary>
    ''' The clock's step per Timer6 tick, across and down.
    ''' </summary>
    Dim clockStepX As Integer = 3
    Dim clockStepY As Integer = 3
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        kotoba3.Left = kotoba3.Left + clockStepX
        kotoba3.Top = kotoba3.Top + clockStepY

        ' The label is held within the form width and the top quarter of its height; an 800-high
        ' form caps Top at 200 minus the label height. Because the tests are an ElseIf chain, one
        ' direction flips per tick, and a vertical flip waits for a tick when neither horizontal
        ' test holds.
        If kotoba3.Left >= Me.Width - kotoba3.Width Then
            clockStepX = -clockStepX
        ElseIf kotoba3.Left <= 0 Then
            clockStepX = -clockStepX
        ElseIf kotoba3.Top >= Me.Height / 4 - kotoba3.Height Then
            clockStepY = -clockStepY
        ElseIf kotoba3.Top <= 0 Then
            clockStepY = -clockStepY

        End If


    End Sub
End Class
