''' <summary>
''' A borderless help window that the user drags by Label1, that fades in with Timer1, and that
''' fades out and disposes itself with Timer2. Both timers count ticks in the shared field M10 and
''' set the shared values komek1 and Pa. On load it picks one of six images from the text of
''' pifu.Label1. Label2 to Label5 act as tabs: PictureBox3 marks the chosen tab, PictureBox4 shows
''' the hover, and PictureBox5 shows the content. PictureBox6 switches the window between a small
''' size and a large size; the large size covers Form1, hides it and plays a video.
''' </summary>
Public Class Komek

    Private Declare Function SendMessageA Lib "user32" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Declare Function ReleaseCapture Lib "user32" () As Integer
    ''' <summary>
    ''' HTCAPTION makes the system treat the press as a press on the title bar, so the user can drag
    ''' the borderless window.
    ''' </summary>
    Const HTCAPTION As Integer = 2
    Const WM_NCLBUTTONDOWN As Integer = &HA1

    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        ' Mouse capture is released first so that the label does not keep the mouse and the system
        ' move can begin.
        ReleaseCapture()
        SendMessageA(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    ''' <summary>
    ''' Both timers use this counter. Each starts at 1 and stops at 10, so one fade lasts nine
    ''' ticks, and the counter goes back to 1 for the next fade.
    ''' </summary>
    Dim M10 As Integer = 1
    Dim M2 As Integer = 1
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' The window does not close here; Timer2 fades it out and disposes it.
        Timer2.Start()
        Form1.Visible = True
    End Sub
    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.Image = My.Resources.Komek_Bekitw2
    End Sub
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = My.Resources.Komek_Bekitw1
    End Sub
    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.Image = My.Resources.Komek_Bekitw3
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        M10 = M10 + 1
        ' Each tick moves the window down 1 pixel and adds 0.12 to the opacity. Nine ticks add
        ' 1.08, and Opacity stops at 1.0, so the window ends fully opaque.
        Me.Top = Me.Top + 1
        Me.Opacity = Me.Opacity + 0.12
        If M10 = 10 Then
            M10 = 1
            ' The fade-in is finished: komek1 is cleared, Pa is set, and the timer turns itself
            ' off.
            komek1 = False
            Pa = "Jabih"
            Timer1.Enabled = False
        End If
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        M10 = M10 + 1
        Me.Top = Me.Top + 1
        ' This mirrors Timer1, taking away 0.12 for each of the nine ticks, so from full opacity
        ' the window ends near zero before it is disposed.
        Me.Opacity = Me.Opacity - 0.12
        If M10 = 10 Then
            M10 = 1
            ' komek1 is set before Dispose, because the window is gone after that call.
            komek1 = True
            Me.Dispose()
        End If
    End Sub
    Private Sub Komek_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AxWindowsMediaPlayer1.Ctlcontrols.stop()
        ' The label text is turned into a number for each comparison. Any value other than 1 to 6
        ' leaves PictureBox3 with its current image.
        If pifu.Label1.Text = 1 Then
            PictureBox3.Image = My.Resources.Komek1
        ElseIf pifu.Label1.Text = 2 Then
            PictureBox3.Image = My.Resources.Komek2
        ElseIf pifu.Label1.Text = 3 Then
            PictureBox3.Image = My.Resources.Komek3
        ElseIf pifu.Label1.Text = 4 Then
            PictureBox3.Image = My.Resources.Komek4
        ElseIf pifu.Label1.Text = 5 Then
            PictureBox3.Image = My.Resources.Komek5
        ElseIf pifu.Label1.Text = 6 Then
            PictureBox3.Image = My.Resources.Komek6
        End If
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' The X position of PictureBox3 records which tab is chosen; the MouseEnter handlers below
        ' compare against these same X values (394, 279, 166, 51).
        PictureBox3.Location = New System.Drawing.Point(394, 93)
        PictureBox5.Image = My.Resources.Koxhrw
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        PictureBox3.Location = New System.Drawing.Point(279, 93)
        PictureBox5.Image = My.Resources.Baptalim1
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        PictureBox3.Location = New System.Drawing.Point(166, 93)
        PictureBox5.Image = My.Resources.Kixkene
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        PictureBox3.Location = New System.Drawing.Point(51, 93)
        PictureBox5.Image = My.Resources.Teri
    End Sub
    Private Sub Label2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        ' The hover marker appears only when the tab under the mouse is not the chosen one. For
        ' example, after a Label2 click the Left of PictureBox3 is 394, so hovering Label2 shows
        ' nothing.
        If PictureBox3.Left <> 394 Then
            PictureBox4.Visible = True
            PictureBox4.Location = New System.Drawing.Point(394, 93)
        End If
    End Sub
    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        PictureBox4.Visible = False
    End Sub
    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        If PictureBox3.Left <> 279 Then
            PictureBox4.Visible = True
            PictureBox4.Location = New System.Drawing.Point(279, 93)
        End If
    End Sub
    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        PictureBox4.Visible = False
    End Sub
    Private Sub Label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        If PictureBox3.Left <> 166 Then
            PictureBox4.Visible = True
            PictureBox4.Location = New System.Drawing.Point(166, 93)
        End If
    End Sub
    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        PictureBox4.Visible = False
    End Sub
    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        If PictureBox3.Left <> 51 Then
            PictureBox4.Visible = True
            PictureBox4.Location = New System.Drawing.Point(51, 93)
        End If
    End Sub
    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        PictureBox4.Visible = False
    End Sub
    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' The size 937x650 is the only sign of the large mode, and every PictureBox6 handler
        ' checks it. To collapse, the window returns to 510x401 at 100 pixels below and 180 to the
        ' right of Form1, and the video stops.
        If Me.Size = New System.Drawing.Size(937, 650) Then
            Form1.Visible = True
            PictureBox6.Image = My.Resources.Hoyw1
            Me.Size = New System.Drawing.Size(510, 401)
            Me.Top = Form1.Top + 100
            Me.Left = Form1.Left + 180
            Panel2.Visible = False
            AxWindowsMediaPlayer1.Ctlcontrols.stop()
        Else
            Form1.Visible = False
            PictureBox6.Image = My.Resources.Tohtatw1
            ' In the large mode the window sits exactly on Form1, which is hidden, and komek.mp4
            ' is loaded from the application's startup folder.
            Me.Top = Form1.Top
            Me.Left = Form1.Left
            Me.Size = New System.Drawing.Size(937, 650)
            Panel2.Visible = True
            AxWindowsMediaPlayer1.URL = Application.StartupPath & "\komek.mp4"
            AxWindowsMediaPlayer1.Ctlcontrols.play()
        End If
    End Sub
    Private Sub PictureBox6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseEnter
        ' The hover and press images follow the current mode, so the button shows the action that
        ' a click will do.
        If Me.Size = New System.Drawing.Size(937, 650) Then
            PictureBox6.Image = My.Resources.Tohtatw2
        Else
            PictureBox6.Image = My.Resources.Hoyw2
        End If
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        If Me.Size = New System.Drawing.Size(937, 650) Then
            PictureBox6.Image = My.Resources.Tohtatw1
        Else
            PictureBox6.Image = My.Resources.Hoyw1
        End If
    End Sub
    Private Sub PictureBox6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
        If Me.Size = New System.Drawing.Size(937, 650) Then
            PictureBox6.Image = My.Resources.Tohtatw3
        Else
            PictureBox6.Image = My.Resources.Hoyw3
        End If
    End Sub
End Class
