' Removes an installed application through a small wizard-like window. The user confirms with a
' button, and a timer then drives a 100-step progress display that ends the application's
' processes and deletes its files, shortcuts and menu folders; at the end the window offers a
' Close button. The confirm button and its overlaid label, Label8, share one click path, and
' Label8.Text doubles as the state flag: any text other than "Close" starts the uninstall, while
' "Close" ends the program. Two cmd scripts are written from resources when the uninstall starts.
' delWritten and finWritten record whether each write succeeded, and only a script whose flag is
' set is run: del.cmd when progress reaches its maximum, and fin.cmd on Close.
Imports System.IO

Public Class Form1
    Dim sPath As String
    ''' <summary>
    ''' drag is true from a mouse press on RectangleShape1 until its release. mousex and mousey hold
    ''' the cursor's offset from the form's top-left corner at the moment of the press.
    ''' </summary>
    Dim drag As Boolean
    Dim mousex As Integer
    Dim mousey As Integer
    Dim strUninstallStrings() As String
    ''' <summary>
    ''' Each flag is set only after the matching WriteAllBytes returns, and it is checked before
    ''' that script is run.
    ''' </summary>
    Dim delWritten As Boolean
    Dim finWritten As Boolean

    ''' <summary>
    ''' Keeps the grab point under the cursor while dragging. With the cursor at X 500 and the
    ''' form's Left at 300, mousex is 200; when the cursor then moves to 650, MouseMove sets Left to
    ''' 450.
    ''' </summary>
    Private Sub RectangleShape1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape1.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top

        ' The form is dimmed for the length of the drag and restored to full opacity on MouseUp.
        Me.Opacity = 0.8
    End Sub

    Private Sub RectangleShape1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    Private Sub RectangleShape1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape1.MouseUp
        drag = False
        ' Reset opacity to normal when mouse button is released
        Me.Opacity = 1
    End Sub

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Allows only one copy to run. GetProcessesByName also counts this process, so a count
        ' above one means another copy with the same module name is already running.
        Dim ProcName As String = Diagnostics.Process.GetCurrentProcess.MainModule.ModuleName
        Dim NoExt As String = IO.Path.GetFileNameWithoutExtension(ProcName)
        If Diagnostics.Process.GetProcessesByName(NoExt).Length > 1 Then
            Application.Exit()
        End If

        ' When the font file is present in the system fonts folder, the labels keep the font set
        ' in the designer. Otherwise the bundled copy is loaded.
        If File.Exists("C:\Windows\Fonts\ARIALNB.TTF") Then

        Else

            ' The font ships in the fonts folder beside the executable, whatever the working
            ' directory is. AddFontFile throws if the file is not there.
            Dim pfc As New System.Drawing.Text.PrivateFontCollection
            pfc.AddFontFile(Path.Combine(Application.StartupPath, "fonts\ARIALNB.TTF"))
            Label1.Font = New Font(pfc.Families(0), 12, FontStyle.Bold)
            Label2.Font = New Font(pfc.Families(0), 12, FontStyle.Bold)
            Label8.Font = New Font(pfc.Families(0), 12, FontStyle.Bold)
            Label9.Font = New Font(pfc.Families(0), 12, FontStyle.Bold)
        End If

        Me.Text = "TOS Uninstaller"

        ' Sets the confirmation layout. Label8 sits at X 345 here and is moved to X 356 when its
        ' text changes to "Close". Panel1, which holds the progress display, stays hidden until
        ' the uninstall starts.
        Label2.Location = New Point(69, 108)
        Label2.Text = "Arey you sure you want to uninstall TOS File Encryptor?"
        Panel1.Location = New Point(51, 114)
        Panel1.Hide()
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ' Panel2 starts with zero width and grows by 4 pixels per timer tick, acting as a drawn
        ' progress bar.
        Panel2.Size = New Size(0, 33)
        Label8.Location = New Point(345, 202)
    End Sub

    ''' <summary>
    ''' Each rectangle and its label are recoloured together, so the pair looks like one button.
    ''' Coral is shown while the mouse moves over the pair, and SeaShell is shown once the mouse
    ''' leaves.
    ''' </summary>
    Private Sub RectangleShape2_MouseLeave(sender As Object, e As System.EventArgs) Handles RectangleShape2.MouseLeave
        RectangleShape2.BackColor = Color.SeaShell
        Label8.BackColor = Color.SeaShell
    End Sub
    Private Sub RectangleShape3_MouseLeave(sender As Object, e As System.EventArgs) Handles RectangleShape3.MouseLeave
        RectangleShape3.BackColor = Color.SeaShell
        Label9.BackColor = Color.SeaShell
    End Sub

    Private Sub RectangleShape2_MouseHover(sender As Object, e As System.EventArgs) Handles RectangleShape2.MouseHover

    End Sub

    Private Sub RectangleShape3_MouseHover(sender As Object, e As System.EventArgs) Handles RectangleShape3.MouseHover

    End Sub

    Private Sub RectangleShape2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape2.MouseMove
        RectangleShape2.BackColor = Color.Coral
        Label8.BackColor = Color.Coral
    End Sub
    Private Sub RectangleShape3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape3.MouseMove
        RectangleShape3.BackColor = Color.Coral
        Label9.BackColor = Color.Coral
    End Sub


    Private Sub RectangleShape2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape2.MouseDown

    End Sub
    Private Sub RectangleShape3_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape3.MouseDown

    End Sub


    Private Sub RectangleShape2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape2.MouseUp

    End Sub
    Private Sub RectangleShape3_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape3.MouseUp

    End Sub



    ''' <summary>
    ''' The label's text colour gives press feedback: blue while hovered or released, hot pink while
    ''' pressed, and black once the mouse leaves.
    ''' </summary>
    Private Sub Label8_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseMove
        Label8.ForeColor = Color.Blue
        RectangleShape2.BackColor = Color.Coral
        Label8.BackColor = Color.Coral
    End Sub
    Private Sub Label8_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseDown
        Label8.ForeColor = Color.HotPink
    End Sub
    Private Sub Label8_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label8.MouseUp
        Label8.ForeColor = Color.Blue
    End Sub
    Private Sub Label8_MouseLeave(sender As Object, e As System.EventArgs) Handles Label8.MouseLeave
        Label8.ForeColor = Color.Black
        RectangleShape2.BackColor = Color.SeaShell
        Label8.BackColor = Color.SeaShell
    End Sub

    Private Sub Label9_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label9.MouseMove
        Label9.ForeColor = Color.Blue
        RectangleShape3.BackColor = Color.Coral
        Label9.BackColor = Color.Coral
    End Sub
    Private Sub Label9_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label9.MouseDown
        Label9.ForeColor = Color.HotPink
    End Sub
    Private Sub Label9_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label9.MouseUp
        Label9.ForeColor = Color.Blue
    End Sub
    Private Sub Label9_MouseLeave(sender As Object, e As System.EventArgs) Handles Label9.MouseLeave
        Label9.ForeColor = Color.Black
        RectangleShape3.BackColor = Color.SeaShell
        Label9.BackColor = Color.SeaShell
    End Sub

    ''' <summary>
    ''' Label9 and RectangleShape3 both close the form without uninstalling anything. Both are
    ''' disabled once the uninstall starts and are not re-enabled afterwards.
    ''' </summary>
    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click
        Me.Close()
    End Sub

    Private Sub RectangleShape3_Click(sender As System.Object, e As System.EventArgs) Handles RectangleShape3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Before the uninstall, a click starts it. After completion the timer has set the text to
    ''' "Close", and a click then runs fin.cmd and exits.
    ''' </summary>
    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        If Label8.Text = "Close" Then
            Try
                ' fin.cmd is run only if this program wrote it when the timer started; a file
                ' that could not be overwritten is someone else's.
                If finWritten Then Shell("C:\fin.cmd", AppWinStyle.Hide)
            Catch ex As Exception

            End Try
            Me.Close()
        Else
            ' Every button is disabled so that the uninstall cannot be started twice or cancelled
            ' midway. The timer alone re-enables Label8 and RectangleShape2 when it finishes.
            Timer1.Start()
            Label8.Enabled = False
            Label9.Enabled = False
            RectangleShape2.Enabled = False
            RectangleShape3.Enabled = False
            Label2.Location = New Point(50, 90)
            Label2.Text = "Uninstalling..."
            Panel1.Show()

            Try
                ' WriteAllBytes replaces any existing file at this path. If the write fails, the
                ' flag stays False and the script is never run.
                File.WriteAllBytes("C:\del.cmd", My.Resources.del)
                delWritten = True
            Catch ex As Exception

            End Try
            Try
                File.WriteAllBytes("C:\fin.cmd", My.Resources.fin)
                finWritten = True
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Walks the folder tree depth-first and deletes every file, but leaves all directories in
    ''' place, even when empty. A missing folder is skipped. The walk has no Try, so any exception
    ''' from a delete propagates to the caller and stops the rest of the walk.
    ''' </summary>
    Public Sub DeleteFilesFromFolder(ByVal Folder As String)
        If Directory.Exists(Folder) Then
            For Each File As String In Directory.GetFiles(Folder)
                IO.File.Delete(File)
            Next
            For Each Dir As String In Directory.GetDirectories(Folder)
                DeleteFilesFromFolder(Dir)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Each tick advances progress by one step. From step 20 onward, the tick also deletes the
    ''' installed files and shortcuts; at step 100 it runs del.cmd and switches the window to its
    ''' finished state.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try

            ' Each process name has its own Try, so a failure on one name does not stop the other
            ' names from being ended. Within a single loop, an exception ends that loop early.
            ' Because the loops run on every tick, a process that restarts is ended again on the
            ' next tick.
            For Each proc As Process In Process.GetProcesses
                If proc.ProcessName = "File Encryptor" Then
                    proc.Kill()
                End If
            Next
        Catch ex As Exception

        End Try

        Try

            For Each proc As Process In Process.GetProcesses
                If proc.ProcessName = "Report Bugs" Then
                    proc.Kill()
                End If
            Next

        Catch ex As Exception

        End Try
        Try
            For Each proc As Process In Process.GetProcesses
                If proc.ProcessName = "Updater" Then
                    proc.Kill()
                End If
            Next
        Catch ex As Exception

        End Try
        Try
            For Each proc As Process In Process.GetProcesses
                If proc.ProcessName = "TOS File Encryptor" Then
                    proc.Kill()
                End If
            Next
        Catch ex As Exception

        End Try


        ' Progress is also shown as text and in the title bar. At step 50, for example, Panel2 is
        ' 200 pixels wide and the title reads "Uninstalling.. 50%".
        ProgressBar1.Value += 1
        Panel2.Size = New Size(ProgressBar1.Value * 4, 33)

        Label2.Text = "Uninstalling.. " & ProgressBar1.Value & "%"
        Me.Text = Label2.Text
        ' The whole removal block runs again on every tick from 20 to 100, which is 81 passes.
        ' Files that are still locked while their processes shut down are therefore retried until
        ' the end.
        If ProgressBar1.Value >= 20 Then

            ' Each delete has its own Try, so a file that stays locked does not skip the rest.
            For Each installFile As String In {
                "C:\TOS File Encryptor\120.ico",
                "C:\TOS File Encryptor\AlphaBlendTextBox.dll",
                "C:\TOS File Encryptor\File Locker Lib.dll",
                "C:\TOS File Encryptor\Report Bugs.exe",
                "C:\TOS File Encryptor\TOS File Encryptor Setup.inf",
                "C:\TOS File Encryptor\TOS File Encryptor.exe",
                "C:\TOS File Encryptor\Updater.exe",
                "C:\TOS File Encryptor\Version.xml",
                "C:\TOS File Encryptor\Fonts\GOTHIC.TTF"}
                Try
                    File.Delete(installFile)
                Catch ex As Exception

                End Try
            Next
            ' Each shortcut is checked with File.Exists before it is deleted and has its own Try.
            ' A shortcut that is missing, or that cannot be deleted, therefore does not affect the
            ' rest.
            Try
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonDesktopDirectory) & "\TOS File Encryptor.lnk") Then
                    File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.CommonDesktopDirectory) & "\TOS File Encryptor.lnk")
                End If
            Catch ex As Exception

            End Try
            Try
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\TOS File Encryptor.lnk") Then
                    File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\TOS File Encryptor.lnk")
                End If
            Catch ex As Exception

            End Try
            Try
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Programs) & "\TOS File Encryptor\TOS File Encryptor.lnk") Then
                    File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.Programs) & "\TOS File Encryptor\TOS File Encryptor.lnk")
                End If
            Catch ex As Exception

            End Try
            Try
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonPrograms) & "\TOS File Encryptor\TOS File Encryptor.lnk") Then
                    File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.CommonPrograms) & "\TOS File Encryptor\TOS File Encryptor.lnk")
                End If
            Catch ex As Exception

            End Try
            Try
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonPrograms) & "\TOS File Encryptor.lnk") Then
                    File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.CommonPrograms) & "\TOS File Encryptor.lnk")
                End If
            Catch ex As Exception

            End Try
            Try
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Programs) & "\TOS File Encryptor.lnk") Then
                    File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.Programs) & "\TOS File Encryptor.lnk")
                End If
            Catch ex As Exception

            End Try
            ' Directory.Delete is not recursive here, so it fails while the folder still has
            ' contents. The Programs shortcut inside this folder was already removed above, so the
            ' folder can go in the same pass.
            Try
                If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Programs) & "\TOS File Encryptor") Then
                    Directory.Delete(Environment.GetFolderPath(Environment.SpecialFolder.Programs) & "\TOS File Encryptor")
                End If
            Catch ex As Exception

            End Try
            Try
                If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonPrograms) & "\TOS File Encryptor") Then
                    Directory.Delete(Environment.GetFolderPath(Environment.SpecialFolder.CommonPrograms) & "\TOS File Encryptor")
                End If
            Catch ex As Exception

            End Try
            ' In these two start-menu folders, the folder is deleted before the shortcut it
            ' contains. On the first pass the folder delete fails because the shortcut is still
            ' there; the shortcut is then removed, and the folder goes on the next tick.
            Try
                If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.StartMenu) & "\TOS File Encryptor") Then
                    Directory.Delete(Environment.GetFolderPath(Environment.SpecialFolder.StartMenu) & "\TOS File Encryptor")
                End If
            Catch ex As Exception

            End Try
            Try
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.StartMenu) & "\TOS File Encryptor\TOS File Encryptor.lnk") Then
                    File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.StartMenu) & "\TOS File Encryptor\TOS File Encryptor.lnk")
                End If
            Catch ex As Exception

            End Try
            Try
                If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonStartMenu) & "\TOS File Encryptor") Then
                    Directory.Delete(Environment.GetFolderPath(Environment.SpecialFolder.CommonStartMenu) & "\TOS File Encryptor")
                End If
            Catch ex As Exception

            End Try
            Try
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonStartMenu) & "\TOS File Encryptor\TOS File Encryptor.lnk") Then
                    File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.CommonStartMenu) & "\TOS File Encryptor\TOS File Encryptor.lnk")
                End If
            Catch ex As Exception

            End Try
            Try
                ' The path is built from the user name under a fixed C:\Users profile layout
                ' rather than from a special-folder lookup.
                If File.Exists("C:\Users\" & Environment.UserName & "\AppData\Roaming\Microsoft\Windows\Start Menu\TOS File Encryptor.lnk") Then
                    File.Delete("C:\Users\" & Environment.UserName & "\AppData\Roaming\Microsoft\Windows\Start Menu\TOS File Encryptor.lnk")
                End If
            Catch ex As Exception

            End Try
        End If


        ' Reached on step 100. del.cmd is started hidden, and Shell does not wait for it to
        ' finish. Only Label8 and RectangleShape2 are re-enabled, and Label8's new text "Close"
        ' turns their next click into exit.
        If ProgressBar1.Value >= ProgressBar1.Maximum Then
            Try
                If delWritten Then Shell("C:\del.cmd", AppWinStyle.Hide)
            Catch ex As Exception

            End Try
            Timer1.Stop()
            Label2.Location = New Point(69, 108)
            Panel1.Hide()
            Label2.Text = "TOS File Encryptor is successfully uninstalled."
            Label8.Location = New Point(356, 202)
            Label8.Text = "Close"
            Label8.Enabled = True
            RectangleShape2.Enabled = True
            Me.Text = "TOS Uninstaller"
        End If


    End Sub

    ''' <summary>
    ''' Repeats Label8_Click step for step, so that clicks on the rectangle and clicks on its
    ''' overlaid label behave alike. Any change to one handler has to be made in both.
    ''' </summary>
    Private Sub RectangleShape2_Click(sender As System.Object, e As System.EventArgs) Handles RectangleShape2.Click
        If Label8.Text = "Close" Then
            Try
                If finWritten Then Shell("C:\fin.cmd", AppWinStyle.Hide)
            Catch ex As Exception

            End Try
            Me.Close()
        Else
            Timer1.Start()
            Label8.Enabled = False
            Label9.Enabled = False
            RectangleShape2.Enabled = False
            RectangleShape3.Enabled = False
            Label2.Location = New Point(50, 90)
            Label2.Text = "Uninstalling..."
            Panel1.Show()

            Try
                File.WriteAllBytes("C:\del.cmd", My.Resources.del)
                delWritten = True
            Catch ex As Exception

            End Try
            Try
                File.WriteAllBytes("C:\fin.cmd", My.Resources.fin)
                finWritten = True
            Catch ex As Exception

            End Try
        End If
    End Sub

End Class
