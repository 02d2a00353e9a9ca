''' <summary>
''' The main window. Panel2 is the side bar whose labels open the other windows.
''' </summary>
Public Class Form1
    Private Declare Function SendMessageA Lib "user32" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Private Declare Function ReleaseCapture Lib "user32" () As Integer
    Const WM_NCLBUTTONDOWN As Integer = &HA1
    Const HTCAPTION As Integer = &H2

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        ReleaseCapture()
        SendMessageA(Me.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The saved skin, with the colour and K icon that pifu's Timer3 gives it. Label1 to Label5
        ' take Panel2's colour as their parent's.
        Select Case My.Settings.Teri
            Case "1" : Panel2.BackColor = Color.FromArgb(59, 71, 81) : PictureBox7.Image = My.Resources.K1
            Case "2" : Panel2.BackColor = Color.FromArgb(30, 95, 108) : PictureBox7.Image = My.Resources.K11
            Case "3" : Panel2.BackColor = Color.FromArgb(27, 72, 118) : PictureBox7.Image = My.Resources.K111
            Case "4" : Panel2.BackColor = Color.FromArgb(119, 102, 19) : PictureBox7.Image = My.Resources.K1111
            Case "5" : Panel2.BackColor = Color.FromArgb(112, 26, 26) : PictureBox7.Image = My.Resources.K11111
            Case "6" : Panel2.BackColor = Color.FromArgb(79, 30, 125) : PictureBox7.Image = My.Resources.K111111
        End Select
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Kixkene.Show()
        Me.ShowInTaskbar = False
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Labels 2 to 4 open their window only while Pa is "Jabih"; each window sets it back when it
    ''' has finished opening (pifu: when it is closed).
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If Pa = "Jabih" Then
            Pa = "pifu"
            pifu.Show()
        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If Pa = "Jabih" And komek1 = True Then
            Pa = "Komek"
            Komek.Show()
            Komek.Top = Me.Top + 100
            Komek.Left = Me.Left + 180
            Komek.Timer1.Start()
        End If
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If Pa = "Jabih" Then
            Pa = "Biz"
            Biz.Show()
            Biz.Timer1.Start()
        End If
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Me.Close()
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Ticks 1 to 24 raise Label6 24 px from where pifu puts it, ticks 25 to 150 hold it, ticks
        ' 151 to 174 lower it back, and tick 175 resets the counter and stops.
        eskertw += 1
        If eskertw < 25 Then
            Label6.Top = Label6.Top - 1
        ElseIf eskertw > 150 And eskertw < 175 Then
            Label6.Top = Label6.Top + 1
        ElseIf eskertw = 175 Then
            eskertw = 0
            Timer3.Stop()
        End If
    End Sub
End Class
