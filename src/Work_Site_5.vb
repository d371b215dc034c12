Imports System.Threading

''' <summary>
''' Runs one timed building round. The player picks a colour in lb_Blocks, which sets exactly one
''' colour flag and updates the Block_Brush preview. Each coloured tile's click handler checks its
''' own colour's flag before recolouring the tile and adding to the shared Correct counter. A hit
''' also starts CorrectTimer, whose tick reads Correct and either just stops itself or, once every
''' tile has been counted, stops both timers and moves on to the completion forms. WorkTimer,
''' started on Load, counts CountDown down once a second and sends the player back to Form1 when it
''' reaches zero; both end paths, like the Main Menu label, close this form.
''' </summary>
Public Class Work_Site_5

    ''' <summary>
    ''' Seconds left in the round. WorkTimer has a 1000 ms interval and takes one off per tick, so
    ''' 180 gives roughly three minutes.
    ''' </summary>
    Private CountDown As Integer = 180

    ''' <summary>
    ''' Colour selection flags. The list handler sets exactly one of them to True for indices 1 to
    ''' 6, and each tile handler reads only the flag for its own colour. All start False, so any
    ''' tile clicked before a pick shows Try_Again.
    ''' </summary>
    Dim CaseRed As Boolean = False
    Dim CaseGreen As Boolean = False
    Dim CaseGrey As Boolean = False
    Dim CaseYellow As Boolean = False
    Dim CaseBlue As Boolean = False
    Dim CasePurple As Boolean = False

    ''' <summary>
    ''' Counts hits offset by one. It starts at 1, so after the 32 colour tiles on the board (9
    ''' green, 9 grey, 7 blue, 4 red, 3 purple) it reads 33, the value CorrectTimer_Tick treats as a
    ''' finished job.
    ''' </summary>
    Dim Correct As Integer = 1

    ''' <summary>
    ''' Index 0 is the "Blocks" heading and -1 means nothing is selected; neither matches a case, so
    ''' the brush image and flags keep their previous state. The item order set in the designer
    ''' (Red, Green, Grey, Yellow, Blue, Purple) fixes which index maps to which colour, so
    ''' reordering the items there changes this mapping.
    ''' </summary>
    Private Sub lb_Blocks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Blocks.SelectedIndexChanged
        Select Case lb_Blocks.SelectedIndex
            Case 1
                Block_Brush.BackgroundImage = My.Resources.Block_Red_Colored
                ' The Button sound plays in the background, so the selection change returns
                ' straight away. My.Computer.Audio.Play plays one sound at a time, so this
                ' replaces any hammering or vehicle sound still going.
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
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
            ' No tile on the board uses yellow, so after this pick every tile click takes the
            ' Try_Again branch.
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
    ''' Every tile handler below has this same shape. They differ only in the picture box they
    ''' recolour, disable and count once, and the flag they test, and each updates its own named
    ''' control rather than going through sender.
    ''' </summary>
    Private Sub pb_Green_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_1.Click

        ' Only the flag for this tile's colour lets the hit through; any other pick, or no pick
        ' yet, falls to the else branch.
        If CaseGreen Then
            pb_Green_1.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            ' The completion check lives in CorrectTimer_Tick rather than here. Starting the 1 ms
            ' timer hands control to that tick shortly after this handler returns, by which time
            ' Correct below has already been raised.
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            ' Try_Again is shown through its default form instance. Nothing here changes Correct
            ' or the flags, so the player can choose another colour and click again.
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Green_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_2.Click

        If CaseGreen Then
            pb_Green_2.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Green_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_3.Click

        If CaseGreen Then
            pb_Green_3.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Green_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_4.Click

        If CaseGreen Then
            pb_Green_4.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Green_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_5.Click

        If CaseGreen Then
            pb_Green_5.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Green_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_6.Click

        If CaseGreen Then
            pb_Green_6.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_6.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Green_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_7.Click

        If CaseGreen Then
            pb_Green_7.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_7.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Green_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_8.Click

        If CaseGreen Then
            pb_Green_8.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_8.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Green_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_9.Click

        If CaseGreen Then
            pb_Green_9.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_9.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Grey_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_1.Click

        If CaseGrey Then
            pb_Grey_1.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Grey_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_2.Click

        If CaseGrey Then
            pb_Grey_2.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Grey_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_3.Click

        If CaseGrey Then
            pb_Grey_3.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Grey_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_4.Click

        If CaseGrey Then
            pb_Grey_4.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Grey_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_5.Click

        If CaseGrey Then
            pb_Grey_5.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Grey_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_6.Click

        If CaseGrey Then
            pb_Grey_6.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_6.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Grey_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_7.Click

        If CaseGrey Then
            pb_Grey_7.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_7.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Grey_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_8.Click

        If CaseGrey Then
            pb_Grey_8.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_8.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Grey_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_9.Click

        If CaseGrey Then
            pb_Grey_9.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_9.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    ''' <summary>
    ''' The seven blue tiles form the top row of the board.
    ''' </summary>
    Private Sub pb_Blue_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_1.Click

        If CaseBlue Then
            pb_Blue_1.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Blue_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_2.Click

        If CaseBlue Then
            pb_Blue_2.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Blue_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_3.Click

        If CaseBlue Then
            pb_Blue_3.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Blue_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_4.Click

        If CaseBlue Then
            pb_Blue_4.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Blue_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_5.Click

        If CaseBlue Then
            pb_Blue_5.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Blue_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_6.Click

        If CaseBlue Then
            pb_Blue_6.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_6.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Blue_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_7.Click

        If CaseBlue Then
            pb_Blue_7.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_7.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    ''' <summary>
    ''' Purple has the fewest tiles, three. With the other colours they make the 32 accepted clicks
    ''' that take Correct from 1 to 33.
    ''' </summary>
    Private Sub pb_Purple_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_1.Click

        If CasePurple Then
            pb_Purple_1.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Purple_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_2.Click

        If CasePurple Then
            pb_Purple_2.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Purple_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_3.Click

        If CasePurple Then
            pb_Purple_3.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Red_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_1.Click

        If CaseRed Then
            pb_Red_1.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Red_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_2.Click

        If CaseRed Then
            pb_Red_2.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Red_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_3.Click

        If CaseRed Then
            pb_Red_3.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    Private Sub pb_Red_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_4.Click

        If CaseRed Then
            pb_Red_4.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If

    End Sub

    ''' <summary>
    ''' Runs after each accepted hit. For Correct values 1 to 32 it only stops itself, since each
    ''' assignment writes back the value already held, so the next hit has to start it again.
    ''' </summary>
    Private Sub CorrectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorrectTimer.Tick
        Select Case Correct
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
                Correct = 20
                CorrectTimer.Stop()
            Case 21
                Correct = 21
                CorrectTimer.Stop()
            Case 22
                Correct = 22
                CorrectTimer.Stop()
            Case 23
                Correct = 23
                CorrectTimer.Stop()
            Case 24
                Correct = 24
                CorrectTimer.Stop()
            Case 25
                Correct = 25
                CorrectTimer.Stop()
            Case 26
                Correct = 26
                CorrectTimer.Stop()
            Case 27
                Correct = 27
                CorrectTimer.Stop()
            Case 28
                Correct = 28
                CorrectTimer.Stop()
            Case 29
                Correct = 29
                CorrectTimer.Stop()
            Case 30
                Correct = 30
                CorrectTimer.Stop()
            Case 31
                Correct = 31
                CorrectTimer.Stop()
            Case 32
                Correct = 32
                CorrectTimer.Stop()
            ' Reached when Correct is 33, that is 32 accepted tile clicks after its starting value
            ' of 1. WorkTimer is stopped first so that no further countdown ticks can reach the
            ' time-out path on this form.
            Case 33
                Correct = 33
                WorkTimer.Stop()
                CorrectTimer.Stop()
                ' Background play returns at once, so the cheer starts while the completion forms
                ' are being shown.
                My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
                Job_Completed.Show()
                ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
                My.Application.DoEvents()
                ' Sleep runs on the UI thread. It holds Job_Completed on screen for three seconds
                ' before that form is closed and Game_Completed takes over.
                Thread.Sleep(3000)
                Job_Completed.Close()
                Game_Completed.Show()
                ' This form closes last, after Game_Completed is already shown, which ends the
                ' round.
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Shows the current value before taking one off, so the label reads whole seconds ("180",
    ''' "179", …) rather than the minutes:seconds form of its initial text. Trace: the first tick
    ''' shows 180 and leaves 179. The 181st tick shows 0, finds CountDown = 0 and ends the round,
    ''' about 181 seconds after Load.
    ''' </summary>
    Private Sub WorkTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkTimer.Tick
        lbl_Time.Text = CountDown.ToString
        If CountDown = 0 Then
            ' Disabling the timer before the three-second Sleep below stops it from ticking into
            ' this path again.
            WorkTimer.Enabled = False
            lbl_Time.Text = "00:00"
            My.Computer.Audio.Play(My.Resources.game_over, AudioPlayMode.Background)
            ' Times_Up stays up for three seconds on the UI thread. Then the player goes back to
            ' Form1 and this round's form is closed.
            Times_Up.Show()
            ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
            My.Application.DoEvents()
            Thread.Sleep(3000)
            Times_Up.Close()
            Form1.Show()
            Me.Close()
        Else
            ' This line runs only while CountDown is above zero, so the value never goes negative.
            CountDown = CountDown - 1
        End If
    End Sub
    ''' <summary>
    ''' The countdown starts when the form loads, not at the first colour pick, so the three minutes
    ''' include time spent choosing.
    ''' </summary>
    Private Sub Work_Site_5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WorkTimer.Start()
    End Sub

    ''' <summary>
    ''' The vehicle tiles have no click handler; entering one with the pointer only plays a sound,
    ''' and it plays again each time the pointer comes back in. Because only one sound plays at a
    ''' time, this cuts off any pick or hammering sound still playing.
    ''' </summary>
    Private Sub pb_crane_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_crane.MouseEnter
        My.Computer.Audio.Play(My.Resources.Crane, AudioPlayMode.Background)
    End Sub

    Private Sub pb_Forklift_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Forklift.MouseEnter
        My.Computer.Audio.Play(My.Resources.Forklift, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' The dump truck tile plays the Tractor_Idle resource rather than a sound of its own name.
    ''' </summary>
    Private Sub pb_dumptruck_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_dumptruck.MouseEnter
        My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Returns to Form1 and closes this form at any point in the round. The progress held in
    ''' Correct and CountDown is not passed anywhere.
    ''' </summary>
    Private Sub btn_Main_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Main_Menu.Click
        Form1.Show()
        Me.Close()
    End Sub
End Class
