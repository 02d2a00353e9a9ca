''' <summary>
''' Provides a small strip window around a text box where typed keys are remapped through a pair of
''' character tables, and pressing Enter reshapes the text with AylanK, reverses each line, swaps
''' bracket pairs and puts the result on the clipboard. The strip can be dragged by Label1. Timer1
''' watches for the text box losing focus and then starts Timer2, which collapses the strip to a
''' 48-pixel square; clicking Label1 widens it back through Timer3. Timer4 slides Label2 up and back
''' down after each copy, and Form1 is the larger window this strip hands over to.
''' </summary>
Public Class Kixkene

    ''' <summary>
    ''' Cursor position inside Label1 when the left button went down; MouseMove measures the drag
    ''' distance from it.
    ''' </summary>
    Dim prepoint As Point


    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        If e.Button = MouseButtons.Left Then
            prepoint = e.Location
        End If
    End Sub

    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        '-----------移动-----------
        If e.Button = MouseButtons.Left Then
            ' Because the label travels with the form, e.Location stays relative to the grab
            ' point, so each move shifts the form by the cursor's offset from prepoint; e.g.
            ' grabbing at (10,5) and moving to (14,5) moves the form 4 pixels right.
            Me.Top = Me.Top + (e.Location.Y - prepoint.Y)
            Me.Left = Me.Left + (e.Location.X - prepoint.X)
        End If
    End Sub

    ''' <summary>
    ''' Both this menu item and a double-click on Label1 show Form1 at 937 by 600 with a taskbar
    ''' button, then hide this strip.
    ''' </summary>
    Private Sub ۇلكەنToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ۇلكەنToolStripMenuItem.Click
        Form1.Show()
        Form1.Size = New Size(937, 600)
        Form1.ShowInTaskbar = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not only this form.
    ''' </summary>
    Private Sub بەكىتۋToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بەكىتۋToolStripMenuItem.Click
        End
    End Sub

    Private Sub Kixkene_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Reads Form1 through its default instance, so Form1 is created here if it does not exist
        ' yet.
        Label1.BackColor = Form1.Panel2.BackColor
    End Sub

    ''' <summary>
    ''' Polls until the text box has lost focus, then starts the Timer2 collapse once and disables
    ''' itself.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If TextBox1.Focused = False Then
            Timer2.Enabled = True
            ' Resets the shrink counter so the collapse starts from full width.
            onim = 0
            Timer1.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Pixels removed from the 408-pixel width so far during a collapse; typed Object, so the
    ''' arithmetic on it is late bound.
    ''' </summary>
    Dim onim As Object = 0
    ''' <summary>
    ''' Pixels added to the 48-pixel collapsed width so far during an expand.
    ''' </summary>
    Dim onim2 As Object = 0
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick


        ' Each tick takes 20 pixels: 408, 388, and so on, reaching 48 after 18 ticks, when the
        ' equality test below stops the timer; opacity drops by 0.18 over that run.
        onim += 20
        Me.Size = New Size(408 - onim, 48)
        ' Panel1 is resized with the form so it fills the strip at every step.
        Panel1.Size = Me.Size
        Me.Opacity -= 0.01

        ' Exact equality is the only stop test, so the step of 20 has to divide 408 minus 48,
        ' which is 360, evenly.
        If Me.Size = New Size(48, 48) Then
            Timer2.Enabled = False
        End If

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        ' Mirror of Timer2: 48 plus 20 per tick reaches 408 after 18 ticks.
        onim2 += 20
        Me.Size = New Size(48 + onim2, 48)
        Panel1.Size = Me.Size
        Me.Opacity += 0.01
        If Me.Size = New Size(408, 48) Then
            ' Ends the expand by setting opacity outright rather than relying on the small
            ' per-tick increases.
            Me.Opacity = 100
            Timer3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Zeroing both counters makes the next collapse or expand start from its own end size.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        onim = 0
        onim2 = 0

        ' Re-arms the focus watch so the strip collapses again after the user leaves the text box.
        Timer1.Enabled = True
        ' Only a fully collapsed strip is expanded; clicking an open strip just re-arms Timer1.
        If Me.Size = New Size(48, 48) Then
            Timer3.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' For each character, checks whether the previous one is in AylanDepne and the next one is in
    ''' Toshkuchi, and picks its replacement from one of four Select tables on that basis.
    ''' Characters with no Case in the chosen table come out unchanged. The result is in logical
    ''' order; TextBox1_KeyDown reverses it afterwards.
    ''' </summary>
    Public Function AylanK(ByVal JimiTxt As String) As String
        ' The "R" sentinels give the first and last real characters a neighbour, and since "R" is
        ' in neither table those ends count as not joined; e.g. "ab" becomes "RabR", and at i=1
        ' the previous character is "R", the current "a" and the next "b".
        JimiTxt = "R" & JimiTxt & "R"
        Dim AylanDepne, Toshkuchi, ChiqirdiO As String
        ChiqirdiO = ""
        ' Characters that connect to what follows them; only the previous character is tested
        ' against this set.
        AylanDepne = "ئمنبغعشلكقجىحخگفسھپڭيتېچﭘﭙﭼﭽﮔﮕﮪﮫﮬﮭ﯑﯒ﯕﯖﯦﯧﯨﯩﯸﯻﺉﺋﺌﺑﺒﺗﺘﺟﺠﺧﺨﺣﺤﺳﺴﺷﺸﻏﻐﻋﻌﻓﻔﻗﻘﻛﻜﻟﻠﻣﻤﻧﻨﻫﻬﻳﻴ"
        ' Characters that connect to what precedes them; only the next character is tested against
        ' this set.
        Toshkuchi = "ئمنبۈغعشزلكۆجقىخحگەافدژسھپوڭۇيترېۋچﭗﭙﭻﭽﮋﮓﮕﮫﮭ﯑﯒ﯔﯖﯘﯚﯜﯟﯥﯧﯩﯫﯭﯯﯱﯳﯵﯷﯺﺊﺌﺎﺐﺒﺖﺘﺞﺠﺦﺨﺢﺤﺪﺮﺰﺲﺴﺶﺸﻎﻐﻊﻌﻒﻔﻖﻘﻚﻜﻞﻠﻢﻤﻦﻨﻪﻬﻮﻰﻲﻴﻼ"


        Dim Ch() As String
        ' One slot per padded character; the two slots for the sentinels are never filled.
        ReDim Ch(Len(JimiTxt) - 1)

        ' Mid is 1-based, so for the 0-based i, Mid(i) is the previous character, Mid(i+1) the
        ' current one and Mid(i+2) the next.
        For i As Integer = 0 To Len(JimiTxt) - 1
            ' DoEvents on every character keeps the window responsive, but lets other events run
            ' in the middle of a conversion.
            Application.DoEvents()
            ' Skips the two sentinels, so only the caller's characters reach the output.
            If i > 0 And i < Len(JimiTxt) - 1 Then
                ' Joined on both sides: the previous character connects forward and the next one
                ' connects back.
                If barmu(AylanDepne, Mid(JimiTxt, i, 1)) = True And barmu(Toshkuchi, Mid(JimiTxt, i + 2, 1)) = True Then
                    Select Case Mid(JimiTxt, i + 1, 1)
                        Case "پ"
                            Ch(i) = "ﭙ"
                        Case "ﻻ" : Ch(i) = "ﻼ"
                        Case "چ"
                            Ch(i) = "ﭽ"
                        Case "ژ"
                            Ch(i) = "ﮋ"
                        Case "گ"
                            Ch(i) = "ﮕ"
                        Case "ھ"
                            Ch(i) = "ﮭ"
                        Case "ڭ"
                            Ch(i) = "ﯖ"
                        Case "ۇ"
                            Ch(i) = "ﯘ"
                        Case "ۆ"
                            Ch(i) = "ﯚ"
                        Case "ۈ"
                            Ch(i) = "ﯜ"
                        Case "ۋ"
                            Ch(i) = "ﯟ"
                        Case "ې"
                            Ch(i) = "ﯧ"
                        Case "ى"
                            Ch(i) = "ﯩ"
                        Case "ئ"
                            Ch(i) = "ﺌ"
                        Case "ا"
                            Ch(i) = "ﺎ"
                        Case "ب"
                            Ch(i) = "ﺒ"
                        Case "ت"
                            Ch(i) = "ﺘ"
                        Case "ج"
                            Ch(i) = "ﺠ"
                        Case "خ"
                            Ch(i) = "ﺨ"
                        Case "ح"
                            Ch(i) = "ﺤ"
                        Case "د"
                            Ch(i) = "ﺪ"
                        Case "ر"
                            Ch(i) = "ﺮ"
                        Case "ز"
                            Ch(i) = "ﺰ"
                        Case "س"
                            Ch(i) = "ﺴ"
                        Case "ش"
                            Ch(i) = "ﺸ"
                        Case "غ"
                            Ch(i) = "ﻐ"
                        Case "ع"
                            Ch(i) = "ﻌ"
                        Case "ف"
                            Ch(i) = "ﻔ"
                        Case "ق"
                            Ch(i) = "ﻘ"
                        Case "ك"
                            Ch(i) = "ﻜ"
                        Case "ل"
                            Ch(i) = "ﻠ"
                        Case "م"
                            Ch(i) = "ﻤ"
                        Case "ن"
                            Ch(i) = "ﻨ"
                        Case "ە"
                            Ch(i) = "ﻪ"
                        Case "ھ"
                            Ch(i) = "ﻬ"
                        Case "و"
                            Ch(i) = "ﻮ"
                        Case "ي"
                            Ch(i) = "ﻴ"
                        Case Else
                            Ch(i) = Mid(JimiTxt, i + 1, 1)
                    End Select
                ElseIf barmu(AylanDepne, Mid(JimiTxt, i, 1)) = False And barmu(Toshkuchi, Mid(JimiTxt, i + 2, 1)) = False Then

                    Select Case Mid(JimiTxt, i + 1, 1)
                        Case "پ"
                            Ch(i) = "ﭖ"
                        Case "ﻻ" : Ch(i) = "ﻻ"
                        Case "چ"
                            Ch(i) = "ﭺ"
                        Case "ژ"
                            Ch(i) = "ﮊ"
                        Case "گ"
                            Ch(i) = "ﮒ"
                        Case "ھ"
                            Ch(i) = "ﮪ"
                        Case "ڭ"
                            Ch(i) = "ﯓ"
                        Case "ۇ"
                            Ch(i) = "ﯗ"
                        Case "ۆ"
                            Ch(i) = "ﯙ"
                        Case "ۈ"
                            Ch(i) = "ﯛ"
                        Case "ۋ"
                            Ch(i) = "ﯞ"
                        Case "ې"
                            Ch(i) = "ﯤ"
                        Case "ى"
                            Ch(i) = "ﻯ"
                        Case "ئ"
                            Ch(i) = "ﺋ"
                        Case "ا"
                            Ch(i) = "ﺍ"
                        Case "ب"
                            Ch(i) = "ﺏ"
                        Case "ت"
                            Ch(i) = "ﺕ"
                        Case "ج"
                            Ch(i) = "ﺝ"
                        Case "خ"
                            Ch(i) = "ﺥ"
                        Case "ح"
                            Ch(i) = "ح"
                        Case "د"
                            Ch(i) = "ﺩ"
                        Case "ر"
                            Ch(i) = "ﺭ"
                        Case "ز"
                            Ch(i) = "ﺯ"
                        Case "س"
                            Ch(i) = "ﺱ"
                        Case "ش"
                            Ch(i) = "ﺵ"
                        Case "غ"
                            Ch(i) = "ﻍ"
                        Case "ع"
                            Ch(i) = "ع"
                        Case "ف"
                            Ch(i) = "ﻑ"
                        Case "ق"
                            Ch(i) = "ﻕ"
                        Case "ك"
                            Ch(i) = "ﻙ"
                        Case "ل"
                            Ch(i) = "ﻝ"
                        Case "م"
                            Ch(i) = "ﻡ"
                        Case "ن"
                            Ch(i) = "ﻥ"
                        Case "ە"
                            Ch(i) = "ﻩ"
                        Case "ھ"
                            Ch(i) = "ﻫ"
                        Case "و"
                            Ch(i) = "ﻭ"
                        Case "ي"
                            Ch(i) = "ﻱ"
                        Case Else
                            Ch(i) = Mid(JimiTxt, i + 1, 1)
                    End Select
                ElseIf barmu(AylanDepne, Mid(JimiTxt, i, 1)) = False And barmu(Toshkuchi, Mid(JimiTxt, i + 2, 1)) = True Then

                    Select Case Mid(JimiTxt, i + 1, 1)
                        Case "پ"
                            Ch(i) = "ﭘ"
                        Case "ﻻ" : Ch(i) = "ﻻ"
                        Case "چ"
                            Ch(i) = "ﭼ"
                        Case "ژ"
                            Ch(i) = "ﮊ"
                        Case "گ"
                            Ch(i) = "ﮔ"
                        Case "ھ"
                            Ch(i) = "ﮬ"
                        Case "ڭ"
                            Ch(i) = "ﯕ"
                        Case "ۇ"
                            Ch(i) = "ﯗ"
                        Case "ۆ"
                            Ch(i) = "ﯙ"
                        Case "ۈ"
                            Ch(i) = "ﯛ"
                        Case "ۋ"
                            Ch(i) = "ﯞ"
                        Case "ې"
                            Ch(i) = "ﯦ"
                        Case "ى"
                            Ch(i) = "ﯨ"
                        Case "ئ"
                            Ch(i) = "ﺋ"
                        Case "ا"
                            Ch(i) = "ﺍ"
                        Case "ب"
                            Ch(i) = "ﺑ"
                        Case "ت"
                            Ch(i) = "ﺗ"
                        Case "ج"
                            Ch(i) = "ﺟ"
                        Case "خ"
                            Ch(i) = "ﺧ"
                        Case "ح"
                            Ch(i) = "ﺣ"
                        Case "د"
                            Ch(i) = "ﺩ"
                        Case "ر"
                            Ch(i) = "ﺭ"
                        Case "ز"
                            Ch(i) = "ﺯ"
                        Case "س"
                            Ch(i) = "ﺳ"
                        Case "ش"
                            Ch(i) = "ﺷ"
                        Case "غ"
                            Ch(i) = "ﻏ"
                        Case "ع"
                            Ch(i) = "ﻋ"
                        Case "ف"
                            Ch(i) = "ﻓ"
                        Case "ق"
                            Ch(i) = "ﻗ"
                        Case "ك"
                            Ch(i) = "ﻛ"
                        Case "ل"
                            Ch(i) = "ﻟ"
                        Case "م"
                            Ch(i) = "ﻣ"
                        Case "ن"
                            Ch(i) = "ﻧ"
                        Case "ە"
                            Ch(i) = "ﻩ"
                        Case "ھ"
                            Ch(i) = "ﻫ"
                        Case "و"
                            Ch(i) = "ﻭ"
                        Case "ي"
                            Ch(i) = "ﻳ"
                        Case Else
                            Ch(i) = Mid(JimiTxt, i + 1, 1)
                    End Select
                ElseIf barmu(AylanDepne, Mid(JimiTxt, i, 1)) = True And barmu(Toshkuchi, Mid(JimiTxt, i + 2, 1)) = False Then

                    Select Case Mid(JimiTxt, i + 1, 1)
                        Case "پ"
                            Ch(i) = "ﭗ"
                        Case "ﻻ" : Ch(i) = "ﻼ"
                        Case "چ"
                            Ch(i) = "ﭻ"
                        Case "ژ"
                            Ch(i) = "ﮋ"
                        Case "گ"
                            Ch(i) = "ﮓ"
                        Case "ھ"
                            Ch(i) = "ﮫ"
                        Case "ڭ"
                            Ch(i) = "ﯔ"
                        Case "ۇ"
                            Ch(i) = "ﯘ"
                        Case "ۆ"
                            Ch(i) = "ﯚ"
                        Case "ۈ"
                            Ch(i) = "ﯜ"
                        Case "ۋ"
                            Ch(i) = "ﯟ"
                        Case "ې"
                            Ch(i) = "ﯥ"
                        Case "ى"
                            Ch(i) = "ﻰ"
                        Case "ئ"
                            Ch(i) = "ﺌ"
                        Case "ا"
                            Ch(i) = "ﺎ"
                        Case "ب"
                            Ch(i) = "ﺐ"
                        Case "ت"
                            Ch(i) = "ﺖ"
                        Case "ج"
                            Ch(i) = "ﺞ"
                        Case "خ"
                            Ch(i) = "ﺦ"
                        Case "ح"
                            Ch(i) = "ﺢ"
                        Case "د"
                            Ch(i) = "ﺪ"
                        Case "ر"
                            Ch(i) = "ﺮ"
                        Case "ز"
                            Ch(i) = "ﺰ"
                        Case "س"
                            Ch(i) = "ﺲ"
                        Case "ش"
                            Ch(i) = "ﺶ"
                        Case "غ"
                            Ch(i) = "ﻎ"
                        Case "ع"
                            Ch(i) = "ﻊ"
                        Case "ف"
                            Ch(i) = "ﻒ"
                        Case "ق"
                            Ch(i) = "ﻖ"
                        Case "ك"
                            Ch(i) = "ﻚ"
                        Case "ل"
                            Ch(i) = "ﻞ"
                        Case "م"
                            Ch(i) = "ﻢ"
                        Case "ن"
                            Ch(i) = "ﻦ"
                        Case "ە"
                            Ch(i) = "ﻪ"
                        Case "ھ"
                            Ch(i) = "ﻬ"
                        Case "و"
                            Ch(i) = "ﻮ"
                        Case "ي"
                            Ch(i) = "ﻲ"
                        Case Else
                            Ch(i) = Mid(JimiTxt, i + 1, 1)
                    End Select
                End If

                ' The output is rebuilt by appending, so each character costs a full string copy.
                ChiqirdiO = ChiqirdiO & Ch(i)

                ' Two-character pairs are folded into one ligature character; running this after
                ' every append catches a pair as soon as its second half arrives.
                ChiqirdiO = Replace(ChiqirdiO, "ﻟﺎ", "ﻻ")
                ChiqirdiO = Replace(ChiqirdiO, "ﻠﺎ", "ﻼ")
            End If
        Next


        AylanK = ChiqirdiO
    End Function

    ''' <summary>
    ''' Linear search that returns True when the first character of izdeydighan_text occurs in
    ''' toluk_text; an empty toluk_text skips the loop and leaves the default False.
    ''' </summary>
    Public Function barmu(ByVal toluk_text As String, ByVal izdeydighan_text As String) As Boolean
        ' Only the first character of the argument takes part in the comparison.
        Dim tirik_tor As Char = CType(izdeydighan_text, System.Char)
        Dim ch_qismi() As Char
        Dim iterator As Integer
        ch_qismi = toluk_text.ToCharArray

        For iterator = 0 To Len(toluk_text) - 1
            Application.DoEvents()
            If ch_qismi(iterator) = tirik_tor Then
                barmu = True
                Exit For
            Else
                ' False is assigned only when the last position is reached without a match; the
                ' function result already defaults to False.
                If iterator = Len(toluk_text) - 1 Then
                    barmu = False
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' True turns on the key remapping in TextBox1_KeyPress; Alt+K flips it.
    ''' </summary>
    Dim Kz As Boolean = True
    ''' <summary>
    ''' Paired by position with KzChar: the key at 1-based position n here becomes character n of
    ''' KzChar.
    ''' </summary>
    Dim EEnChar As String = "qwertyuiop[]asdfFgGhHjJkKl;:zxcvbnm,<.>/"
    Dim KzChar As String = "چۋءرتيۇڭوپ»«ھسدافەگىحقجكۆل؛:زشعۆبنم،›.‹؟"

    ''' <summary>
    ''' Handles two keys, checked on every keystroke: Enter with non-empty text converts and copies,
    ''' and Alt+K toggles remapping.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        'Clipboard
        If e.KeyCode = Keys.Enter And TextBox1.Text > "" Then

            ' Reshaping runs on the whole text, line breaks included, before it is split into
            ' lines.
            Dim DT As String = AylanK(TextBox1.Text)

            ' Line breaks become a single placeholder so a one-character Split can cut the lines;
            ' any "≈" already in the text splits there too.
            DT = Replace(DT, vbNewLine, "≈")
            Dim Fst() As String

            Dim da As Integer, du As Integer
            Fst = DT.Split("≈")
            Dim M As New List(Of String)
            For da = 0 To Fst.Length - 1
                If Fst(da) <> "≈" Then

                    M.Add(Fst(da))
                End If
            Next

            Dim Txtrek As String
            Txtrek = ""
            For du = 0 To M.Count - 1
                ' Each line is reversed character by character and rejoined with the placeholder;
                ' e.g. lines "abc" and "de" give "cba≈ed≈".
                Txtrek = Txtrek & StrReverse(M(du)) & "≈"
            Next
            ' Drops the separator added after the last line; Split always yields at least one
            ' element, so the string is never empty here.
            Txtrek = Txtrek.Substring(0, Txtrek.Length - 1)

            Txtrek = Replace(Txtrek, "≈", vbNewLine)
            ' Reversing flips direction, so the bracket pair is swapped through a spare character:
            ' "(" becomes "÷", ")" becomes "(", then "÷" becomes ")"; the guillemets get the same
            ' three-step swap through "×". Any "÷" or "×" already in the text ends up swapped as
            ' well.
            Txtrek = Replace(Txtrek, "(", "÷")
            Txtrek = Replace(Txtrek, ")", "(")
            Txtrek = Replace(Txtrek, "÷", ")")
            Txtrek = Replace(Txtrek, "«", "×")
            Txtrek = Replace(Txtrek, "»", "«")
            Txtrek = Replace(Txtrek, "×", "»")
            ' Whatever was on the clipboard is replaced by the converted text.
            Clipboard.Clear()
            Clipboard.SetText(Txtrek)
            ' Starts the Label2 slide that signals the copy.
            Timer4.Start()
        End If
        If e.Alt = True And e.KeyCode = Keys.K Then
            ' Flips Kz.
            If Kz = True Then Kz = False Else Kz = True
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the typed character before the text box inserts it.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim i As Integer

        If Kz = True Then
            ' InStr is 1-based and returns 0 when the key is not in EEnChar, so unlisted keys pass
            ' through unchanged; e.g. "q" is at position 1 and becomes the first character of
            ' KzChar.
            i = InStr(1, EEnChar, e.KeyChar)
            ' The length check keeps a position past the end of KzChar from reaching Substring.
            If i > 0 And i <= KzChar.Length Then e.KeyChar = KzChar.Substring(i - 1, 1)
        End If
    End Sub

    ''' <summary>
    ''' Same hand-over to Form1 as the menu item.
    ''' </summary>
    Private Sub Label1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.DoubleClick
        Form1.Show()
        Form1.Size = New Size(937, 600)
        Form1.ShowInTaskbar = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Tick counter for the Label2 slide.
    ''' </summary>
    Dim eskertw As Object = 0
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' Incremented before the tests, so ticks 1 to 47 raise Label2 by 47 pixels, 48 to 150 hold
        ' it, 151 to 197 lower it 47 pixels, and tick 198 resets the counter and stops the timer
        ' with Label2 back where it started.
        eskertw += 1
        If eskertw < 48 Then
            Label2.Top = Label2.Top - 1
        ElseIf eskertw > 150 And eskertw < 198 Then
            Label2.Top = Label2.Top + 1
        ElseIf eskertw = 198 Then
            eskertw = 0
            Timer4.Stop()
        End If

    End Sub
End Class
