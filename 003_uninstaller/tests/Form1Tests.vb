Imports uninstaller

Public Class Form1Tests
    Inherits FormDriver

    Private Shared ReadOnly InstallFiles As String() = {
        "C:\TOS File Encryptor\120.ico", "C:\TOS File Encryptor\AlphaBlendTextBox.dll",
        "C:\TOS File Encryptor\File Locker Lib.dll", "C:\TOS File Encryptor\Report Bugs.exe",
        "C:\TOS File Encryptor\TOS File Encryptor Setup.inf", "C:\TOS File Encryptor\TOS File Encryptor.exe",
        "C:\TOS File Encryptor\Updater.exe", "C:\TOS File Encryptor\Version.xml",
        "C:\TOS File Encryptor\Fonts\GOTHIC.TTF"}

    Private ReadOnly form As New Form1()

    Public Sub New()
        File.WriteAllText(WindowsFont, "")
    End Sub

    Public Overrides Sub Dispose()
        form.Dispose()
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub Start_ShowsTheConfirmationInTheFallbackFont()
        ShowWithShippedFont(form, "fonts\ARIALNB.TTF")
        Assert.Equal("Arey you sure you want to uninstall TOS File Encryptor?", form.Label2.Text)
        Assert.False(form.Panel1.Visible)
        Assert.Equal("Uninstall", form.Label8.Text)
        Assert.Equal("Cancel", form.Label9.Text)
        Assert.Equal("Liberation Sans Narrow", form.Label8.Font.Name)
    End Sub

    <Theory>
    <InlineData(True, 9)>
    <InlineData(False, 4)>
    Public Sub Uninstall_RemovesTheInstallAndEndsUpdater_ThenCloseCloses(viaLabel As Boolean, present As Integer)
        form.Show()
        For Each f As String In InstallFiles.Take(present)
            File.WriteAllText(f, "x")
        Next
        File.WriteAllText("\TOS File Encryptor.lnk", "x")
        File.Copy("/bin/sleep", "Updater")
        Dim updater As Process = Process.Start(Path.Combine(Scratch, "Updater"), "600")
        Try
            form.Timer1.Interval = 10
            If viaLabel Then Raise(form.Label8, "OnClick", EventArgs.Empty) Else ClickShape(form.ShapeContainer1, form.RectangleShape2)
            Assert.False(form.Label9.Enabled)
            PumpUntil(Function() form.ProgressBar1.Value >= 100)

            Assert.All(InstallFiles, Sub(f) Assert.False(File.Exists(f), f))
            Assert.False(File.Exists("\TOS File Encryptor.lnk"))
            Assert.True(updater.WaitForExit(5000))
            Assert.Equal(uninstaller.My.Resources.del, File.ReadAllBytes("C:\del.cmd"))
            Assert.Equal(uninstaller.My.Resources.fin, File.ReadAllBytes("C:\fin.cmd"))
            Assert.Equal("TOS File Encryptor is successfully uninstalled.", form.Label2.Text)
            Assert.Equal("Close", form.Label8.Text)
            Assert.False(form.Label9.Enabled)
            Assert.False(form.RectangleShape3.Enabled)

            If viaLabel Then Raise(form.Label8, "OnClick", EventArgs.Empty) Else ClickShape(form.ShapeContainer1, form.RectangleShape2)
            Assert.True(form.IsDisposed)
        Finally
            If Not updater.HasExited Then updater.Kill()
        End Try
    End Sub

    ' Where another program holds C:\del.cmd and C:\fin.cmd open, the uninstaller cannot write
    ' them and must run neither. Mono starts "C:\del.cmd" only where a file of that name is
    ' executable, and then runs the path C:/del.cmd, so scripts that leave a mark stand there.
    <Fact>
    Public Sub Uninstall_RunsNoScriptItCouldNotWrite()
        form.Show()
        Directory.CreateDirectory("C:")
        For Each script As String In {"del", "fin"}
            File.WriteAllText("C:/" & script & ".cmd", "#!/bin/sh" & vbLf & "touch '" & Path.Combine(Scratch, script & ".ran") & "'" & vbLf)
            File.WriteAllText("C:\" & script & ".cmd", "")
            Process.Start("chmod", "+x C:/" & script & ".cmd 'C:\" & script & ".cmd'").WaitForExit()
        Next
        Using heldDel As New FileStream("C:\del.cmd", FileMode.Open, FileAccess.Read, FileShare.Read),
              heldFin As New FileStream("C:\fin.cmd", FileMode.Open, FileAccess.Read, FileShare.Read)
            form.Timer1.Interval = 10
            Raise(form.Label8, "OnClick", EventArgs.Empty)
            PumpUntil(Function() form.ProgressBar1.Value >= 100)
            Raise(form.Label8, "OnClick", EventArgs.Empty)
        End Using
        Threading.Thread.Sleep(1000)
        Assert.False(File.Exists("del.ran"))
        Assert.False(File.Exists("fin.ran"))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub Cancel_ClosesTheWindow(viaLabel As Boolean)
        form.Show()
        If viaLabel Then Raise(form.Label9, "OnClick", EventArgs.Empty) Else ClickShape(form.ShapeContainer1, form.RectangleShape3)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub DeleteFilesFromFolder_EmptiesTheTreeButKeepsItsFolders()
        Directory.CreateDirectory(Path.Combine(Scratch, "inst", "sub", "deeper"))
        File.WriteAllText(Path.Combine(Scratch, "inst", "a.txt"), "x")
        File.WriteAllText(Path.Combine(Scratch, "inst", "sub", "b.txt"), "x")
        File.WriteAllText(Path.Combine(Scratch, "inst", "sub", "deeper", "c.txt"), "x")

        form.DeleteFilesFromFolder(Path.Combine(Scratch, "inst"))
        form.DeleteFilesFromFolder(Path.Combine(Scratch, "missing"))

        Assert.Empty(Directory.GetFiles(Path.Combine(Scratch, "inst"), "*", SearchOption.AllDirectories))
        Assert.True(Directory.Exists(Path.Combine(Scratch, "inst", "sub", "deeper")))
    End Sub

    <Fact>
    Public Sub DraggingTheBodyMovesAndDims_HoverTurnsAButtonCoral()
        form.Show()
        AssertDraggingMovesAndDims(form, form.ShapeContainer1, New Point(250, 150))

        Raise(form.ShapeContainer1, "OnMouseMove", Mouse(Inside(form.RectangleShape2)))
        Assert.Equal(Color.Coral, form.RectangleShape2.BackColor)
        Assert.Equal(Color.Coral, form.Label8.BackColor)
        Raise(form.ShapeContainer1, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Color.SeaShell, form.RectangleShape2.BackColor)
        Assert.Equal(Color.SeaShell, form.Label8.BackColor)
    End Sub
End Class
