Imports System.Reflection
Imports Microsoft.VisualBasic.PowerPacks

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a form as the mouse does: it calls the controls' protected On... methods, so that the
''' form's own Handles wiring and the shape container's routing run. Each test gets a scratch
''' current folder, where the Windows paths of the forms are plain file names.
''' </summary>
Public MustInherit Class FormDriver
    Implements IDisposable

    Private ReadOnly home As String = Environment.CurrentDirectory
    Protected ReadOnly Scratch As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ' Where this file exists, the forms keep "Arial Narrow"; else they load a private copy of the font.
    Protected Const WindowsFont As String = "C:\Windows\Fonts\ARIALNB.TTF"
    Private Const LiberationNarrow As String = "/usr/share/fonts/truetype/liberation/LiberationSansNarrow-Bold.ttf"

    Protected Sub New()
        Directory.CreateDirectory(Scratch)
        Environment.CurrentDirectory = Scratch
    End Sub

    Protected Shared Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Protected Shared Function Mouse(p As Point) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0)
    End Function

    Protected Shared Function Inside(shape As RectangleShape) As Point
        Return shape.Location + New Size(shape.Size.Width \ 2, shape.Size.Height \ 2)
    End Function

    Protected Shared Sub ClickShape(container As ShapeContainer, shape As RectangleShape)
        Raise(container, "OnMouseClick", Mouse(Inside(shape)))
    End Sub

    ' Presses the form's body at p, moves the cursor by (40, 20) and lets go: the form follows the
    ' cursor and is dimmed to 0.8 while held.
    Protected Shared Sub AssertDraggingMovesAndDims(form As Form, container As ShapeContainer, p As Point)
        Dim start As Point = form.Location
        Cursor.Position = New Point(300, 300)
        Raise(container, "OnMouseDown", Mouse(p))
        Assert.Equal(0.8, form.Opacity)
        Cursor.Position = New Point(340, 320)
        Raise(container, "OnMouseMove", Mouse(p))
        Assert.Equal(start + New Size(40, 20), form.Location)
        Raise(container, "OnMouseUp", Mouse(p))
        Assert.Equal(1.0, form.Opacity)
    End Sub

    ' Shows the form without the Windows font file, with Liberation Sans Narrow shipped beside the
    ' executable under fontFile; the current folder stays the scratch folder.
    Protected Shared Sub ShowWithShippedFont(form As Form, fontFile As String)
        File.Delete(WindowsFont)
        Dim shipped As String = Path.Combine(Application.StartupPath, fontFile)
        File.Copy(LiberationNarrow, shipped, True)
        Try
            form.Show()
        Finally
            File.Delete(shipped)
        End Try
    End Sub

    Protected Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(20)
        Do Until done() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = home
        Directory.Delete(Scratch, True)
    End Sub
End Class
