''' <summary>
''' Runs one timed colouring round. The player picks a colour in lb_Blocks, which sets exactly one
''' of the Case flags and shows that colour in Block_Brush. Each block's Click handler checks its
''' own colour's flag, then either colours the block or opens Try_Again. Each correct click raises
''' Correct and starts CorrectTimer, whose next tick decides whether the round is finished.
''' WorkTimer, started on Load, counts CountDown down once a second and ends the round at zero. Both
''' endings play a sound, show a notice form for three seconds, then open another form and close
''' this one.
''' </summary>
Public Class Work_Site_1

    ''' <summary>
    ''' Seconds left in the round. Each WorkTimer tick shows this value and then subtracts one. With
    ''' the 1000 ms interval the label reads 300, 299 and so on, and the count reaches 0 on the
    ''' 301st tick, about five minutes after Load.
    ''' </summary>
    Dim CountDown As Integer = 300

    ''' <summary>
    ''' After any colour row is chosen, exactly one of these flags is true. All of them start False,
    ''' so clicking any block before a colour is picked opens Try_Again.
    ''' </summary>
    Dim CaseRed As Boolean = False
    Dim CaseGreen As Boolean = False
    Dim CaseGrey As Boolean = False
    Dim CaseYellow As Boolean = False
    Dim CaseBlue As Boolean = False
    Dim CasePurple As Boolean = False

    ''' <summary>
    ''' Starts at 1, not 0, and each correct click adds one. The site has 19 colourable blocks: 6
    ''' yellow, 5 red, 4 purple, 3 blue and 1 green. Colouring all of them once brings Correct to
    ''' 20, the value CorrectTimer_Tick treats as completion.
    ''' </summary>
    Dim Correct As Integer = 1

    ''' <summary>
    ''' Index 0 is the "Blocks" heading row and has no Case. Selecting it, or clearing the selection
    ''' (index -1), leaves the previous flags and brush image as they were.
    ''' </summary>
    Private Sub lb_Blocks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Blocks.SelectedIndexChanged
        ' The cases follow the Items order set in the designer: Red, Green, Grey, Yellow, Blue and
        ' Purple at indexes 1 to 6. Reordering or inserting list items changes which colour each
        ' index selects.
        Select Case lb_Blocks.SelectedIndex
            Case 1
                Block_Brush.BackgroundImage = My.Resources.Block_Red_Colored
                ' Play in Background mode returns at once. A later Play call, such as the hammer
                ' on a block click, replaces this sound rather than mixing with it.
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                ' Every branch writes all six flags, so the previous colour's flag never stays
                ' true alongside the new one.
                CaseRed = True
                CaseGreen = False
                CaseGrey = False
                CaseYellow = False
                CaseBlue = False
                CasePurple = False
            Case 2
                Block_Brush.BackgroundImage = My.Resources.Block_Green_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                CaseRed = False
                CaseGreen = True
                CaseGrey = False
                CaseYellow = False
                CaseBlue = False
                CasePurple = False
            Case 3
                Block_Brush.BackgroundImage = My.Resources.Block_Grey_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                CaseRed = False
                CaseGreen = False
                CaseGrey = True
                CaseYellow = False
                CaseBlue = False
                CasePurple = False
            Case 4
                Block_Brush.BackgroundImage = My.Resources.Block_Yellow_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                CaseRed = False
                CaseGreen = False
                CaseGrey = False
                CaseYellow = True
                CaseBlue = False
                CasePurple = False
            Case 5
                Block_Brush.BackgroundImage = My.Resources.Block_Blue_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                CaseRed = False
                CaseGreen = False
                CaseGrey = False
                CaseYellow = False
                CaseBlue = True
                CasePurple = False
            Case 6
                Block_Brush.BackgroundImage = My.Resources.Block_Purple_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                CaseRed = False
                CaseGreen = False
                CaseGrey = False
                CaseYellow = False
                CaseBlue = False
                CasePurple = True
        End Select
    End Sub

    ''' <summary>
    ''' Every block handler below follows this pattern, and only the flag for the block's own colour
    ''' counts. On a match it swaps in the coloured image, disables the block so that it counts
    ''' once, plays the hammer sound, adds one to Correct and starts CorrectTimer. Any other flag,
    ''' or no colour chosen yet, shows Try_Again and changes nothing else.
    ''' </summary>
    Private Sub pb_Yellow_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_1.Click
        If CaseYellow = True Then
            pb_Yellow_1.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            ' The completion check is not done here. It runs in CorrectTimer_Tick after this
            ' handler returns, and by then Correct already holds the new count.
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Yellow_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_2.Click
        If CaseYellow = True Then
            pb_Yellow_2.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Yellow_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_3.Click
        If CaseYellow = True Then
            pb_Yellow_3.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Yellow_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_4.Click
        If CaseYellow = True Then
            pb_Yellow_4.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Yellow_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_5.Click
        If CaseYellow = True Then
            pb_Yellow_5.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Yellow_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_6.Click
        If CaseYellow = True Then
            pb_Yellow_6.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_6.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Green has only this one block, so it contributes a single point toward the 20.
    ''' </summary>
    Private Sub pb_Green_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_1.Click
        If CaseGreen = True Then
            pb_Green_1.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_1.Click
        If CaseBlue = True Then
            pb_Blue_1.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_2.Click
        If CaseBlue = True Then
            pb_Blue_2.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_3.Click
        If CaseBlue = True Then
            pb_Blue_3.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Purple_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_1.Click
        If CasePurple = True Then
            pb_Purple_1.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Purple_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_2.Click
        If CasePurple = True Then
            pb_Purple_2.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Purple_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_3.Click
        If CasePurple = True Then
            pb_Purple_3.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Purple_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_4.Click
        If CasePurple = True Then
            pb_Purple_4.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Red has five blocks, pb_Red_1 to pb_Red_5, all checking CaseRed.
    ''' </summary>
    Private Sub pb_Red_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_1.Click
        If CaseRed = True Then
            pb_Red_1.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Red_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_2.Click
        If CaseRed = True Then
            pb_Red_2.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Red_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_3.Click
        If CaseRed = True Then
            pb_Red_3.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Red_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_4.Click
        If CaseRed = True Then
            pb_Red_4.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Red_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_5.Click
        If CaseRed = True Then
            pb_Red_5.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else : Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Runs once after each correct click, because every branch ends by stopping this timer. For
    ''' Correct from 1 to 19 the round simply continues. Example: the 19th correct click raises
    ''' Correct from 19 to 20, and this tick then takes the completion branch.
    ''' </summary>
    Private Sub CorrectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorrectTimer.Tick
        Select Case Correct
            ' Cases 1 to 19 assign Correct its own value, so the stop is the only effect until the
            ' count reaches 20.
            Case 1
                Correct = 1
                CorrectTimer.Stop()
            Case 2
                Correct = 2
                CorrectTimer.Stop()
            Case 3
                Correct = 3
                CorrectTimer.Stop()
            Case 4
                Correct = 4
                CorrectTimer.Stop()
            Case 5
                Correct = 5
                CorrectTimer.Stop()
            Case 6
                Correct = 6
                CorrectTimer.Stop()
            Case 7
                Correct = 7
                CorrectTimer.Stop()
            Case 8
                Correct = 8
                CorrectTimer.Stop()
            Case 9
                Correct = 9
                CorrectTimer.Stop()
            Case 10
                Correct = 10
                CorrectTimer.Stop()
            Case 11
                Correct = 11
                CorrectTimer.Stop()
            Case 12
                Correct = 12
                CorrectTimer.Stop()
            Case 13
                Correct = 13
                CorrectTimer.Stop()
            Case 14
                Correct = 14
                CorrectTimer.Stop()
            Case 15
                Correct = 15
                CorrectTimer.Stop()
            Case 16
                Correct = 16
                CorrectTimer.Stop()
            Case 17
                Correct = 17
                CorrectTimer.Stop()
            Case 18
                Correct = 18
                CorrectTimer.Stop()
            Case 19
                Correct = 19
                CorrectTimer.Stop()
            Case 20
                ' Resetting to 19 means any later tick lands in a plain stopping branch instead of
                ' repeating this sequence.
                Correct = 19
                ' Stopping WorkTimer freezes the countdown, so the time-up branch of
                ' WorkTimer_Tick does not also run for this round.
                WorkTimer.Stop()
                CorrectTimer.Stop()
                My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
                Job_Completed.Show()
                ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
                My.Application.DoEvents()
                ' Sleep blocks the UI thread for 3000 ms while Job_Completed is shown. No other
                ' event on this form, including timer ticks and clicks, is handled until it
                ' returns.
                Threading.Thread.Sleep(3000)
                Job_Completed.Close()
                Work_Order_2.Show()
                ' CountDown, Correct and the flags are set only by their initializers. Once this
                ' instance closes, another round needs a freshly created Work_Site_1.
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' The value is displayed before it is decremented, so the label shows the second just begun.
    ''' The text is plain seconds such as "300" or "45". The "00:00" pattern from the designer
    ''' appears only at the start and again at zero.
    ''' </summary>
    Private Sub WorkTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkTimer.Tick
        lbl_Time.Text = CountDown.ToString
        ' Zero is tested before subtracting, so CountDown never goes below 0.
        If CountDown = 0 Then
            ' Disabling WorkTimer before the three-second wait prevents further ticks from
            ' repeating this branch.
            WorkTimer.Enabled = False
            lbl_Time.Text = "00:00"
            My.Computer.Audio.Play(My.Resources.game_over, AudioPlayMode.Background)
            Times_Up.Show()
            ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
            My.Application.DoEvents()
            ' The same blocking wait as the completion path: the form does not respond while
            ' Times_Up is shown.
            Threading.Thread.Sleep(3000)
            Times_Up.Close()
            Form1.Show()
            Me.Close()
        Else
            CountDown -= 1
        End If
    End Sub

    Private Sub Work_Site_1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The countdown starts when the form loads, not on the first colour choice. Time spent
        ' before picking a colour counts toward the 300 seconds.
        WorkTimer.Start()
    End Sub

    Private Sub pb_Forklift_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Forklift.MouseEnter
        ' Hovering only plays a sound. The forklift has no Click handler, so it never affects
        ' Correct or the flags.
        My.Computer.Audio.Play(My.Resources.Forklift, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' btn_Main_Menu is a Label that acts as a button. Leaving this way resets nothing. Me.Close
    ''' disposes components, the container that holds both timers.
    ''' </summary>
    Private Sub btn_Main_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Main_Menu.Click
        Form1.Show()
        Me.Close()
    End Sub
End Class
