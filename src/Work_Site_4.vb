Imports System.Threading

''' <summary>
''' Form for one timed level. A colour picked in lb_Blocks sets one of six flags, and each
''' placeholder's Click handler checks only its own colour's flag. Correct clicks raise Correct,
''' which CorrectTimer_Tick tests for the finishing value. WorkTimer_Tick counts seconds down to the
''' losing exit. The two timers and the shared fields are the only link between the handlers.
''' </summary>
Public Class Work_Site_4

    ''' <summary>
    ''' Seconds left in the level. WorkTimer_Tick shows this value and then subtracts one on each
    ''' 1000 ms tick, so 180 gives 181 ticks (labels 180 down to 0) before time runs out.
    ''' </summary>
    Dim CountDown As Integer = 180
    ''' <summary>
    ''' Colour flags are written only by lb_Blocks_SelectedIndexChanged. After each recognised pick,
    ''' exactly one flag is true. All flags start False, so any placeholder click before the first
    ''' pick lands in its Try_Again branch.
    ''' </summary>
    Dim CaseRed As Boolean = False
    Dim CaseGreen As Boolean = False
    Dim CaseGrey As Boolean = False
    Dim CaseYellow As Boolean = False
    Dim CaseBlue As Boolean = False
    Dim CasePurple As Boolean = False
    ''' <summary>
    ''' Progress counter that starts at 1, not 0, so after n correct clicks it holds n + 1.
    ''' CorrectTimer_Tick ends the level at 40, which takes 39 correct clicks. That matches the
    ''' handled placeholders: 15 grey, 12 green, 7 yellow and 5 purple.
    ''' </summary>
    Dim Correct As Integer = 1


    ''' <summary>
    ''' Turns the list choice into three things: the brush preview image, a click sound, and the six
    ''' colour flags that the placeholder handlers read.
    ''' </summary>
    Private Sub lb_Blocks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Blocks.SelectedIndexChanged
        ' The list's first item is the "Blocks" heading, so one is subtracted to make "Red" case 0
        ' through "Purple" case 5. For example, "Grey" at index 3 gives case 2. Picking the
        ' heading gives -1 and clearing the selection gives -2; neither matches, so the brush and
        ' the flags keep their previous values.
        Select Case lb_Blocks.SelectedIndex - 1
            Case 0
                ' Block_Brush is only a preview of the chosen colour. The placeholder handlers
                ' never look at it; only the flags decide whether a click matches.
                Block_Brush.BackgroundImage = My.Resources.Block_Red_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                ' Every branch writes all six flags so the previous colour is always cleared. A
                ' new colour branch must do the same, or two placeholder groups would accept
                ' clicks at once.
                CaseRed = True
                CaseGreen = False
                CaseGrey = False
                CaseYellow = False
                CaseBlue = False
                CasePurple = False
            Case 1
                Block_Brush.BackgroundImage = My.Resources.Block_Green_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                CaseRed = False
                CaseGreen = True
                CaseGrey = False
                CaseYellow = False
                CaseBlue = False
                CasePurple = False
            Case 2
                Block_Brush.BackgroundImage = My.Resources.Block_Grey_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                CaseRed = False
                CaseGreen = False
                CaseGrey = True
                CaseYellow = False
                CaseBlue = False
                CasePurple = False
            Case 3
                Block_Brush.BackgroundImage = My.Resources.Block_Yellow_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                CaseRed = False
                CaseGreen = False
                CaseGrey = False
                CaseYellow = True
                CaseBlue = False
                CasePurple = False
            Case 4
                Block_Brush.BackgroundImage = My.Resources.Block_Blue_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                CaseRed = False
                CaseGreen = False
                CaseGrey = False
                CaseYellow = False
                CaseBlue = True
                CasePurple = False
            Case 5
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
    ''' All placeholder handlers follow this pattern. Each checks the flag of its own colour. On a
    ''' match it repaints the box with the coloured image, disables it so that it counts once,
    ''' plays the hammer sound, wakes CorrectTimer and counts the click.
    ''' </summary>
    Private Sub pb_Grey_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_1.Click
        If CaseGrey = True Then
            pb_Grey_1.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            ' Starting the timer moves the finishing check into CorrectTimer_Tick instead of
            ' running it inside the click. Calling Start on a timer that is already running leaves
            ' it running.
            CorrectTimer.Start()
            ' The increment comes after Start, but the tick cannot run until this handler returns
            ' on the UI thread. So the tick always sees the new value.
            Correct += 1
        Else
            ' A wrong colour changes no flag and no count, so the only cost to the player is time
            ' on the countdown.
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_2.Click
        If CaseGrey = True Then
            pb_Grey_2.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_3.Click
        If CaseGrey = True Then
            pb_Grey_3.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_4.Click
        If CaseGrey = True Then
            pb_Grey_4.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_5.Click
        If CaseGrey = True Then
            pb_Grey_5.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_6.Click
        If CaseGrey = True Then
            pb_Grey_6.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_6.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_7.Click
        If CaseGrey = True Then
            pb_Grey_7.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_7.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_8.Click
        If CaseGrey = True Then
            pb_Grey_8.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_8.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_9.Click
        If CaseGrey = True Then
            pb_Grey_9.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_9.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_10.Click
        If CaseGrey = True Then
            pb_Grey_10.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_10.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_11.Click
        If CaseGrey = True Then
            pb_Grey_11.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_11.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_12.Click
        If CaseGrey = True Then
            pb_Grey_12.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_12.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_13.Click
        If CaseGrey = True Then
            pb_Grey_13.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_13.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Grey_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_14.Click
        If CaseGrey = True Then
            pb_Grey_14.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_14.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    ''' <summary>
    ''' Grey placeholders fill the leftmost column and the bottom row of the board. With 1 to 14,
    ''' they are the largest group: 15 of the 39 counted clicks.
    ''' </summary>
    Private Sub pb_Grey_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_15.Click
        If CaseGrey = True Then
            pb_Grey_15.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_15.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Green group of 12 placeholders, keyed on CaseGreen. If placeholders are added or removed
    ''' anywhere, the finishing value 40 in CorrectTimer_Tick must change with them, since it equals
    ''' the placeholder count plus the starting value 1.
    ''' </summary>
    Private Sub pb_Green_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_1.Click
        If CaseGreen = True Then
            pb_Green_1.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_2.Click
        If CaseGreen = True Then
            pb_Green_2.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_3.Click
        If CaseGreen = True Then
            pb_Green_3.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_4.Click
        If CaseGreen = True Then
            pb_Green_4.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_5.Click
        If CaseGreen = True Then
            pb_Green_5.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_6.Click
        If CaseGreen = True Then
            pb_Green_6.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_6.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_7.Click
        If CaseGreen = True Then
            pb_Green_7.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_7.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_8.Click
        If CaseGreen = True Then
            pb_Green_8.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_8.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_9.Click
        If CaseGreen = True Then
            pb_Green_9.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_9.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_10.Click
        If CaseGreen = True Then
            pb_Green_10.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_10.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_11.Click
        If CaseGreen = True Then
            pb_Green_11.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_11.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Green_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_12.Click
        If CaseGreen = True Then
            pb_Green_12.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_12.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Yellow group of 7 placeholders, keyed on CaseYellow, with the same check, repaint, sound and
    ''' count steps as the other groups.
    ''' </summary>
    Private Sub pb_Yellow_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_1.Click
        If CaseYellow = True Then
            pb_Yellow_1.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Yellow_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_2.Click
        If CaseYellow = True Then
            pb_Yellow_2.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Yellow_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_3.Click
        If CaseYellow = True Then
            pb_Yellow_3.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Yellow_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_4.Click
        If CaseYellow = True Then
            pb_Yellow_4.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Yellow_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_5.Click
        If CaseYellow = True Then
            pb_Yellow_5.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Yellow_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_6.Click
        If CaseYellow = True Then
            pb_Yellow_6.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_6.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Yellow_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_7.Click
        If CaseYellow = True Then
            pb_Yellow_7.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_7.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Purple group of 5 placeholders, keyed on CasePurple. Together with the grey, green and
    ''' yellow groups, the handled placeholders total 39.
    ''' </summary>
    Private Sub pb_Purple_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_1.Click
        If CasePurple = True Then
            pb_Purple_1.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Purple_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_2.Click
        If CasePurple = True Then
            pb_Purple_2.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Purple_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_3.Click
        If CasePurple = True Then
            pb_Purple_3.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Purple_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_4.Click
        If CasePurple = True Then
            pb_Purple_4.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub
    Private Sub pb_Purple_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Purple_5.Click
        If CasePurple = True Then
            pb_Purple_5.BackgroundImage = My.Resources.Block_Purple_Colored
            pb_Purple_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct += 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Runs once after each correct click. For counts 1 to 39 it writes the same value back and
    ''' stops itself, so only the timer state changes. Only 40 finishes the level, for example after
    ''' the 39th correct click raises Correct from 39 to 40.
    ''' </summary>
    Private Sub CorrectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CorrectTimer.Tick
        ' A value above 40 matches no case, so the timer is not stopped and keeps ticking without
        ' effect.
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
            Case 33
                Correct = 33
                CorrectTimer.Stop()
            Case 34
                Correct = 34
                CorrectTimer.Stop()
            Case 35
                Correct = 35
                CorrectTimer.Stop()
            Case 36
                Correct = 36
                CorrectTimer.Stop()
            Case 37
                Correct = 37
                CorrectTimer.Stop()
            Case 38
                Correct = 38
                CorrectTimer.Stop()
            Case 39
                Correct = 39
                CorrectTimer.Stop()
            Case 40
                ' Level complete. Both timers stop first so neither tick fires again while the
                ' completion sequence below runs.
                Correct = 40
                WorkTimer.Stop()
                CorrectTimer.Stop()
                ' Background play returns at once, so the cheering runs while Job_Completed is
                ' shown and the thread sleeps.
                My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
                Job_Completed.Show()
                ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
                My.Application.DoEvents()
                ' Sleep holds the UI thread for 3000 ms, keeping Job_Completed up for three
                ' seconds before it is closed. No events on this form are handled during the wait.
                Thread.Sleep(3000)
                Job_Completed.Close()
                ' The next level is shown before this form closes, so one window stays open
                ' throughout the switch.
                Work_Order_5.Show()
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Shows the current count before decrementing. The first tick, one second after load, displays
    ''' 180, and the tick that displays 0 ends the game. The label shows plain seconds; "00:00" is
    ''' written only at the end.
    ''' </summary>
    Private Sub WorkTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorkTimer.Tick
        lbl_Time.Text = CountDown.ToString
        ' Zero is reached only through the Else branch, one step per tick. Starting from 180, this
        ' branch fires on tick 181.
        If CountDown = 0 Then
            ' Disabling the timer first keeps another tick from re-entering this branch during the
            ' three-second wait below.
            WorkTimer.Enabled = False
            lbl_Time.Text = "00:00"
            ' Background play lets the game-over sound continue while Times_Up is shown and the
            ' thread sleeps.
            My.Computer.Audio.Play(My.Resources.game_over, AudioPlayMode.Background)
            Times_Up.Show()
            ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
            My.Application.DoEvents()
            ' Same 3000 ms blocking pause as the completion path, holding Times_Up on screen
            ' before returning to Form1.
            Thread.Sleep(3000)
            Times_Up.Close()
            Form1.Show()
            Me.Close()
        Else
            CountDown = CountDown - 1
        End If
    End Sub
    ''' <summary>
    ''' Only the countdown starts on load. CorrectTimer stays idle until the first correct click
    ''' starts it.
    ''' </summary>
    Private Sub Work_Site_4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WorkTimer.Start()
    End Sub


    ''' <summary>
    ''' Hover sounds for the vehicle pictures. These pictures have no Click handlers, so they never
    ''' count toward Correct or lead to Try_Again.
    ''' </summary>
    Private Sub pb_Tractor_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Tractor.MouseEnter
        My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' The mixer picture reuses the Tractor_Idle sound resource, not a sound of its own.
    ''' </summary>
    Private Sub pb_Mixer_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Mixer.MouseEnter
        My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' The backhoe is the only vehicle with its own idle sound, Backhoe_Idle.
    ''' </summary>
    Private Sub pb_Backhoe_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Backhoe.MouseEnter
        My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
    End Sub
    ''' <summary>
    ''' Leaves the level at any time by showing Form1 and then closing this form. Correct and
    ''' CountDown belong to this form instance, so the level's progress and remaining time are not
    ''' carried over.
    ''' </summary>
    Private Sub btn_Main_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Main_Menu.Click
        Form1.Show()
        Me.Close()
    End Sub
End Class
