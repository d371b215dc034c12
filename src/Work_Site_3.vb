Imports System.Threading

''' <summary>
''' Runs one timed colouring round on a fixed board of picture-box blocks: a countdown from 300 that
''' ticks once a second, and a tally of matching clicks. Picking a list entry sets exactly one
''' colour flag and shows that colour in the brush preview. Clicking a board block checks the flag
''' for its own colour, then either swaps in the coloured image and adds to the tally, or opens the
''' retry form. Each hit also starts a short timer whose tick reads the tally and ends the round as
''' won once all 40 colourable blocks have been counted. If the countdown reaches zero first, the
''' round ends on the times-up form and returns to the menu.
''' </summary>
Public Class Work_Site_3
    ''' <summary>
    ''' Seconds left in the round. WorkTimer_Tick shows this value and then lowers it by one. The
    ''' label shows the raw number ("300", "299", …), not minutes and seconds, and shows "00:00"
    ''' only once the count hits zero.
    ''' </summary>
    Dim CountDown As Integer = 300
    ''' <summary>
    ''' The six Case flags record which colour is picked. After any pick from index 1 to 6, exactly
    ''' one flag is True. All start False, so a block clicked before any colour is picked always
    ''' opens the retry form.
    ''' </summary>
    Dim CaseRed As Boolean = False
    Dim CaseGreen As Boolean = False
    Dim CaseGrey As Boolean = False
    Dim CaseYellow As Boolean = False
    Dim CaseBlue As Boolean = False
    Dim CasePurple As Boolean = False
    ''' <summary>
    ''' Tally of matching clicks. It starts at 1, not 0. There are 13 grey, 16 green, 4 yellow, 2
    ''' red and 5 blue clickable blocks, 40 in all, so 1 + 40 = 41 is the value CorrectTimer_Tick
    ''' treats as a finished job. Changing the starting value or the number of blocks means changing
    ''' that Case 41 as well.
    ''' </summary>
    Dim Correct As Integer = 1

    ''' <summary>
    ''' Turns the list selection into the colour flags that every block click handler reads. The
    ''' list items are "Blocks", "Red", "Green", "Grey", "Yellow", "Blue", "Purple", so the index
    ''' picks the colour directly.
    ''' </summary>
    Private Sub lb_Blocks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles lb_Blocks.SelectedIndexChanged
        ' Index 0 (the "Blocks" heading) and -1 (no selection) match no case. In those cases the
        ' flags and the preview keep whatever the last real pick set.
        Select Case lb_Blocks.SelectedIndex
            ' Every branch follows the same pattern: set the preview image, play the button sound
            ' without waiting for it, and clear every other flag so only one colour counts as
            ' picked.
            Case 1
                Block_Brush.BackgroundImage = My.Resources.Block_Red_Colored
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
                ' The board on this form has no purple blocks, so after this pick every block
                ' click falls through to the retry form.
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
    ''' All the block click handlers below share this shape. If the block's own colour flag is set,
    ''' the block takes the coloured image and is disabled, the hammer sound plays, and the tally
    ''' grows. Otherwise the retry form opens, and neither the block nor the tally changes.
    ''' </summary>
    Private Sub pb_Grey_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_1.Click
        ' Each handler tests only its own colour's flag. That works because the list handler keeps
        ' just one flag True at a time.
        If CaseGrey = True Then
            pb_Grey_1.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_1.Enabled = False
            ' With AudioPlayMode.Background, Play returns at once, so the click handler does not
            ' wait for the sound to finish.
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            ' The win check happens in CorrectTimer_Tick, not here. With a 1 ms interval, the tick
            ' runs soon after this handler returns and the block's new image has been set.
            CorrectTimer.Start()
            ' The block was disabled above, so it takes no second click and the tally counts
            ' distinct blocks.
            Correct = Correct + 1
        Else
            ' A wrong or missing colour only opens the retry form. There is no time or tally
            ' penalty, and the player can pick again and click the same block.
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Grey_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Grey_2.Click
        If CaseGrey = True Then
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
        If CaseGrey = True Then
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
        If CaseGrey = True Then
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
        If CaseGrey = True Then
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
        If CaseGrey = True Then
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
        If CaseGrey = True Then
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
        If CaseGrey = True Then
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
        If CaseGrey = True Then
            pb_Grey_9.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_9.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' The green blocks use the same pattern as the grey ones, keyed on CaseGreen. The board has
    ''' sixteen of them, the most of any colour.
    ''' </summary>
    Private Sub pb_Green_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_1.Click
        If CaseGreen = True Then
            pb_Green_1.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Green_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_13.Click
        If CaseGreen = True Then
            pb_Green_13.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_13.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Green_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_14.Click
        If CaseGreen = True Then
            pb_Green_14.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_14.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Green_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_15.Click
        If CaseGreen = True Then
            pb_Green_15.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_15.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Green_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Green_16.Click
        If CaseGreen = True Then
            pb_Green_16.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_16.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' The four yellow blocks follow the same pattern, keyed on CaseYellow.
    ''' </summary>
    Private Sub pb_Yellow_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Yellow_1.Click
        If CaseYellow = True Then
            pb_Yellow_1.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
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
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' The two red blocks follow the same pattern, keyed on CaseRed.
    ''' </summary>
    Private Sub pb_Red_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Red_1.Click
        If CaseRed = True Then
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
        If CaseRed = True Then
            pb_Red_2.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' The five blue blocks follow the same pattern, keyed on CaseBlue. This completes the 40
    ''' clickable blocks behind the Case 41 threshold.
    ''' </summary>
    Private Sub pb_Blue_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb_Blue_1.Click
        If CaseBlue = True Then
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
        If CaseBlue = True Then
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
        If CaseBlue = True Then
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
        If CaseBlue = True Then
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
        If CaseBlue = True Then
            pb_Blue_5.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Runs once after each hit that started the timer. It reads the tally, stops itself, and ends
    ''' the round when the tally reaches 41.
    ''' </summary>
    Private Sub CorrectTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CorrectTimer.Tick
        ' Cases 1 to 40 all do the same thing: they set Correct to the value it already has and
        ' stop the timer. Only Case 41 behaves differently. A tally outside 1 to 41 matches no
        ' case, so the timer is not stopped there and keeps ticking.
        Select Case Correct
            ' Worked trace: 39 hits give a tally of 40, which lands in Case 40 and only stops the
            ' timer. The 40th hit makes it 41, which lands in Case 41 and wins the round.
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
                Correct = 40
                CorrectTimer.Stop()
            ' The win path. It stops both timers, plays the cheer, shows the completion form for
            ' three seconds, then opens the next work order and closes this form.
            Case 41
                Correct = 41
                ' WorkTimer is stopped first, so a countdown tick cannot run the times-up path
                ' after the round is already won.
                WorkTimer.Stop()
                CorrectTimer.Stop()
                My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
                Job_Completed.Show()
                ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
                My.Application.DoEvents()
                ' Thread.Sleep pauses this UI thread for 3000 ms while the completion form is
                ' open. No other tick or click on this form is handled until it returns.
                Thread.Sleep(3000)
                Job_Completed.Close()
                ' The next form is shown before this one closes, so the application always has a
                ' visible form during the handover.
                Work_Order_4.Show()
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Fires about once a second, based on the 1000 ms interval set in the designer. Each tick
    ''' first displays the current count, then either ends the round or lowers the count.
    ''' </summary>
    Private Sub WorkTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles WorkTimer.Tick
        ' The count is displayed before it is lowered. The first tick shows 300, and the tick that
        ' shows 0 is the one that ends the round, about 301 seconds after Load.
        lbl_Time.Text = CountDown.ToString

        ' The test is for exactly zero. The count starts at 300 and only ever drops by one on a
        ' non-zero tick, so it never goes negative.
        If CountDown = 0 Then
            ' The timer is disabled before the blocking wait below. This stops any further tick
            ' that could play the game-over path a second time.
            WorkTimer.Enabled = False
            ' Replaces the "0" written just above with the "00:00" format shown in the designer.
            lbl_Time.Text = ("00:00")
            My.Computer.Audio.Play(My.Resources.game_over, AudioPlayMode.Background)
            Times_Up.Show()
            ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
            My.Application.DoEvents()
            ' As on the win path, this pauses the UI thread for three seconds while the times-up
            ' form is shown.
            Thread.Sleep(3000)
            Times_Up.Close()
            ' A lost round goes back to the menu form rather than to a work order. The tally and
            ' the coloured blocks are discarded when this form closes.
            Form1.Show()
            Me.Close()
        Else
            ' Only non-zero counts are lowered. For example, a count of 1 is shown as "1" and
            ' becomes 0, and the next tick ends the round.
            CountDown -= 1
        End If
    End Sub

    ''' <summary>
    ''' Starting the countdown on Load means it runs only while this form is open. The timers are in
    ''' the designer's components container, which Dispose releases once the form closes.
    ''' </summary>
    Private Sub Work_Site_3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WorkTimer.Start()
    End Sub

    ''' <summary>
    ''' The backhoe and dump-truck tiles have hover sounds but no click handlers. They are not
    ''' colourable, which is why they are left out of the 40-block total.
    ''' </summary>
    Private Sub pb_Backhoe_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Backhoe.MouseEnter
        My.Computer.Audio.Play(My.Resources.Backhoe_Idle, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Hovering over the dump-truck tile plays the Tractor_Idle sound, not a dump-truck sound.
    ''' </summary>
    Private Sub pb_Dumptruck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_Dumptruck.MouseEnter
        My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Leaving through the menu label skips both end-of-round paths. Any progress in the round is
    ''' dropped when this form closes.
    ''' </summary>
    Private Sub btn_Main_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Main_Menu.Click
        Form1.Show()
        Me.Close()
    End Sub
End Class
