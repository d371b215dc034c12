''' <summary>
''' Drives each work site and the sandbox through their controls: choosing a list item, clicking
''' blocks, ticking the site timers and hovering the other pictures. Blocks are found by a name
''' pattern, and each block's colour is read from its name. That colour gives both the list item to
''' choose and the resource whose centre pixel the coloured block must show. Try_Again reveals a
''' wrong click, and Job_Completed or Times_Up mark the end of a site.
''' </summary>
Public Class WorkSiteTests
    Inherits ScreenTest

    ''' <summary>The site's colourable blocks, named pb_Colour_N in each designer part.</summary>
    Private Shared Function Blocks(ByVal site As Form) As List(Of PictureBox)
        ' The Like pattern is "pb_", anything, an underscore, a digit, then anything, so pb_Red_12
        ' matches while Block_Brush and the sandbox's Block_N squares do not.
        Return site.Controls.OfType(Of PictureBox)().Where(Function(p) p.Name Like "pb_*_#*").ToList()
    End Function

    Private Shared Function Colour(ByVal block As PictureBox) As String
        ' The second underscore-separated part is the colour; for example, pb_Red_12 gives Red.
        Return block.Name.Split("_"c)(1)
    End Function

    ''' <summary>The centre pixel of the colour's coloured-block image.</summary>
    Private Shared Function Coloured(ByVal colour As String) As Integer
        Return Resource("Block_" & colour & "_Colored")
    End Function

    Private Shared Sub Choose(ByVal site As Form, ByVal item As String)
        Dim list = Ctl(Of ListBox)(site, "lb_Blocks")
        ' IndexOf gives -1 for an item not in the list, and that index clears the selection.
        list.SelectedIndex = list.Items.IndexOf(item)
    End Sub

    ''' <summary>Clicks a block (a disabled one takes no click), then lets CorrectTimer tick once if the click started it.</summary>
    Private Shared Sub Hit(ByVal site As Form, ByVal block As PictureBox)
        If block.Enabled Then Raise(block, "OnClick")
        Dim check = Timer(site, "CorrectTimer")
        ' The tick is raised only when the click enabled the timer, so its check finishes before
        ' the test asserts.
        If check.Enabled Then Raise(check, "OnTick")
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    Public Sub Colouring_OnlyTheChosenColourColoursItsBlocks(ByVal n As Integer)
        Dim site = Show("Work_Site_" & n)
        Dim all = Blocks(site)
        ' The largest colour group is taken so that chosen has at least two blocks, because
        ' chosen(1) is used in the heading-row step.
        Dim chosen = all.GroupBy(AddressOf Colour).OrderByDescending(Function(g) g.Count()).First().ToList()
        Dim other = all.First(Function(b) Colour(b) <> Colour(chosen(0)))
        Dim brush = Ctl(Of PictureBox)(site, "Block_Brush")
        Dim before = chosen(0).BackgroundImage

        ' No colour chosen yet.
        Hit(site, chosen(0))
        ' With nothing chosen, the click leaves the image alone and opens Try_Again, which is
        ' closed so the later checks start with none.
        Assert.Same(before, chosen(0).BackgroundImage)
        Open(GetType(Try_Again)).Close()

        Choose(site, Colour(chosen(0)))
        Assert.Equal(Coloured(Colour(chosen(0))), Pixel(brush.BackgroundImage))
        Hit(site, chosen(0))
        Assert.Equal(Coloured(Colour(chosen(0))), Pixel(chosen(0).BackgroundImage))
        Assert.Null(Open(GetType(Try_Again)))

        ' A block of another colour.
        before = other.BackgroundImage
        ' The brush still holds the chosen colour, so a block of a different colour is a wrong
        ' click.
        Hit(site, other)
        Assert.Same(before, other.BackgroundImage)
        Assert.NotNull(Open(GetType(Try_Again)))
        Open(GetType(Try_Again)).Close()

        ' The heading row keeps the last colour.
        Dim shown = brush.BackgroundImage
        ' Index 0 is the heading row; selecting it keeps the brush image, so the last colour still
        ' colours a second block of its group.
        Ctl(Of ListBox)(site, "lb_Blocks").SelectedIndex = 0
        Assert.Same(shown, brush.BackgroundImage)
        Hit(site, chosen(1))
        Assert.Equal(Coloured(Colour(chosen(1))), Pixel(chosen(1).BackgroundImage))
        Assert.Null(Open(GetType(Try_Again)))
    End Sub

    <Theory>
    <InlineData(1, 19, GetType(Work_Order_2))>
    <InlineData(2, 40, GetType(Work_Order_3))>
    <InlineData(3, 40, GetType(Work_Order_4))>
    <InlineData(4, 39, GetType(Work_Order_5))>
    <InlineData(5, 32, GetType(Game_Completed))>
    Public Sub Finishing_EveryBlockColouredOpensTheNextScreen(ByVal n As Integer, ByVal count As Integer, ByVal nextScreen As Type)
        Dim site = Show("Work_Site_" & n)
        Dim notice = MyProject.Forms.Job_Completed
        Dim noticed = False
        AddHandler notice.Paint, Sub() noticed = True
        Dim all = Blocks(site)
        ' The count pins the number of blocks on each site, for example 19 on site 1, so finishing
        ' only after the last one shows that every block is needed.
        Assert.Equal(count, all.Count)

        For Each block In all.Take(count - 1)
            Choose(site, Colour(block))
            Hit(site, block)
            Assert.Equal(Coloured(Colour(block)), Pixel(block.BackgroundImage))
        Next
        ' A coloured block counts once.
        Choose(site, Colour(all(0)))
        ' A block that is already coloured must not count again; Hit skips the click if colouring
        ' disabled the block.
        Hit(site, all(0))
        Assert.False(site.IsDisposed)
        Assert.False(noticed)

        Choose(site, Colour(all.Last()))
        Hit(site, all.Last())
        ' The Paint handler shows that Job_Completed was drawn before it closed, and the site then
        ' closes itself to open the next order or Game_Completed.
        Assert.True(noticed)
        Assert.True(notice.IsDisposed)
        Assert.True(site.IsDisposed)
        Assert.True(Open(nextScreen).Visible)
    End Sub

    <Theory>
    <InlineData(1, 300)>
    <InlineData(2, 300)>
    <InlineData(3, 300)>
    <InlineData(4, 180)>
    <InlineData(5, 180)>
    Public Sub TimeUp_ShowsTimesUpThenTheMainMenu(ByVal n As Integer, ByVal seconds As Integer)
        Dim site = Show("Work_Site_" & n)
        Dim notice = MyProject.Forms.Times_Up
        Dim noticed = False
        AddHandler notice.Paint, Sub() noticed = True
        Dim clock = Timer(site, "WorkTimer")
        Assert.True(clock.Enabled)

        Raise(clock, "OnTick")
        ' The first tick shows the full time, so after k ticks the label reads seconds - k + 1.
        ' For example, 180 ticks on site 4 leave "1", and tick 181 ends the job.
        Assert.Equal(seconds.ToString(), Ctl(Of Label)(site, "lbl_Time").Text)
        For tick = 2 To seconds
            Raise(clock, "OnTick")
        Next
        Assert.Equal("1", Ctl(Of Label)(site, "lbl_Time").Text)
        Assert.False(site.IsDisposed)

        Raise(clock, "OnTick")
        Assert.True(noticed)
        Assert.True(notice.IsDisposed)
        Assert.True(site.IsDisposed)
        Assert.True(Open(GetType(Form1)).Visible)
    End Sub

    <Theory>
    <InlineData("Work_Site_1")>
    <InlineData("Work_Site_2")>
    <InlineData("Work_Site_3")>
    <InlineData("Work_Site_4")>
    <InlineData("Work_Site_5")>
    <InlineData("Sandbox")>
    Public Sub MainMenu_ReturnsToTheMenu_AndVehiclesOnlyMakeASound(ByVal name As String)
        Dim screen = Show(name)
        Dim pictures = screen.Controls.OfType(Of PictureBox)().ToList()
        Dim images = pictures.Select(Function(p) p.BackgroundImage).ToList()
        ' Every picture outside the block pattern is hovered, including the brush and the sandbox
        ' squares; none may change an image or open a form.
        For Each vehicle In pictures.Except(Blocks(screen))
            Raise(vehicle, "OnMouseEnter")
        Next
        Assert.Equal(images, pictures.Select(Function(p) p.BackgroundImage))
        Assert.Equal(1, Application.OpenForms.Count)

        Raise(Ctl(Of Label)(screen, "btn_Main_Menu"), "OnClick")
        Assert.True(screen.IsDisposed)
        Assert.True(Open(GetType(Form1)).Visible)
    End Sub

    <Fact>
    Public Sub Sandbox_SquaresTakeTheChosenItem()
        Dim sandbox = Show("Sandbox")
        Dim brush = Ctl(Of PictureBox)(sandbox, "Block_Brush")
        Dim list = Ctl(Of ListBox)(sandbox, "lb_Blocks")
        Dim items = {"Block_Red_Colored", "Block_Green_Colored", "Block_Grey_Colored", "Block_Yellow_Colored", "Block_Blue_Colored", "Block_Purple_Colored",
                     "Backhoe_Block", "Crane_Block", "Dump_Truck_Block", "Forklift_Block", "Mixer_Truck_Block", "Tractor_Block"}

        ' Before any choice a square takes the brush's start-up image.
        Raise(Ctl(Of PictureBox)(sandbox, "Block_1"), "OnClick")
        Assert.Same(brush.BackgroundImage, Ctl(Of PictureBox)(sandbox, "Block_1").BackgroundImage)

        For i = 1 To 12
            Dim previous = brush.BackgroundImage
            ' List index i selects items(i - 1), with index 0 as the heading row; for example,
            ' index 1 puts the red block on the brush and then on square Block_31.
            list.SelectedIndex = i
            Assert.NotSame(previous, brush.BackgroundImage)
            Assert.Equal(Resource(items(i - 1)), Pixel(brush.BackgroundImage))
            Dim square = Ctl(Of PictureBox)(sandbox, "Block_" & (i + 30))
            Raise(square, "OnClick")
            ' A square takes the same image object the brush holds, so the check is by instance
            ' rather than by pixel.
            Assert.Same(brush.BackgroundImage, square.BackgroundImage)
        Next

        Dim last = brush.BackgroundImage
        list.SelectedIndex = 0
        Assert.Same(last, brush.BackgroundImage)
    End Sub
End Class
