' Forms are shared state (default instances, Application.OpenForms), so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: drives the game's own forms through their default instances and closes
''' whatever is still open once a test ends.
''' </summary>
Public MustInherit Class ScreenTest
    Implements IDisposable

    ''' <summary>Shows the default instance of the named form, as the game's Show calls do.</summary>
    Protected Shared Function Show(ByVal name As String) As Form
        Dim screen = CType(MyProject.Forms.GetType().GetProperty(name).GetValue(MyProject.Forms), Form)
        screen.Show()
        Return screen
    End Function

    Protected Shared Function Open(ByVal kind As Type) As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) kind.IsInstanceOfType(f))
    End Function

    Protected Shared Function Ctl(Of T As Control)(ByVal screen As Form, ByVal name As String) As T
        Return CType(screen.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Raises a protected On... method (OnClick, OnMouseEnter, OnTick) as Windows Forms would.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    Protected Shared Function Timer(ByVal screen As Form, ByVal name As String) As Timer
        Return CType(screen.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(screen), Timer)
    End Function

    ''' <summary>The centre pixel, enough to tell the placeholder art's colours apart.</summary>
    Protected Shared Function Pixel(ByVal image As Image) As Integer
        Return CType(image, Bitmap).GetPixel(image.Width \ 2, image.Height \ 2).ToArgb()
    End Function

    Protected Shared Function Resource(ByVal name As String) As Integer
        Return Pixel(CType(Block_Builder.My.Resources.ResourceManager.GetObject(name), Image))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each screen In Application.OpenForms.Cast(Of Form)().ToList()
            screen.Close()
        Next
    End Sub
End Class
