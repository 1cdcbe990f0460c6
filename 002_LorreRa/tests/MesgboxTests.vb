Imports LorreRa

Public Class MesgboxTests
    Inherits FormDriver

    Private ReadOnly dialog As New mesgbox()

    Public Sub New()
        File.WriteAllText(WindowsFont, "")
    End Sub

    Public Overrides Sub Dispose()
        dialog.Dispose()
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub Start_ShowsTheMessageAndButtonsInTheFallbackFont()
        ShowWithShippedFont(dialog, "ARIALNB.TTF")
        Assert.Equal("GARDAVAN File Encryptor is already installed.", dialog.Label29.Text)
        Assert.Equal("Reinstall", dialog.Label9.Text)
        Assert.Equal("Cancel", dialog.Label8.Text)
        Assert.All({dialog.Label29, dialog.Label9, dialog.Label8}, Sub(l) Assert.Equal("Liberation Sans Narrow", l.Font.Name))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub Reinstall_ClosesTheDialog(viaLabel As Boolean)
        dialog.Show()
        If viaLabel Then Raise(dialog.Label9, "OnClick", EventArgs.Empty) Else ClickShape(dialog.ShapeContainer1, dialog.RectangleShape3)
        Assert.True(dialog.IsDisposed)
    End Sub

    <Theory>
    <InlineData(True, True)>
    <InlineData(False, False)>
    Public Sub Cancel_DeletesLinkShellAndExitsTheApplication(viaLabel As Boolean, linkShellThere As Boolean)
        Dim linkShell As String = Application.StartupPath + "\LinkShell.dll"
        If linkShellThere Then File.WriteAllText(linkShell, "x")
        Dim setup As New Form()
        setup.Show()
        dialog.Show()
        If viaLabel Then Raise(dialog.Label8, "OnClick", EventArgs.Empty) Else ClickShape(dialog.ShapeContainer1, dialog.RectangleShape2)
        Assert.False(File.Exists(linkShell))
        Assert.True(dialog.IsDisposed)
        Assert.True(setup.IsDisposed)
    End Sub

    <Fact>
    Public Sub DraggingTheBodyMovesAndDims_ButtonsHighlight()
        dialog.Show()
        AssertDraggingMovesAndDims(dialog, dialog.ShapeContainer1, New Point(200, 30))

        Raise(dialog.ShapeContainer1, "OnMouseMove", Mouse(Inside(dialog.RectangleShape2)))
        Assert.Equal(Color.Coral, dialog.RectangleShape2.BackColor)
        Raise(dialog.Label8, "OnMouseDown", Mouse(Point.Empty))
        Assert.Equal(Color.HotPink, dialog.Label8.ForeColor)
        Raise(dialog.Label8, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Color.SeaShell, dialog.RectangleShape2.BackColor)
        Assert.Equal(Color.SeaShell, dialog.Label8.BackColor)
    End Sub
End Class
