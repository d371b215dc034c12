''' <summary>
''' Checks the main menu and where each navigation label leads, using the game's default form
''' instances. Each click is raised through the label's protected OnClick. A screen counts as left
''' once its form is disposed, which Close does for a shown modeless form.
''' </summary>
Public Class MenuTests
    Inherits ScreenTest

    ''' <summary>Lets the test reach the start's protected members as Run does.</summary>
    Private Class Program
        Inherits MyApplication

        ''' <summary>
        ''' OnCreateMainForm assigns MainForm, so calling it here yields the form that Run would
        ''' open first.
        ''' </summary>
        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function

        Function ShutdownRule() As ApplicationServices.ShutdownMode
            Return ShutdownStyle
        End Function
    End Class

    <Fact>
    Public Sub Start_OpensTheMainMenuWithItsThreeChoices()
        Dim program As New Program()
        Dim menu = program.CreateMainForm()
        ' Every screen closes itself after showing the next, the menu included.
        Assert.Equal(ApplicationServices.ShutdownMode.AfterAllFormsClose, program.ShutdownRule())
        Assert.Same(MyProject.Forms.Form1, menu)
        menu.Show()
        ' Only the visible labels are compared, and in this order, so a hidden or reordered choice
        ' fails.
        Assert.Equal({"Work Site", "Sandbox", "Credits"}, {"btn_Work_Site", "btn_Sandbox", "btn_Credits"}.Select(Function(n) Ctl(Of Label)(menu, n)).Where(Function(l) l.Visible).Select(Function(l) l.Text))
    End Sub

    <Theory>
    <InlineData("btn_Work_Site", GetType(Work_Order_1))>
    <InlineData("btn_Sandbox", GetType(Sandbox))>
    <InlineData("btn_Credits", GetType(Credits))>
    Public Sub MainMenu_ChoiceOpensItsScreenAndClosesTheMenu(ByVal choice As String, ByVal screen As Type)
        Dim menu = Show("Form1")
        Raise(Ctl(Of Label)(menu, choice), "OnClick")
        Assert.True(Open(screen).Visible)
        Assert.True(menu.IsDisposed)
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    <InlineData(5)>
    Public Sub GoToWork_OpensItsWorkSiteAndClosesTheOrder(ByVal n As Integer)
        Dim order = Show("Work_Order_" & n)
        Raise(Ctl(Of Label)(order, "btn_gotowork"), "OnClick")
        ' The string indexer of OpenForms matches the form's Name, so Work_Site_N is found without
        ' naming its type.
        Assert.True(Application.OpenForms("Work_Site_" & n).Visible)
        Assert.True(order.IsDisposed)
    End Sub

    <Theory>
    <InlineData("Credits", "btn_Main_Menu", GetType(Form1))>
    <InlineData("Game_Completed", "btn_Credits", GetType(Credits))>
    <InlineData("Try_Again", "btn_OK", Nothing)>
    Public Sub Notice_LabelClosesItAndOpensTheNextScreen(ByVal notice As String, ByVal label As String, ByVal nextScreen As Type)
        Dim screen = Show(notice)
        Raise(Ctl(Of Label)(screen, label), "OnClick")
        Assert.True(screen.IsDisposed)
        If nextScreen IsNot Nothing Then Assert.True(Open(nextScreen).Visible)
        ' Try_Again opens nothing, so no form should remain; the other notices leave only the next
        ' screen open.
        Assert.Equal(If(nextScreen Is Nothing, 0, 1), Application.OpenForms.Count)
    End Sub
End Class
