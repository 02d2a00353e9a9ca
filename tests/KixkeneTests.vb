''' <summary>
''' The typing bar and the shaping rules it rests on, through Kixkene's default instance as the
''' program opens it.
''' </summary>
Public Class KixkeneTests

    ''' <summary>
    ''' The KeyPress handler may replace KeyChar in the event args, so the returned character is
    ''' what the text box would receive for that key.
    ''' </summary>
    Private Shared Function Typed(ByVal k As Kixkene, ByVal key As Char) As Char
        Dim e As New KeyPressEventArgs(key)
        Ui.Raise(k.TextBox1, "KeyPress", e)
        Return e.KeyChar
    End Function

    ''' <summary>
    ''' Sets the text, then raises Enter as a KeyDown, the event on which the bar copies its text.
    ''' </summary>
    Private Shared Sub Enter(ByVal k As Kixkene, ByVal text As String)
        k.TextBox1.Text = text
        Ui.Raise(k.TextBox1, "KeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Opens the bar the way the user does, from Form1's Label1, so that Form1 is hidden behind it.
    ''' </summary>
    Private Shared Function OpenBar() As Kixkene
        Forms.Form1.Show()
        Click(Forms.Form1.Label1)
        Return Forms.Kixkene
    End Function

    <Fact>
    Sub KeysBecomeKazakhLettersUntilAltKTurnsTheMappingOff()
        Ui.Run(Sub()
                   Dim k = OpenBar()
                   ' Letters map whatever their case, a bracket maps to a guillemet, and digits
                   ' pass through unchanged.
                   Assert.Equal("چ"c, Typed(k, "q"c))
                   Assert.Equal("ف"c, Typed(k, "F"c))
                   Assert.Equal("»"c, Typed(k, "["c))
                   Assert.Equal("1"c, Typed(k, "1"c))
                   ' Alt+K turns the mapping off, and a second Alt+K turns it back on.
                   Ui.Raise(k.TextBox1, "KeyDown", New KeyEventArgs(Keys.K Or Keys.Alt))
                   Assert.Equal("q"c, Typed(k, "q"c))
                   Ui.Raise(k.TextBox1, "KeyDown", New KeyEventArgs(Keys.K Or Keys.Alt))
                   Assert.Equal("چ"c, Typed(k, "q"c))
               End Sub)
    End Sub

    <Fact>
    Sub EnterCopiesTheShapedReversedTextAndShowsTheNotice()
        Ui.Run(Sub()
                   Dim k = OpenBar()
                   Dim start = k.Label2.Top
                   ' Five letters give four glyphs because lam and alef become one ligature, and
                   ' the glyphs are copied in reverse order.
                   Enter(k, "سالام")
                   Assert.Equal("ﻡﻻﺎﺳ", Clipboard.GetText())
                   ' The lowest Top seen while Timer4 runs is the notice's peak, 47 px above its
                   ' start, and the notice must end back where it started.
                   Dim highest = start
                   Ui.WaitFor(Function()
                                  highest = Math.Min(highest, k.Label2.Top)
                                  Return Not k.Timer4.Enabled
                              End Function)
                   Assert.Equal(start - 47, highest)
                   Assert.Equal(start, k.Label2.Top)
               End Sub)
    End Sub

    <Fact>
    Sub EnterReversesEachLineOnItsOwnTurnsBracketsAndIgnoresAnEmptyBox()
        Ui.Run(Sub()
                   Dim k = OpenBar()
                   Enter(k, "بب" & vbNewLine & "(ب) «ب»")
                   ' Each line is reversed on its own and the lines keep their order. After
                   ' reversal every bracket is swapped for its mate, so "(" and "«" still open
                   ' each pair.
                   Assert.Equal("ﺐﺑ" & vbNewLine & "«ﺏ» (ﺏ)", Clipboard.GetText())

                   ' The clipboard is primed and the earlier notice is allowed to finish, so an
                   ' empty box must leave both untouched.
                   Clipboard.SetText("before")
                   Ui.WaitFor(Function() Not k.Timer4.Enabled)
                   Enter(k, "")
                   Assert.Equal("before", Clipboard.GetText())
                   Assert.False(k.Timer4.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub AylanKGivesEachLetterItsFormFromItsNeighbours()
        Ui.Run(Sub()
                   Dim k = OpenBar()
                   ' AylanK shapes in logical order without reversing. A lone letter takes its
                   ' isolated form, and a run of three takes initial, medial and final forms.
                   Assert.Equal("ﺏ", k.AylanK("ب"))
                   Assert.Equal("ﺑﺒﺐ", k.AylanK("ببب"))
                   ' Alef does not join forward, so the letter after it starts a new form.
                   Assert.Equal("ﺑﺎﺏ", k.AylanK("باب"))
                   ' Lam followed by alef becomes a single ligature, which takes its joined form
                   ' after a preceding beh.
                   Assert.Equal("ﻻ", k.AylanK("لا"))
                   Assert.Equal("ﺑﻼ", k.AylanK("بلا"))
                   ' A space or a Latin letter breaks joining, so each beh here stands isolated.
                   Assert.Equal("ﺏ xﺏ", k.AylanK("ب xب"))
                   ' Heh and qaf follow the same positional rule.
                   Assert.Equal("ﮬﮭﮫ", k.AylanK("ھھھ"))
                   Assert.Equal("ﻗﻘﻖ", k.AylanK("ققق"))
               End Sub)
    End Sub

    <Fact>
    Sub BarmuLooksForTheCharacterInTheTable()
        Ui.Run(Sub()
                   Dim k = OpenBar()
                   ' barmu is True only when the character occurs in the table string, and an
                   ' empty table holds nothing.
                   Assert.True(k.barmu("ابت", "ب"))
                   Assert.False(k.barmu("ابت", "x"))
                   Assert.False(k.barmu("", "ب"))
               End Sub)
    End Sub

    <Fact>
    Sub BarCollapsesWhenTheTextBoxLosesFocusAndLabel1ExpandsAndDragsIt()
        Ui.Run(Sub()
                   Dim k = OpenBar()
                   ' Another window takes the focus, as when the user clicks elsewhere.
                   Dim elsewhere As New Form()
                   Dim box As New TextBox()
                   elsewhere.Controls.Add(box)
                   elsewhere.Show()
                   box.Focus()
                   ' Losing the focus to another window shrinks the bar to 48 x 48, after which
                   ' Timer2 is stopped.
                   Ui.WaitFor(Function() k.Size = New Size(48, 48))
                   Assert.False(k.Timer2.Enabled)

                   k.TextBox1.Focus()
                   ' With the focus back in TextBox1, clicking Label1 runs Timer3 until the bar is
                   ' 408 x 48 again.
                   Click(k.Label1)
                   Ui.WaitFor(Function() Not k.Timer3.Enabled)
                   Assert.Equal(New Size(408, 48), k.Size)

                   Dim start = k.Location
                   ' Dragging Label1 moves the window by the mouse's travel: pressed at (10, 10)
                   ' and moved to (30, 25), it shifts by (20, 15).
                   Ui.Raise(k.Label1, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
                   Ui.Raise(k.Label1, "MouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
                   Assert.Equal(New Point(start.X + 20, start.Y + 15), k.Location)
                   elsewhere.Dispose()
               End Sub)
    End Sub

    <Fact>
    Sub DoubleClickOrTheMenuGoesBackToTheMainWindow()
        Ui.Run(Sub()
                   ' Both the double click on Label1 and the menu item must restore Form1 at 937 x
                   ' 600, show it in the taskbar and hide the bar. The second pass reopens the bar
                   ' from the Form1 that the first pass restored.
                   For Each back As Action(Of Kixkene) In {Sub(bar As Kixkene) Ui.Raise(bar.Label1, "DoubleClick"),
                                                           Sub(bar As Kixkene) bar.ۇلكەنToolStripMenuItem.PerformClick()}
                       Dim k = OpenBar()
                       back(k)
                       Assert.True(Forms.Form1.Visible)
                       Assert.Equal(New Size(937, 600), Forms.Form1.Size)
                       Assert.True(Forms.Form1.ShowInTaskbar)
                       Assert.False(k.Visible)
                   Next
               End Sub)
    End Sub
End Class
