''' <summary>
''' Runs a small theme-picker window whose six swatch images choose a theme index d and push it to
''' Form1. pifu_Load seeds d from Label1.Text and highlights the matching swatch. A swatch click
''' sets d, may show a confirmation on Form1, and enables Timer3, whose next tick recolours Form1
''' and the swatches and then switches itself off. Timer1 and Timer2 share the M10 step counter to
''' slide the window down while fading it in or out, and Timer2 disposes the window at the end of
''' its run. The constructor adds a drop shadow to the window class, and Panel1 serves as a drag
''' handle.
''' </summary>
Public Class pifu

    Declare Auto Function SetClassLong Lib "user32.dll" Alias "SetClassLong" (ByVal hwnd As IntPtr, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer
    Declare Auto Function GetClassLong Lib "user32.dll" Alias "GetClassLong" (ByVal hwnd As IntPtr, ByVal nIndex As Integer) As Integer
    ''' <summary>
    ''' In Win32, GCL_STYLE (-26) is the index of the class style and CS_DROPSHADOW (&amp;H20000) is
    ''' the style bit that draws a shadow under the window.
    ''' </summary>
    Private Const CS_DropSHADOW As Integer = &H20000
    Private Const GCL_STYLE As Integer = (-26)

    Sub New()
        MyBase.New()
        Me.InitializeComponent()


        ' Reads the current class style and ORs in the shadow bit, so the existing style bits are
        ' kept. Because this changes the window class rather than this one window, every window of
        ' the same class picks up the shadow.
        SetClassLong(Me.Handle, GCL_STYLE, GetClassLong(Me.Handle, GCL_STYLE) Or CS_DropSHADOW)
    End Sub

    ''' <summary>
    ''' Step counter shared by Timer1_Tick and Timer2_Tick. It starts at 1 and is reset to 1 on
    ''' reaching 10, so each animation lasts nine ticks.
    ''' </summary>
    Dim M10 As Integer = 1
    Dim M2 As Integer = 1


    ''' <summary>
    ''' Closing goes through the Timer2 fade-out rather than an immediate close, and the form is
    ''' disposed only when that run ends.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Timer2.Enabled = True
        Pa = "Jabih"
    End Sub
    Private Sub PictureBox7_MouseEnter(sender As Object, e As EventArgs) Handles PictureBox7.MouseEnter
        PictureBox7.Image = My.Resources._02
    End Sub

    Private Sub PictureBox7_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox7.MouseLeave
        PictureBox7.Image = My.Resources._01
    End Sub

    Private Sub PictureBox7_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox7.MouseDown
        ' There is no MouseUp handler, so the pressed image stays until MouseLeave restores _01.
        PictureBox7.Image = My.Resources._03
    End Sub

    ''' <summary>
    ''' Each of the nine ticks moves the window down one pixel and adds 0.12 opacity. That totals
    ''' 1.08, enough to go from 0 to fully opaque, because Form.Opacity is held within 0 to 1.
    ''' Resetting M10 to 1 leaves Timer2 a full nine-step run.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        M10 += 1
        Me.Top += 1
        Me.Opacity += 0.12
        If M10 = 10 Then
            M10 = 1
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Timer1_Tick but lowers opacity. Since both timers advance the same M10, they are
    ''' meant to run one at a time; overlapping runs would cut each other short.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        M10 += 1
        Me.Top += 1
        Me.Opacity -= 0.12
        If M10 = 10 Then
            M10 = 1
            ' Dispose ends the window here. Nothing after this tick runs for this instance.
            Dispose()
        End If
    End Sub

    ''' <summary>
    ''' ReleaseCapture drops the mouse capture the panel took on the press. Sending WM_NCLBUTTONDOWN
    ''' with HTCAPTION then makes Windows treat the press as one on the title bar, so its own move
    ''' loop drags the window until the button is released.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        ReleaseCapture()
        SendMessageA(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub


    Private Declare Function SendMessageA Lib "user32" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Declare Function ReleaseCapture Lib "user32" () As Integer
    ''' <summary>
    ''' Win32 values: hit-test code 2 is the caption area, and &amp;HA1 is the non-client
    ''' left-button-down message.
    ''' </summary>
    Private Const HTCAPTION = 2
    Private Const WM_NCLBUTTONDOWN = &HA1

    ''' <summary>
    ''' d holds the selected theme, from 1 to 6. pifu_Load sets it to the saved theme, and the swatch
    ''' clicks change it.
    ''' </summary>
    Dim d As Integer = 1

    ''' <summary>
    ''' Runs once per swatch click: it applies the theme in d to Form1 and to the swatches, then
    ''' disables itself. If d is outside 1 to 6, no branch matches, the timer stays enabled and
    ''' later ticks repeat the label copy.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick


        ' Label1 keeps the theme number as text, and pifu_Load reads it back to seed d.
        Label1.Text = d

        ' Picks Form1's PictureBox7 image from the twelve combinations of d and Ulken. For
        ' example, d = 3 with Ulken False gives L222.
        If d = 1 And Ulken = True Then
            Form1.PictureBox7.Image = My.Resources.K1

        ElseIf d = 2 And Ulken = True Then
            Form1.PictureBox7.Image = My.Resources.K11
        ElseIf d = 3 And Ulken = True Then
            Form1.PictureBox7.Image = My.Resources.K111
        ElseIf d = 4 And Ulken = True Then
            Form1.PictureBox7.Image = My.Resources.K1111
        ElseIf d = 5 And Ulken = True Then
            Form1.PictureBox7.Image = My.Resources.K11111
        ElseIf d = 6 And Ulken = True Then
            Form1.PictureBox7.Image = My.Resources.K111111

        ElseIf d = 1 And Ulken = False Then
            Form1.PictureBox7.Image = My.Resources.L2
        ElseIf d = 2 And Ulken = False Then
            Form1.PictureBox7.Image = My.Resources.L22
        ElseIf d = 3 And Ulken = False Then
            Form1.PictureBox7.Image = My.Resources.L222
        ElseIf d = 4 And Ulken = False Then
            Form1.PictureBox7.Image = My.Resources.L2222
        ElseIf d = 5 And Ulken = False Then
            Form1.PictureBox7.Image = My.Resources.L22222
        ElseIf d = 6 And Ulken = False Then
            Form1.PictureBox7.Image = My.Resources.L222222

        End If

        ' Each swatch has a normal image (_101, _111, _121, _131, _141, _151) and a selected image
        ' without the trailing 1. Only the swatch matching d gets its selected image; for d = 4,
        ' PictureBox4 shows _13 and the other five show their normal images.
        If d = 1 Then
            PictureBox1.Image = My.Resources._10
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._151
            Form1.Panel2.BackColor = Color.FromArgb(59, 71, 81)

            Timer3.Enabled = False
        ElseIf d = 2 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._11
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._151
            Form1.Panel2.BackColor = Color.FromArgb(30, 95, 108)
            Timer3.Enabled = False
        ElseIf d = 3 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._12
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._151
            Form1.Panel2.BackColor = Color.FromArgb(27, 72, 118)
            Timer3.Enabled = False

        ElseIf d = 4 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._13
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._151
            Form1.Panel2.BackColor = Color.FromArgb(119, 102, 19)
            Timer3.Enabled = False
        ElseIf d = 5 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._14
            PictureBox6.Image = My.Resources._151
            Form1.Panel2.BackColor = Color.FromArgb(112, 26, 26)
            Timer3.Enabled = False
        ElseIf d = 6 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._15
            Form1.Panel2.BackColor = Color.FromArgb(79, 30, 125)
            Timer3.Enabled = False
        End If

        ' Must follow the colour branch so that Form1's five labels take the Panel2 colour just
        ' set rather than the previous one.
        Form1.Label1.BackColor = Form1.Panel2.BackColor
        Form1.Label2.BackColor = Form1.Panel2.BackColor
        Form1.Label3.BackColor = Form1.Panel2.BackColor
        Form1.Label4.BackColor = Form1.Panel2.BackColor
        Form1.Label5.BackColor = Form1.Panel2.BackColor

    End Sub


    ''' <summary>
    ''' The confirmation appears only when the theme actually changes. Form1.Label6 is placed at (9,
    ''' 566), eskertw is reset to 0, and Form1.Timer3 is stopped before it is started so its
    ''' interval begins again. Clicking the current swatch skips the message but still sets d and
    ''' re-enables Timer3, so the theme is reapplied.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        If d <> 1 Then
            Form1.Timer3.Stop()
            eskertw = 0
            Form1.Label6.Location = New Point(2 + 7, 24 + 542)
            Form1.Label6.Text = "بولشەكتىڭ تەرىسىن وزگەرتۋ ءساتتى بولدى."
            Form1.Timer3.Start()
        End If
        d = 1
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1_Click, for theme 2.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        If d <> 2 Then
            Form1.Timer3.Stop()
            eskertw = 0
            Form1.Label6.Location = New Point(2 + 7, 24 + 542)
            Form1.Label6.Text = "بولشەكتىڭ تەرىسىن وزگەرتۋ ءساتتى بولدى."
            Form1.Timer3.Start()
        End If
        d = 2
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1_Click, for theme 3.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        If d <> 3 Then
            Form1.Timer3.Stop()
            eskertw = 0
            Form1.Label6.Location = New Point(2 + 7, 24 + 542)
            Form1.Label6.Text = "بولشەكتىڭ تەرىسىن وزگەرتۋ ءساتتى بولدى."
            Form1.Timer3.Start()
        End If
        d = 3
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1_Click, for theme 4.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        If d <> 4 Then
            Form1.Timer3.Stop()
            eskertw = 0
            Form1.Label6.Location = New Point(2 + 7, 24 + 542)
            Form1.Label6.Text = "بولشەكتىڭ تەرىسىن وزگەرتۋ ءساتتى بولدى."
            Form1.Timer3.Start()
        End If
        d = 4
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1_Click, for theme 5.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        If d <> 5 Then
            Form1.Timer3.Stop()
            eskertw = 0
            Form1.Label6.Location = New Point(2 + 7, 24 + 542)
            Form1.Label6.Text = "بولشەكتىڭ تەرىسىن وزگەرتۋ ءساتتى بولدى."
            Form1.Timer3.Start()
        End If
        d = 5
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1_Click, for theme 6.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        If d <> 6 Then
            Form1.Timer3.Stop()
            eskertw = 0
            Form1.Label6.Location = New Point(2 + 7, 24 + 542)
            Form1.Label6.Text = "بولشەكتىڭ تەرىسىن وزگەرتۋ ءساتتى بولدى."
            Form1.Timer3.Start()
        End If
        d = 6
        Timer3.Enabled = True
    End Sub

    Private Sub pifu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Label1.Text holds the saved Teri value and is converted to a number for each comparison.
        ' A non-numeric value raises InvalidCastException. A number outside 1 to 6 leaves the
        ' designer images in place. Only d and the swatches are set here; the main window is not
        ' recoloured. d starts at the saved theme, so only a different swatch shows the confirmation.
        d = Label1.Text
        ' Each branch repeats the swatch part of Timer3_Tick for the saved theme. For example, a
        ' saved "3" fails the first two comparisons and gives PictureBox3 the image _12.
        If Label1.Text = 1 Then

            PictureBox1.Image = My.Resources._10
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._151

            ' Keeping Timer3 off means opening the window pushes nothing to Form1; only a swatch
            ' click re-enables it.
            Timer3.Enabled = False
        ElseIf Label1.Text = 2 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._11
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._151

            Timer3.Enabled = False
        ElseIf Label1.Text = 3 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._12
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._151

            Timer3.Enabled = False
        ElseIf Label1.Text = 4 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._13
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._151

            Timer3.Enabled = False
        ElseIf Label1.Text = 5 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._14
            PictureBox6.Image = My.Resources._151

            Timer3.Enabled = False
        ElseIf Label1.Text = 6 Then
            PictureBox1.Image = My.Resources._101
            PictureBox2.Image = My.Resources._111
            PictureBox3.Image = My.Resources._121
            PictureBox4.Image = My.Resources._131
            PictureBox5.Image = My.Resources._141
            PictureBox6.Image = My.Resources._15


            Timer3.Enabled = False
        End If

    End Sub

End Class
