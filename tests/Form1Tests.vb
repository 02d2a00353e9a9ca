''' <summary>
''' The main window and the windows it opens, through the forms' default instances as the program
''' joins them.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Form1.Label6 must hold this text once a swatch other than the current skin is chosen. It is
    ''' compared whole, so any change to the notice wording must also be made here.
    ''' </summary>
    Private Const Notice As String = "بولشەكتىڭ تەرىسىن وزگەرتۋ ءساتتى بولدى."

    ''' <summary>
    ''' Colours are compared through ToArgb because Color equality also weighs whether a colour is
    ''' named, so two colours with equal ARGB values can still compare unequal. The labels are
    ''' checked along with Panel2 because they take its colour as their parent's and must not hold a
    ''' colour of their own.
    ''' </summary>
    Private Shared Sub AssertSkin(ByVal f As Form1, ByVal skin As Color)
        For Each c As Control In {f.Panel2, f.Label1, f.Label2, f.Label3, f.Label4, f.Label5}
            Assert.Equal(skin.ToArgb(), c.BackColor.ToArgb())
        Next
        ' Only the presence of the K icon is checked, not which resource it is.
        Assert.NotNull(f.PictureBox7.Image)
    End Sub

    ' The notice rests just below its container, right of the side bar.
    Private Shared Sub AssertNoticeOutOfSight(ByVal f As Form1)
        ' A Top at or below the parent's client height puts the notice wholly outside what its
        ' container shows.
        Assert.True(f.Label6.Top >= f.Label6.Parent.ClientSize.Height)
        ' The location passes through screen coordinates into Form1's client space, so the check
        ' still holds when Label6's container is nested inside Form1.
        Assert.True(f.PointToClient(f.Label6.Parent.PointToScreen(f.Label6.Location)).X >= f.Panel2.Right)
    End Sub

    <Fact>
    Sub StartShowsTheSavedSkin()
        Ui.Run(Sub()
                   ' This is set before the first use of Forms.Form1, since Form1_Load reads Teri
                   ' when the window is first shown; "4" maps to the colour (119, 102, 19).
                   LanneTix.My.MySettings.Default.Teri = "4"
                   Dim f = Forms.Form1
                   f.Show()
                   Assert.Equal(New Size(937, 600), f.Size)
                   AssertSkin(f, Color.FromArgb(119, 102, 19))
               End Sub)
    End Sub

    <Fact>
    Sub SmallBarLabelShowsKixkeneAndHidesForm1()
        Ui.Run(Sub()
                   Dim f = Forms.Form1
                   f.Show()
                   Click(f.Label1)
                   Dim k = Forms.Kixkene
                   Assert.True(k.Visible)
                   Assert.True(k.TopMost)
                   ' Kixkene's size is compared after its font scaling: with a 7 x 14 scaling
                   ' font, 408 x 48 becomes 476 x 56.
                   Assert.Equal(Ui.Designed(k, 408, 48), k.Size)
                   Dim screen = System.Windows.Forms.Screen.FromControl(k).WorkingArea
                   ' The bar's centre must lie within one pixel of the working area's centre,
                   ' because halving both widths with integer division can leave it a pixel off.
                   Assert.InRange(k.Left + k.Width \ 2 - (screen.Left + screen.Width \ 2), -1, 1)
                   Assert.False(f.Visible)
                   Assert.False(f.ShowInTaskbar)
                   Assert.Equal(f.Panel2.BackColor, k.Label1.BackColor)
               End Sub)
    End Sub

    <Fact>
    Sub SkinSwatchRecoloursForm1StoresTheSkinAndShowsTheNotice()
        Ui.Run(Sub()
                   LanneTix.My.MySettings.Default.Teri = "1"
                   Dim f = Forms.Form1
                   f.Show()
                   ' Label2 opens pifu only because Ui.Run starts each test with Pa at "Jabih".
                   Click(f.Label2)
                   Dim p = Forms.pifu
                   Assert.True(p.Visible)
                   ' pifu's Timer1 stopping, with Opacity at 1.0, marks the end of its fade-in.
                   Ui.WaitFor(Function() Not p.Timer1.Enabled)
                   Assert.Equal(1.0, p.Opacity)

                   ' The current swatch is applied again, with no notice.
                   Click(p.PictureBox1)
                   Ui.WaitFor(Function() Not p.Timer3.Enabled)
                   Assert.False(f.Timer3.Enabled)
                   Assert.Equal("", f.Label6.Text)

                   AssertNoticeOutOfSight(f)
                   ' Picking swatch 3 must recolour Form1, store "3" in Teri and start the notice.
                   Click(p.PictureBox3)
                   Ui.WaitFor(Function() Not p.Timer3.Enabled)
                   AssertSkin(f, Color.FromArgb(27, 72, 118))
                   Assert.Equal("3", LanneTix.My.MySettings.Default.Teri)
                   Assert.Equal(Notice, f.Label6.Text)
                   ' The lowest Top seen while Form1.Timer3 runs is the notice's peak. Ticks 1 to
                   ' 24 each raise it 1 px, so from 566 it reaches 542, and ticks 151 to 174 bring
                   ' it back to 566.
                   Dim highest = f.Label6.Top
                   Ui.WaitFor(Function()
                                  highest = Math.Min(highest, f.Label6.Top)
                                  Return Not f.Timer3.Enabled
                              End Function)
                   Assert.Equal(566 - 24, highest)
                   ' At its peak the notice must sit fully inside its container.
                   Assert.True(highest + f.Label6.Height <= f.Label6.Parent.ClientSize.Height)
                   Assert.Equal(566, f.Label6.Top)
                   AssertNoticeOutOfSight(f)
                   ' Tick 175 resets the shared counter, so the next notice starts again from
                   ' zero.
                   Assert.Equal(0, LanneTix.Module1.eskertw)

                   ' Enter, press and click are raised in the order a user's click produces them.
                   ' Closing pifu must return Pa to "Jabih" so that the side bar labels work
                   ' again.
                   Ui.Raise(p.PictureBox7, "MouseEnter")
                   Ui.Raise(p.PictureBox7, "MouseDown", Press())
                   Click(p.PictureBox7)
                   Ui.WaitFor(Function() p.IsDisposed)
                   Assert.Equal("Jabih", LanneTix.Module1.Pa)
               End Sub)
    End Sub

    <Fact>
    Sub SavedSkinComesBackAfterARestart()
        Ui.Run(Sub()
                   Dim settings = LanneTix.My.MySettings.Default
                   settings.Teri = "1"
                   Forms.Form1.Show()
                   Click(Forms.Form1.Label2)
                   ' Swatch 5 is chosen, and once its animation ends the setting is saved.
                   Click(Forms.pifu.PictureBox5)
                   Ui.WaitFor(Function() Not Forms.pifu.Timer3.Enabled)
                   settings.Save()
                   ' Overwriting Teri with "1" and then reloading proves that "5" comes from what
                   ' was saved and not from memory.
                   settings.Teri = "1"
                   settings.Reload()
                   ' Dropping the default instances makes the next Forms.Form1 a new window whose
                   ' Load runs again, as it would at a restart.
                   Ui.Fresh()

                   Forms.Form1.Show()
                   AssertSkin(Forms.Form1, Color.FromArgb(112, 26, 26))
                   Assert.Equal("5", Forms.pifu.Label1.Text)
                   Forms.Komek.Show()
                   Assert.NotNull(Forms.Komek.PictureBox3.Image)
               End Sub)
    End Sub

    <Fact>
    Sub HelpOpensBesideForm1WithTabsAndTheVideoView()
        Ui.Run(Sub()
                   Dim f = Forms.Form1
                   f.Show()
                   ' Label3 places Komek 100 px below and 180 px to the right of Form1's corner,
                   ' so (20, 30) gives (200, 130).
                   f.Location = New Point(20, 30)
                   Click(f.Label3)
                   Dim k = Forms.Komek
                   Assert.Equal(New Point(200, 130), k.Location)
                   ' A second window waits for this one to finish opening.
                   Click(f.Label4)
                   ' Pa stays "Komek" until Komek's fade-in ends, so this click opens no Biz.
                   Assert.Empty(Application.OpenForms.OfType(Of Biz)())
                   Ui.WaitFor(Function() Not k.Timer1.Enabled)
                   Assert.Equal(1.0, k.Opacity)
                   Assert.Equal("Jabih", LanneTix.Module1.Pa)
                   ' Komek opens once while it is open.
                   Click(f.Label3)
                   ' Pa is back at "Jabih" here, so Timer1 stays stopped only if komek1 is False
                   ' while Komek is open; the check after closing shows it is set True again.
                   Assert.False(k.Timer1.Enabled)

                   Click(k.Label4)
                   ' Choosing the Label4 tab moves the PictureBox3 marker to Left 166.
                   Assert.Equal(166, k.PictureBox3.Left)
                   ' Hovering the tab just chosen leaves PictureBox4 hidden, while hovering Label2
                   ' shows it at Left 394 until the mouse leaves.
                   Ui.Raise(k.Label4, "MouseEnter")
                   Assert.False(k.PictureBox4.Visible)
                   Ui.Raise(k.Label2, "MouseEnter")
                   Assert.True(k.PictureBox4.Visible)
                   Assert.Equal(394, k.PictureBox4.Left)
                   Ui.Raise(k.Label2, "MouseLeave")
                   Assert.False(k.PictureBox4.Visible)

                   ' The first PictureBox6 click switches to the video view. Komek grows to 937 x
                   ' 650 at Form1's location, hides Form1, shows Panel2 and plays komek.mp4 from
                   ' the startup folder. The player's Text begins with its last call, play or
                   ' stop.
                   Click(k.PictureBox6)
                   Assert.Equal(New Size(937, 650), k.Size)
                   Assert.Equal(f.Location, k.Location)
                   Assert.False(f.Visible)
                   Assert.True(k.Panel2.Visible)
                   Assert.Equal(Application.StartupPath & "\komek.mp4", k.AxWindowsMediaPlayer1.URL)
                   Assert.StartsWith("play", k.AxWindowsMediaPlayer1.Text)

                   ' A second click undoes all of this: Komek returns to 510 x 401 at its earlier
                   ' place, Form1 is shown again and playback stops.
                   Click(k.PictureBox6)
                   Assert.Equal(New Size(510, 401), k.Size)
                   Assert.Equal(New Point(200, 130), k.Location)
                   Assert.True(f.Visible)
                   Assert.StartsWith("stop", k.AxWindowsMediaPlayer1.Text)

                   Click(k.PictureBox2)
                   Ui.WaitFor(Function() k.IsDisposed)
                   Assert.True(LanneTix.Module1.komek1)
               End Sub)
    End Sub

    <Fact>
    Sub AboutOpensInTheSkinColourAndFadesOut()
        Ui.Run(Sub()
                   Dim f = Forms.Form1
                   f.Show()
                   Click(f.Label4)
                   Dim b = Forms.Biz
                   Assert.True(b.Visible)
                   ' Biz opens in the side bar's colour.
                   Assert.Equal(f.Panel2.BackColor, b.Panel1.BackColor)
                   Ui.WaitFor(Function() Not b.Timer1.Enabled)
                   Assert.Equal(1.0, b.Opacity)
                   Assert.Equal("Jabih", LanneTix.Module1.Pa)

                   ' This uses the same press sequence as on pifu, and closing must dispose Biz.
                   Ui.Raise(b.PictureBox2, "MouseEnter")
                   Ui.Raise(b.PictureBox2, "MouseDown", Press())
                   Click(b.PictureBox2)
                   Ui.WaitFor(Function() b.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub CloseLabelEndsTheProgramAndSavesTheSettings()
        Ui.Run(Sub()
                   Dim settings = LanneTix.My.MySettings.Default
                   ' Teri is changed in memory only; nothing in this test saves it.
                   settings.Teri = "6"
                   Dim f = Forms.Form1
                   Dim closed As Boolean
                   ' A Windows Forms timer ticks only inside a message loop, so the close label is
                   ' clicked from within the loop that Application.Run starts.
                   Dim t As New Timer With {.Interval = 50}
                   AddHandler t.Tick, Sub()
                                          ' The timer is stopped first so that the tick runs only
                                          ' once.
                                          t.Stop()
                                          Click(f.Label5)
                                          closed = f.IsDisposed
                                          ' Should the label fail, the program is ended here so that the test does not hang.
                                          If Not closed Then f.Close()
                                      End Sub
                   t.Start()
                   ' Run returns only once the program has ended.
                   LanneTix.My.MyProject.Application.Run(New String() {})
                   t.Dispose()
                   Assert.True(closed)
                   ' Reading "6" after overwriting and reloading shows that the program saved its
                   ' settings as it ended.
                   settings.Teri = "1"
                   settings.Reload()
                   Assert.Equal("6", settings.Teri)
               End Sub)
    End Sub

    <Fact>
    Sub PressingADragHandleDoesNotThrow()
        Ui.Run(Sub()
                   Forms.Form1.Show()
                   Forms.Biz.Show()
                   Forms.Komek.Show()
                   Forms.pifu.Show()
                   ' Each handle gets a left-button press, and the test checks only that no call
                   ' throws. For Form1's Panel2, the press calls ReleaseCapture and sends the
                   ' caption-click message that starts a window drag.
                   For Each handle As Control In {Forms.Form1.Panel2, Forms.Biz.Panel1, Forms.Biz.Label1, Forms.Komek.Label1, Forms.pifu.Panel1}
                       Ui.Raise(handle, "MouseDown", Press())
                   Next
               End Sub)
    End Sub
End Class
