' Shows a movable dialog with two clickable panels, each a rectangle shape paired with a label.
' RectangleShape2 and Label8 delete LinkShell.dll beside the executable and exit the application,
' while RectangleShape3 and Label9 close only this form. Dragging RectangleShape1 moves the form,
' using the drag flag and the cursor offsets captured on mouse down. Each shape and its label
' share hover colours, so moving over either one turns the pair Coral and leaving either restores
' SeaShell. On load, when ARIALNB.TTF isn't in the Windows fonts folder, three labels get that
' font from a private collection.
Imports System.Drawing.Text
Imports System.IO

Public Class mesgbox
    ''' <summary>
    ''' True only between mouse down and mouse up on RectangleShape1; MouseMove repositions the form
    ''' only while it is set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner at the moment of
    ''' the press.
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer

    Private Sub RectangleShape1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape1.MouseDown
        drag = True
        ' Example: a cursor at screen X 500 over a form with Left 300 stores 200, so a move to X
        ' 560 sets Left to 360 and keeps the grabbed point under the cursor.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
        ' The form fades to 0.8 while being dragged, and MouseUp restores full opacity.
        Me.Opacity = 0.8
    End Sub

    Private Sub RectangleShape1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape1.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub
    Private Sub RectangleShape1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RectangleShape1.MouseUp
        drag = False
        Me.Opacity = 1
    End Sub

    Private Sub mesgbox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The fallback loads the ARIALNB.TTF that ships beside the executable, whatever the
        ' working directory is.
        If File.Exists("C:\Windows\Fonts\ARIALNB.TTF") Then

        Else
            Dim pri As System.Drawing.Text.PrivateFontCollection = _
New System.Drawing.Text.PrivateFontCollection
            pri.AddFontFile(Path.Combine(Application.StartupPath, "ARIALNB.TTF"))
            ' Families(0) is the family loaded from the file, and the three labels share it at 12
            ' points bold.
            Label29.Font = New Font(pri.Families(0), 12, FontStyle.Bold)
            Label9.Font = New Font(pri.Families(0), 12, FontStyle.Bold)
            Label8.Font = New Font(pri.Families(0), 12, FontStyle.Bold)

        End If

    End Sub

    ''' <summary>
    ''' The shape's and the label's Leave handlers both reset the pair, so the highlight clears
    ''' whichever of the two the cursor leaves.
    ''' </summary>
    Private Sub RectangleShape2_MouseLeave(sender As Object, e As EventArgs) Handles RectangleShape2.MouseLeave
        RectangleShape2.BackColor = System.Drawing.Color.SeaShell
        Label8.BackColor = System.Drawing.Color.SeaShell
    End Sub

    Private Sub RectangleShape3_MouseLeave(sender As Object, e As EventArgs) Handles RectangleShape3.MouseLeave
        RectangleShape3.BackColor = System.Drawing.Color.SeaShell
        Label9.BackColor = System.Drawing.Color.SeaShell
    End Sub

    Private Sub RectangleShape2_MouseHover(sender As Object, e As EventArgs) Handles RectangleShape2.MouseHover

    End Sub

    Private Sub RectangleShape3_MouseHover(sender As Object, e As EventArgs) Handles RectangleShape3.MouseHover

    End Sub

    ''' <summary>
    ''' The highlight is set on MouseMove rather than on enter, so it is reapplied on every move.
    ''' Moving from the label onto the shape therefore recolours the pair after the label's Leave
    ''' handler has cleared it.
    ''' </summary>
    Private Sub RectangleShape2_MouseMove(sender As Object, e As MouseEventArgs) Handles RectangleShape2.MouseMove
        RectangleShape2.BackColor = System.Drawing.Color.Coral
        Label8.BackColor = System.Drawing.Color.Coral
    End Sub

    Private Sub RectangleShape3_MouseMove(sender As Object, e As MouseEventArgs) Handles RectangleShape3.MouseMove
        RectangleShape3.BackColor = System.Drawing.Color.Coral
        Label9.BackColor = System.Drawing.Color.Coral
    End Sub

    Private Sub RectangleShape2_MouseDown(sender As Object, e As MouseEventArgs) Handles RectangleShape2.MouseDown

    End Sub

    Private Sub RectangleShape3_MouseDown(sender As Object, e As MouseEventArgs) Handles RectangleShape3.MouseDown

    End Sub

    Private Sub RectangleShape2_MouseUp(sender As Object, e As MouseEventArgs) Handles RectangleShape2.MouseUp

    End Sub

    Private Sub RectangleShape3_MouseUp(sender As Object, e As MouseEventArgs) Handles RectangleShape3.MouseUp

    End Sub

    ''' <summary>
    ''' Label8's text is Blue while hovered, HotPink while pressed, Blue again on release and Black
    ''' once the cursor leaves.
    ''' </summary>
    Private Sub Label8_MouseMove(sender As Object, e As MouseEventArgs) Handles Label8.MouseMove
        Label8.ForeColor = System.Drawing.Color.Blue
        RectangleShape2.BackColor = System.Drawing.Color.Coral
        Label8.BackColor = System.Drawing.Color.Coral
    End Sub

    Private Sub Label8_MouseDown(sender As Object, e As MouseEventArgs) Handles Label8.MouseDown
        Label8.ForeColor = System.Drawing.Color.HotPink
    End Sub

    Private Sub Label8_MouseUp(sender As Object, e As MouseEventArgs) Handles Label8.MouseUp
        Label8.ForeColor = System.Drawing.Color.Blue
    End Sub

    Private Sub Label8_MouseLeave(sender As Object, e As EventArgs) Handles Label8.MouseLeave
        Label8.ForeColor = System.Drawing.Color.Black
        RectangleShape2.BackColor = System.Drawing.Color.SeaShell
        Label8.BackColor = System.Drawing.Color.SeaShell
    End Sub

    Private Sub Label9_MouseMove(sender As Object, e As MouseEventArgs) Handles Label9.MouseMove
        Label9.ForeColor = System.Drawing.Color.Blue
        RectangleShape3.BackColor = System.Drawing.Color.Coral
        Label9.BackColor = System.Drawing.Color.Coral
    End Sub

    Private Sub Label9_MouseDown(sender As Object, e As MouseEventArgs) Handles Label9.MouseDown
        Label9.ForeColor = System.Drawing.Color.HotPink
    End Sub

    Private Sub Label9_MouseUp(sender As Object, e As MouseEventArgs) Handles Label9.MouseUp
        Label9.ForeColor = System.Drawing.Color.Blue
    End Sub

    Private Sub Label9_MouseLeave(sender As Object, e As EventArgs) Handles Label9.MouseLeave
        Label9.ForeColor = System.Drawing.Color.Black
        RectangleShape3.BackColor = System.Drawing.Color.SeaShell
        Label9.BackColor = System.Drawing.Color.SeaShell
    End Sub

    ''' <summary>
    ''' Clicking Label9 or RectangleShape3 only closes this form, unlike the other pair, which exits
    ''' the application.
    ''' </summary>
    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        Me.Close()
    End Sub

    Private Sub RectangleShape3_Click(sender As Object, e As EventArgs) Handles RectangleShape3.Click
        Me.Close()
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

        ' Any exception from the delete, such as the file being in use, is swallowed so that
        ' Application.Exit still runs. File.Delete does not throw when the file is simply absent.
        Try
            File.Delete(Application.StartupPath + "\LinkShell.dll")
        Catch ex As Exception

        End Try
        Application.Exit()
    End Sub

    ''' <summary>
    ''' This repeats Label8_Click, so clicking the panel or its label gives the same result.
    ''' </summary>
    Private Sub RectangleShape2_Click(sender As Object, e As EventArgs) Handles RectangleShape2.Click

        Try
            File.Delete(Application.StartupPath + "\LinkShell.dll")
        Catch ex As Exception

        End Try
        Application.Exit()
    End Sub

    Private Sub RectangleShape1_Click(sender As Object, e As EventArgs) Handles RectangleShape1.Click

    End Sub
End Class
