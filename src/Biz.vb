''' <summary>
''' A form that drags the window from Panel1 or Label1, draws a silver frame on each paint, and
''' animates itself with two timers. Timer1 slides it down while raising opacity, and Timer2,
''' started by clicking PictureBox2, slides it down while lowering opacity and then disposes it.
''' Both timers count with the shared M10.
''' </summary>
Public Class Biz
    Private Declare Function SendMessageA Lib "user32" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Declare Function ReleaseCapture Lib "user32" Alias "ReleaseCapture" () As Integer
    Const WM_NCLBUTTONDOWN As Integer = &HA1
    Const HTCAPTION As Integer = &H2


    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown, Label1.MouseDown
        ' Releasing capture and then posting a left-button-down on the caption lets Windows run
        ' its own window drag.
        ReleaseCapture()
        SendMessageA(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub
    Private Sub Biz_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim p As New Pen(Brushes.Silver, 2)
        'Left
        e.Graphics.DrawLine(p, 0, 0, 0, Me.Height)
        'Top
        e.Graphics.DrawLine(p, 0, 0, Me.Width, 0)
        'Right
        e.Graphics.DrawLine(p, Me.Width, 0, Me.Width - 1, Me.Height)
        'Bottom
        e.Graphics.DrawLine(p, 0, Me.Height, Me.Width, Me.Height - 1)
        ' A new pen is made on every paint, so it is disposed here each time.
        p.Dispose()
    End Sub
    Dim M10 As Integer = 1
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' M10 starts at 1 and stops at 10, so nine ticks move the form 9 pixels and change opacity
        ' by 9 × 0.12 = 1.08 in total.
        M10 = M10 + 1
        Me.Top = Me.Top + 1
        Me.Opacity = Me.Opacity + 0.12
        If M10 = 10 Then
            M10 = 1
            Pa = "Jabih"
            Timer1.Enabled = False
        End If
    End Sub

    Dim M2 As Integer = 1
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Uses M10, which Timer1 reset to 1, so the fade-out also takes nine ticks before
        ' disposal.
        M10 = M10 + 1
        Me.Top = Me.Top + 1
        Me.Opacity = Me.Opacity - 0.12
        If M10 = 10 Then
            M10 = 1
            Me.Dispose()
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Timer2.Start()
    End Sub
    Private Sub PictureBox2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        ' Hover, leave and press each show a different button image.
        PictureBox2.Image = My.Resources.Bekitw2
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = My.Resources.Bekitw1
    End Sub

    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.Image = My.Resources.Bekitw3
    End Sub

    Private Sub Biz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Copies Form1.Panel2's colour so this form matches it.
        Panel1.BackColor = Form1.Panel2.BackColor
        Label2.ForeColor = Form1.Panel2.BackColor
    End Sub
End Class
