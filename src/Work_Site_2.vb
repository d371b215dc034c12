Imports System.Threading

''' <summary>
''' The wall is a grid of PictureBox blocks, each with its own Click handler. The list box sets one
''' colour flag, each block handler checks its own colour's flag, and a match recolours the block
''' and raises Correct. CorrectTimer then reads Correct to detect the finished wall, while WorkTimer
''' counts the seconds down independently. Whichever of the two reaches its end first closes this
''' form and opens the next one.
''' </summary>
Public Class Work_Site_2

    ''' <summary>
    ''' Seconds left, lowered by one on each WorkTimer tick (1000 ms interval). It starts at 300, so
    ''' time runs out on about the 301st tick, roughly five minutes after the form loads.
    ''' </summary>
    Dim CountDown As Integer = 300 '5 min

    ''' <summary>
    ''' The colour flags hold the current brush. After any list selection from Red to Purple exactly
    ''' one flag is True. All start False, so a block clicked before any colour is chosen always
    ''' opens Try_Again.
    ''' </summary>
    Dim CaseRed As Boolean = False
    Dim CaseGreen As Boolean = False
    Dim CaseGrey As Boolean = False
    Dim CaseYellow As Boolean = False
    Dim CaseBlue As Boolean = False
    Dim CasePurple As Boolean = False
    ''' <summary>
    ''' Starts at 1, not 0, and gains one per matching click. The wall has 40 clickable blocks (27
    ''' blue, 5 green, 5 grey, 2 yellow, 1 red), so 1 + 40 = 41 is the value CorrectTimer_Tick
    ''' treats as a finished job.
    ''' </summary>
    Dim Correct As Integer = 1

    ''' <summary>
    ''' Turns the list selection into the active brush. It updates the preview image, plays the
    ''' button sound and sets the flags so that only the chosen colour's flag is True.
    ''' </summary>
    Private Sub lb_Blocks_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lb_Blocks.SelectedIndexChanged
        ' The indexes follow the designer's item order: 0 is the "Blocks" heading, then 1 Red, 2
        ' Green, 3 Grey, 4 Yellow, 5 Blue, 6 Purple. Index 0, or -1 when nothing is selected,
        ' matches no Case, so the previous brush and flags stay as they were.
        Select Case lb_Blocks.SelectedIndex
            Case 1
                ' Block_Brush is only a preview of the chosen colour; the click handlers read the
                ' flags, never this image.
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
            ' No block on this wall tests CasePurple. With Purple chosen, every block click
            ' therefore falls through to Try_Again.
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
    ''' Every block handler follows this pattern. If the flag matches the block's colour, it swaps
    ''' in the coloured image, disables the block so that it counts once, plays the hammering
    ''' sound, starts CorrectTimer and adds one to Correct. Otherwise it shows the Try_Again form
    ''' and changes nothing on this form.
    ''' </summary>
    Private Sub pb_Yellow_1_Click(sender As System.Object, e As System.EventArgs) Handles pb_Yellow_1.Click
        If (CaseYellow) Then
            pb_Yellow_1.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            ' Completion is not checked here. Starting the 1 ms CorrectTimer hands the check to
            ' CorrectTimer_Tick, which runs after this handler has returned.
            CorrectTimer.Start()
            ' This count is the only progress state. For example, after both yellow blocks are hit
            ' from the start, Correct is 3.
            Correct = Correct + 1
        Else
            ' Try_Again is used through its default form instance, so no new form is created here.
            ' A wrong click does not lower Correct or the countdown.
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Second of the two yellow blocks, at the bottom right of the wall beside the tractor.
    ''' </summary>
    Private Sub pb_Yellow_2_Click(sender As System.Object, e As System.EventArgs) Handles pb_Yellow_2.Click
        If (CaseYellow) Then
            pb_Yellow_2.BackgroundImage = My.Resources.Block_Yellow_Colored
            pb_Yellow_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' The five grey handlers (bottom-left corner and bottom row) all test CaseGrey and differ only
    ''' in the PictureBox they recolour.
    ''' </summary>
    Private Sub pb_Grey_1_Click(sender As System.Object, e As System.EventArgs) Handles pb_Grey_1.Click
        If (CaseGrey) Then
            pb_Grey_1.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Grey_2_Click(sender As System.Object, e As System.EventArgs) Handles pb_Grey_2.Click
        If (CaseGrey) Then
            pb_Grey_2.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Grey_3_Click(sender As System.Object, e As System.EventArgs) Handles pb_Grey_3.Click
        If (CaseGrey) Then
            pb_Grey_3.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Grey_4_Click(sender As System.Object, e As System.EventArgs) Handles pb_Grey_4.Click
        If (CaseGrey) Then
            pb_Grey_4.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Grey_5_Click(sender As System.Object, e As System.EventArgs) Handles pb_Grey_5.Click
        If (CaseGrey) Then
            pb_Grey_5.BackgroundImage = My.Resources.Block_Grey_Colored
            pb_Grey_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' The five green handlers cover the second row from the bottom, apart from the red block in
    ''' its middle and the grey block at its left end.
    ''' </summary>
    Private Sub pb_Green_1_Click(sender As System.Object, e As System.EventArgs) Handles pb_Green_1.Click
        If (CaseGreen) Then
            pb_Green_1.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Green_2_Click(sender As System.Object, e As System.EventArgs) Handles pb_Green_2.Click
        If (CaseGreen) Then
            pb_Green_2.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Green_3_Click(sender As System.Object, e As System.EventArgs) Handles pb_Green_3.Click
        If (CaseGreen) Then
            pb_Green_3.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Green_4_Click(sender As System.Object, e As System.EventArgs) Handles pb_Green_4.Click
        If (CaseGreen) Then
            pb_Green_4.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Green_5_Click(sender As System.Object, e As System.EventArgs) Handles pb_Green_5.Click
        If (CaseGreen) Then
            pb_Green_5.BackgroundImage = My.Resources.Block_Green_Colored
            pb_Green_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' The 27 blue handlers form the upper four rows. Blue 1 to 6 sit beside the crane, 7 to 13 on
    ''' the next row up, 14 to 20 above that, and 21 to 27 along the top under the banner. Each one
    ''' tests CaseBlue.
    ''' </summary>
    Private Sub pb_Blue_1_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_1.Click
        If (CaseBlue) Then
            pb_Blue_1.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_2_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_2.Click
        If (CaseBlue) Then
            pb_Blue_2.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_2.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_3_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_3.Click
        If (CaseBlue) Then
            pb_Blue_3.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_3.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_4_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_4.Click
        If (CaseBlue) Then
            pb_Blue_4.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_4.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_5_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_5.Click
        If (CaseBlue) Then
            pb_Blue_5.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_5.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_6_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_6.Click
        If (CaseBlue) Then
            pb_Blue_6.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_6.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_7_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_7.Click
        If (CaseBlue) Then
            pb_Blue_7.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_7.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_8_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_8.Click
        If (CaseBlue) Then
            pb_Blue_8.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_8.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_9_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_9.Click
        If (CaseBlue) Then
            pb_Blue_9.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_9.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_10_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_10.Click
        If (CaseBlue) Then
            pb_Blue_10.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_10.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_11_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_11.Click
        If (CaseBlue) Then
            pb_Blue_11.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_11.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_12_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_12.Click
        If (CaseBlue) Then
            pb_Blue_12.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_12.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_13_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_13.Click
        If (CaseBlue) Then
            pb_Blue_13.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_13.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_14_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_14.Click
        If (CaseBlue) Then
            pb_Blue_14.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_14.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_15_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_15.Click
        If (CaseBlue) Then
            pb_Blue_15.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_15.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_16_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_16.Click
        If (CaseBlue) Then
            pb_Blue_16.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_16.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_17_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_17.Click
        If (CaseBlue) Then
            pb_Blue_17.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_17.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_18_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_18.Click
        If (CaseBlue) Then
            pb_Blue_18.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_18.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_19_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_19.Click
        If (CaseBlue) Then
            pb_Blue_19.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_19.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_20_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_20.Click
        If (CaseBlue) Then
            pb_Blue_20.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_20.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Blue 21 is the top-left block; 22 to 27 continue to its right across the top row.
    ''' </summary>
    Private Sub pb_Blue_21_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_21.Click
        If (CaseBlue) Then
            pb_Blue_21.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_21.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_22_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_22.Click
        If (CaseBlue) Then
            pb_Blue_22.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_22.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_23_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_23.Click
        If (CaseBlue) Then
            pb_Blue_23.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_23.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_24_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_24.Click
        If (CaseBlue) Then
            pb_Blue_24.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_24.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_25_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_25.Click
        If (CaseBlue) Then
            pb_Blue_25.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_25.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_26_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_26.Click
        If (CaseBlue) Then
            pb_Blue_26.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_26.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    Private Sub pb_Blue_27_Click(sender As System.Object, e As System.EventArgs) Handles pb_Blue_27.Click
        If (CaseBlue) Then
            pb_Blue_27.BackgroundImage = My.Resources.Block_Blue_Colored
            pb_Blue_27.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' The only red block, in the middle of the second row from the bottom. Selecting Red is useful
    ''' for this one click only.
    ''' </summary>
    Private Sub pb_Red_1_Click(sender As System.Object, e As System.EventArgs) Handles pb_Red_1.Click
        If (CaseRed) Then
            pb_Red_1.BackgroundImage = My.Resources.Block_Red_Colored
            pb_Red_1.Enabled = False
            My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
            CorrectTimer.Start()
            Correct = Correct + 1
        Else
            Try_Again.Show()
        End If
    End Sub

    ''' <summary>
    ''' Fires 1 ms after any matching click. For counts 1 to 40 it only stops itself, so every later
    ''' matching click restarts it. At 41 it ends the level.
    ''' </summary>
    Private Sub CorrectTimer_Tick(sender As System.Object, e As System.EventArgs) Handles CorrectTimer.Tick
        ' Each Case from 1 to 40 writes back the value Correct already has, so the count is
        ' unchanged and only the Stop call has an effect. A count outside 1 to 41 matches nothing,
        ' and the timer keeps running.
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
                Correct = 40
                CorrectTimer.Stop()
            ' Reached once all 40 blocks have been counted.
            Case 41
                Correct = 41
                ' WorkTimer is stopped first so a countdown tick cannot start the time-up path
                ' while the completion sequence runs.
                WorkTimer.Stop()
                CorrectTimer.Stop()
                My.Computer.Audio.Play(My.Resources.Cheers, AudioPlayMode.Background)
                Job_Completed.Show()
                ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
                My.Application.DoEvents()
                ' Sleeping on the UI thread blocks this form, and every other form, for three
                ' seconds while Job_Completed is on screen. Then that form is closed
                ' and the next work order opens.
                Thread.Sleep(3000)
                Job_Completed.Close()
                ' The next level is opened before this form closes. Closing the form disposes its
                ' components container, which holds both timers.
                Work_Order_3.Show()
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Runs once a second from Load onward. It displays the current value, then decrements it. When
    ''' it finds zero, it shuts the level down instead.
    ''' </summary>
    Private Sub WorkTimer_Tick(sender As System.Object, e As System.EventArgs) Handles WorkTimer.Tick
        ' The label shows whole seconds as a plain number, such as "300" then "299", not minutes
        ' and seconds. Only the final state is written as "00:00".
        lbl_Time.Text = CountDown.ToString
        ' Zero is only seen after the display step. The label briefly shows "0" before it is
        ' replaced with "00:00" on the same tick.
        If (CountDown = 0) Then
            ' Disabling WorkTimer stops further ticks, so this branch runs once even though the
            ' form stays open through the sleep below.
            Me.WorkTimer.Enabled = False
            lbl_Time.Text = "00:00"
            My.Computer.Audio.Play(My.Resources.game_over, AudioPlayMode.Background)
            Times_Up.Show()
            ' DoEvents lets the notice paint now; nothing is painted while the thread sleeps.
            My.Application.DoEvents()
            ' Same blocking three-second pause as the completion path, with Times_Up in place of
            ' Job_Completed.
            Thread.Sleep(3000)
            Times_Up.Close()
            ' Running out of time returns to Form1 through its default instance, and Form1 is
            ' shown before this form closes.
            Form1.Show()
            Me.Close()
        Else
            ' Because the decrement follows the display, the value shown is the count before this
            ' tick. For example, the first tick shows 300 and leaves 299.
            CountDown = CountDown - 1
        End If
    End Sub

    ''' <summary>
    ''' Only WorkTimer starts here. CorrectTimer stays idle until the first matching click.
    ''' </summary>
    Private Sub Work_Site_2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        WorkTimer.Start()
    End Sub

    ''' <summary>
    ''' The crane and tractor pictures have no Click handler, so they never affect Correct. They
    ''' only play a sound when the pointer moves onto them.
    ''' </summary>
    Private Sub pb_Crane_MouseEnter(sender As Object, e As System.EventArgs) Handles pb_Crane.MouseEnter
        My.Computer.Audio.Play(My.Resources.Crane, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Fires each time the pointer enters the tractor block, so moving in and out repeatedly
    ''' replays the idle sound.
    ''' </summary>
    Private Sub pb_Tractor_MouseEnter(sender As Object, e As System.EventArgs) Handles pb_Tractor.MouseEnter
        My.Computer.Audio.Play(My.Resources.Tractor_Idle, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Btn_Main_Menu is a Label acting as a button. It leaves the level at any time with no
    ''' completion check; both timers go with the form when it is closed and disposed.
    ''' </summary>
    Private Sub btn_Main_Menu_Click(sender As System.Object, e As System.EventArgs) Handles btn_Main_Menu.Click
        Form1.Show()
        Me.Close()
    End Sub
End Class
