''' <summary>
''' Lets the player paint a 7-by-6 grid of picture boxes with a chosen tile. Choosing an entry in
''' lb_Blocks swaps the image held by Block_Brush, which is the only state the handlers share.
''' Clicking any of the 42 squares assigns Block_Brush's current background image to that square, so
''' the player must choose a tile and then click. Until something is chosen, squares take the image
''' Block_Brush was given at start-up. Each action plays a short sound in the background, and the
''' menu label replaces this screen with Form1.
''' </summary>
Public Class Sandbox

    ''' <summary>
    ''' Runs on every change of selection, including changes made from code, and maps the list
    ''' position to one tile image. Index 0 is the "Items" heading and -1 means nothing is selected;
    ''' neither has a case, so the brush keeps whatever it already held.
    ''' </summary>
    Private Sub lb_Blocks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Blocks.SelectedIndexChanged
        ' The Case numbers are tied to the order of the Items array in the designer. Inserting or
        ' reordering an entry there shifts every tile by one unless these cases are renumbered to
        ' match. For example, "Crane" sits at index 8 of that array, so Case 8 loads Crane_Block.
        Select Case lb_Blocks.SelectedIndex   'Blocks selected in the listbox will correlate to their number.
            'Color blocks
            Case 1
                ' Only the brush preview changes here. Squares that are already painted keep their
                ' own image, because this replaces Block_Brush's property rather than altering the
                ' image it held.
                Block_Brush.BackgroundImage = My.Resources.Block_Red_Colored
                ' Background mode returns at once, so the handler finishes without waiting for the
                ' sound. The call is repeated in every case, so only a real tile choice makes a
                ' sound and picking the heading stays silent.
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 2
                Block_Brush.BackgroundImage = My.Resources.Block_Green_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 3
                Block_Brush.BackgroundImage = My.Resources.Block_Grey_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 4
                Block_Brush.BackgroundImage = My.Resources.Block_Yellow_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 5
                Block_Brush.BackgroundImage = My.Resources.Block_Blue_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 6
                Block_Brush.BackgroundImage = My.Resources.Block_Purple_Colored
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                'End Color blocks
                'Block Tools
            Case 7
                ' Vehicle tiles go into the same brush as the colours, so any square can hold
                ' either kind and be repainted freely with the other.
                Block_Brush.BackgroundImage = My.Resources.Backhoe_Block
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 8
                Block_Brush.BackgroundImage = My.Resources.Crane_Block
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 9
                Block_Brush.BackgroundImage = My.Resources.Dump_Truck_Block
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 10
                Block_Brush.BackgroundImage = My.Resources.Forklift_Block
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 11
                Block_Brush.BackgroundImage = My.Resources.Mixer_Truck_Block
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
            Case 12
                Block_Brush.BackgroundImage = My.Resources.Tractor_Block
                My.Computer.Audio.Play(My.Resources.Button, AudioPlayMode.Background)
                'End Block Tools
        End Select
    End Sub
    ''' <summary>
    ''' Top-left square. Squares are numbered left to right, then top to bottom, seven per row:
    ''' Block_n sits in row (n-1)\7 and column (n-1) Mod 7, counting from zero. For example,
    ''' Block_17 gives 16\7 = 2 and 16 Mod 7 = 2, the third square of the third row, which the
    ''' designer places at (251, 286).
    ''' </summary>
    Private Sub Block_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_1.Click
        ' Reads the brush at click time, so the square takes whatever was selected last. If no
        ' choice has been made yet, it takes Block_Brush's start-up image. The Stretch layout set
        ' in the designer scales the tile to fill the 100-by-100 square.
        Block_1.BackgroundImage = Block_Brush.BackgroundImage
        ' Plays in the background so the click is handled without waiting for the hammer sound to
        ' finish.
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Each of the 42 square handlers repeats the same two steps for its own square. Any change to
    ''' how painting works must be made in all of them, or squares will start to behave differently.
    ''' </summary>
    Private Sub Block_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_2.Click
        Block_2.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_3.Click
        Block_3.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_4.Click
        Block_4.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_5.Click
        Block_5.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_6.Click
        Block_6.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Block_7 ends the first row at x 649. Block_8 below it starts the next row back at the left
    ''' edge.
    ''' </summary>
    Private Sub Block_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_7.Click
        Block_7.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Block_8 begins the second row at y 186. Each row sits 100 pixels below the one before,
    ''' starting from y 86.
    ''' </summary>
    Private Sub Block_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_8.Click
        Block_8.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_9.Click
        Block_9.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_10.Click
        Block_10.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_11.Click
        Block_11.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_12.Click
        Block_12.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_13.Click
        Block_13.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_14.Click
        Block_14.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Block_15 begins the third row at y 286.
    ''' </summary>
    Private Sub Block_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_15.Click
        Block_15.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_16.Click
        Block_16.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_17.Click
        Block_17.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_18.Click
        Block_18.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_19.Click
        Block_19.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_20.Click
        Block_20.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_21.Click
        Block_21.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Block_22 begins the fourth row at y 386.
    ''' </summary>
    Private Sub Block_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_22.Click
        Block_22.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_23.Click
        Block_23.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_24.Click
        Block_24.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_25.Click
        Block_25.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_26.Click
        Block_26.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_27.Click
        Block_27.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_28.Click
        Block_28.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Block_29 begins the fifth row at y 486.
    ''' </summary>
    Private Sub Block_29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_29.Click
        Block_29.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_30.Click
        Block_30.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_31.Click
        Block_31.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_32.Click
        Block_32.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_33.Click
        Block_33.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_34.Click
        Block_34.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_35.Click
        Block_35.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Block_36 begins the bottom row at y 586.
    ''' </summary>
    Private Sub Block_36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_36.Click
        Block_36.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_37.Click
        Block_37.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_38.Click
        Block_38.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_39.Click
        Block_39.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_40.Click
        Block_40.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    Private Sub Block_41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_41.Click
        Block_41.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Last square, at the bottom right at (649, 586): (42-1)\7 = 5 gives the sixth row and (42-1)
    ''' Mod 7 = 6 gives the seventh column.
    ''' </summary>
    Private Sub Block_42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Block_42.Click
        Block_42.BackgroundImage = Block_Brush.BackgroundImage
        My.Computer.Audio.Play(My.Resources.hammering, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' btn_Main_Menu is a Label that acts as a button and returns to the main menu.
    ''' </summary>
    Private Sub btn_Main_Menu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Main_Menu.Click
        ' Form1 is reached through its default instance and shown before this form closes, so a
        ' window stays on screen throughout the switch.
        Form1.Show()
        ' No board state is stored before closing, so the squares painted on this screen are not
        ' kept by this handler.
        Me.Close()
    End Sub
End Class
