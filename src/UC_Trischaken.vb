''' <summary>
''' Records the outcome of one Trischaken round for four players and passes it to the shared total
''' display on Form1. An outcome is entered in one of two ways. The first is sixteen radio buttons:
''' RadioButton13–16 pick the player in role SPX, and RadioButton1–4, 5–8 and 9–12 pick the player
''' in roles SPA, SPB and SPC. The second is four check boxes that mark players as free. Either way,
''' the four per-player boxes TextBox76, TextBox1, TextBox2 and TextBox3 are filled with multiples
''' of Form1.Spielwert, Form1.Kalk is called, and Eintrag later copies those values into
''' Form1.UC_Gesamtergebnis16. The public fields are state shared between handlers that check and
''' uncheck each other's controls, so one click can set off a chain of nested CheckedChanged events.
''' </summary>
Public Class UC_Trischaken
    Public d1 As Integer = 0
    Public d2 As Integer = 0
    Public d3 As Integer = 0
    Public d4 As Integer = 0
    ''' <summary>
    ''' Per-player free flags, set to 1 when CheckBox1–4 is checked; flag n belongs to player n, in
    ''' the same order as TextBox76, TextBox1, TextBox2, TextBox3.
    ''' </summary>
    Public k1 As Integer = 0
    Public k2 As Integer = 0
    Public k3 As Integer = 0
    Public k4 As Integer = 0
    ''' <summary>
    ''' Number of free players, recomputed as k1 + k2 + k3 + k4 in each check-box handler to choose
    ''' the payout table.
    ''' </summary>
    Public ks As Integer = 0
    ''' <summary>
    ''' Player number 1–4 picked through RadioButton13–16, or 0 when none is picked; ErgÜbernehmen
    ''' credits this player.
    ''' </summary>
    Public SPX As Integer = 0
    ''' <summary>
    ''' Player numbers picked through RadioButton1–4, 5–8 and 9–12, each 0 while its button is
    ''' unchecked. KalkTrisch's parameters of the same names shadow these fields, so calling it
    ''' leaves them unchanged.
    ''' </summary>
    Public SPA As Integer = 0
    Public SPB As Integer = 0
    Public SPC As Integer = 0

    ''' <summary>
    ''' Starts with no role pick and no free player selected.
    ''' </summary>
    Private Sub UC_Trischaken_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Radio1_16_false()
        check1_4false()

    End Sub

    ''' <summary>
    ''' Resets the four local boxes and the eight boxes on UC_Gesamtergebnis16 to 0. It then writes
    ''' a signed multiple of Spielwert for each nonzero argument: SPX earns +2×, SPA −2×, SPB −4×
    ''' and SPC −8×. Players map 1→TextBox76, 2→TextBox1, 3→TextBox2, 4→TextBox3, and 0 writes
    ''' nothing. With Spielwert 5, KalkTrisch(0, 0, 3, 0) leaves TextBox2 at −20 and every other box
    ''' at 0.
    ''' </summary>
    Sub KalkTrisch(ByVal SPX, ByVal SPA, ByVal SPB, ByVal SPC)
        TextBox76.Text = 0
        TextBox1.Text = 0
        TextBox2.Text = 0
        TextBox3.Text = 0
        ' Clearing the total display here keeps figures from an earlier pick from surviving once
        ' the pick changes.
        Form1.UC_Gesamtergebnis16.TextBox76.Text = 0
        Form1.UC_Gesamtergebnis16.TextBox1.Text = 0
        Form1.UC_Gesamtergebnis16.TextBox2.Text = 0
        Form1.UC_Gesamtergebnis16.TextBox3.Text = 0
        Form1.UC_Gesamtergebnis16.TextBox11.Text = 0
        Form1.UC_Gesamtergebnis16.TextBox10.Text = 0
        Form1.UC_Gesamtergebnis16.TextBox9.Text = 0
        Form1.UC_Gesamtergebnis16.TextBox8.Text = 0
        ' The four Select blocks run in order and write to the same boxes, so the later block
        ' would win if two arguments named the same player; every caller in this class passes
        ' exactly one nonzero argument.
        Select Case SPX
            Case Is = 1
                TextBox76.Text = Form1.Spielwert * 2
            Case Is = 2
                TextBox1.Text = Form1.Spielwert * 2
            Case Is = 3
                TextBox2.Text = Form1.Spielwert * 2
            Case Is = 4
                TextBox3.Text = Form1.Spielwert * 2
            Case Is = 0

        End Select
        Select Case SPA
            Case Is = 1
                TextBox76.Text = Form1.Spielwert * -1 * 2
            Case Is = 2
                TextBox1.Text = Form1.Spielwert * -1 * 2
            Case Is = 3
                TextBox2.Text = Form1.Spielwert * -1 * 2
            Case Is = 4
                TextBox3.Text = Form1.Spielwert * -1 * 2
            Case Is = 0

        End Select
        Select Case SPB
            Case Is = 1
                TextBox76.Text = Form1.Spielwert * -2 * 2
            Case Is = 2
                TextBox1.Text = Form1.Spielwert * -2 * 2
            Case Is = 3
                TextBox2.Text = Form1.Spielwert * -2 * 2
            Case Is = 4
                TextBox3.Text = Form1.Spielwert * -2 * 2
            Case Is = 0

        End Select
        Select Case SPC
            Case Is = 1
                TextBox76.Text = Form1.Spielwert * -4 * 2
            Case Is = 2
                TextBox1.Text = Form1.Spielwert * -4 * 2
            Case Is = 3
                TextBox2.Text = Form1.Spielwert * -4 * 2
            Case Is = 4
                TextBox3.Text = Form1.Spielwert * -4 * 2
            Case Is = 0

        End Select
        ' Called only after all four boxes hold their new values.
        Form1.Kalk()
    End Sub
    ''' <summary>
    ''' Copies the four per-player values into the first four boxes of UC_Gesamtergebnis16 and into
    ''' its TextBox11, TextBox10, TextBox9 and TextBox8, in the same player order. Multiplying text
    ''' by 1 or 2 relies on Visual Basic's implicit string-to-number conversion, so a box holding
    ''' non-numeric text throws here.
    ''' </summary>
    Sub Eintrag()

        ' When Form1.ImTrischaken is True, the second set of boxes gets twice each value (TextBox1
        ' at −10 gives TextBox10 −20); otherwise both sets get the same value.
        If Form1.ImTrischaken = True Then
            Form1.UC_Gesamtergebnis16.TextBox76.Text = TextBox76.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox1.Text = TextBox1.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox2.Text = TextBox2.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox3.Text = TextBox3.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox11.Text = TextBox76.Text * 2
            Form1.UC_Gesamtergebnis16.TextBox10.Text = TextBox1.Text * 2
            Form1.UC_Gesamtergebnis16.TextBox9.Text = TextBox2.Text * 2
            Form1.UC_Gesamtergebnis16.TextBox8.Text = TextBox3.Text * 2
        Else
            Form1.UC_Gesamtergebnis16.TextBox76.Text = TextBox76.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox1.Text = TextBox1.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox2.Text = TextBox2.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox3.Text = TextBox3.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox11.Text = TextBox76.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox10.Text = TextBox1.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox9.Text = TextBox2.Text * 1
            Form1.UC_Gesamtergebnis16.TextBox8.Text = TextBox3.Text * 1
        End If
    End Sub
    ''' <summary>
    ''' Turns a single-loser pick into a two-sided result: the player stored in the field SPX
    ''' receives the negated loss, so −10 in the loser's box becomes +10 in the winner's. verl
    ''' arrives as the loser's box text and is converted to Integer at the call.
    ''' </summary>
    Sub ErgÜbernehmen(ByVal verl As Integer)
        ' When SPX is 0, none of these four lines applies and only the loser's box keeps a value.
        If SPX = 1 Then TextBox76.Text = verl * -1
        If SPX = 2 Then TextBox1.Text = verl * -1
        If SPX = 3 Then TextBox2.Text = verl * -1
        If SPX = 4 Then TextBox3.Text = verl * -1
        ' Each of these four lines tests one player's column of role buttons (13/1/5/9 for player
        ' 1, 14/2/6/10 for player 2, and so on) and zeroes that player's box when none of them is
        ' checked.
        If RadioButton13.Checked = False And RadioButton1.Checked = False And RadioButton5.Checked = False And RadioButton9.Checked = False Then TextBox76.Text = 0
        If RadioButton14.Checked = False And RadioButton2.Checked = False And RadioButton6.Checked = False And RadioButton10.Checked = False Then TextBox1.Text = 0
        If RadioButton15.Checked = False And RadioButton3.Checked = False And RadioButton7.Checked = False And RadioButton11.Checked = False Then TextBox2.Text = 0
        If RadioButton16.Checked = False And RadioButton4.Checked = False And RadioButton8.Checked = False And RadioButton12.Checked = False Then TextBox3.Text = 0

    End Sub

    ''' <summary>
    ''' Picks player 1 for role SPX, and KalkTrisch puts +2× Spielwert into TextBox76.
    ''' RadioButton14–16 do the same for players 2–4 with codes 21, 31, 41 and their own boxes.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked = True Then
            check1_4false()
            ' Clears every loser pick, so a new SPX choice starts a fresh result.
            Radio1_12_false()
            RadioButton1.Checked = False
            RadioButton5.Checked = False
            RadioButton9.Checked = False
            ' check1_4false can fire a check-box handler, and each of those begins with
            ' Radio1_16_false, which would also uncheck this button; setting it again restores the
            ' pick.
            RadioButton13.Checked = True
            ' The code is the player digit followed by 1, the same code the check-box handlers
            ' write for that player.
            Form1.SpielerErg = 11
            SPX = 1
            KalkTrisch(1, 0, 0, 0)
            TextBox1.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0
        Else
            ' Dropping SPX to 0 when the button is cleared keeps ErgÜbernehmen from crediting a
            ' player who is no longer picked.
            SPX = 0
        End If

    End Sub

    ''' <summary>
    ''' Same steps as RadioButton13's handler, for player 2 with TextBox1 as the credited box.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked = True Then
            check1_4false()
            Radio1_12_false()
            RadioButton2.Checked = False
            RadioButton6.Checked = False
            RadioButton10.Checked = False
            RadioButton14.Checked = True
            Form1.SpielerErg = 21
            SPX = 2
            KalkTrisch(2, 0, 0, 0)
            TextBox76.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0
        Else
            SPX = 0
        End If

    End Sub

    Private Sub RadioButton15_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton15.CheckedChanged
        If RadioButton15.Checked = True Then
            check1_4false()
            Radio1_12_false()
            RadioButton3.Checked = False
            RadioButton7.Checked = False
            RadioButton11.Checked = False
            RadioButton15.Checked = True
            Form1.SpielerErg = 31
            SPX = 3
            KalkTrisch(3, 0, 0, 0)
            TextBox76.Text = 0
            TextBox1.Text = 0
            TextBox3.Text = 0
        Else
            SPX = 0
        End If

    End Sub

    Private Sub RadioButton16_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton16.CheckedChanged
        If RadioButton16.Checked = True Then
            check1_4false()
            Radio1_12_false()
            RadioButton4.Checked = False
            RadioButton8.Checked = False
            RadioButton12.Checked = False
            RadioButton16.Checked = True
            Form1.SpielerErg = 41
            SPX = 4
            KalkTrisch(4, 0, 0, 0)
            TextBox76.Text = 0
            TextBox1.Text = 0
            TextBox2.Text = 0
        Else
            SPX = 0
        End If

    End Sub

    ''' <summary>
    ''' Marks player 1 as free and rebuilds all four boxes from how many players are free;
    ''' CheckBox2–4 repeat this logic with their own flag and SpielerErg code. Radio1_16_false runs
    ''' first, so any role picks are dropped before the free-player result is built.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Radio1_16_false()
        If CheckBox1.Checked = True Then
            k1 = 1
            Form1.SpielerErgTriFrei1 = 1
        Else
            k1 = 0
            ' Unchecking zeroes all four boxes. The ks = 1 and ks = 2 branches below refill them
            ' for the players still free.
            TextBox76.Text = 0
            TextBox1.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0
        End If
        ks = 0
        ' These lines only raise flags, so a flag returns to 0 only in its own box's handler when
        ' that box is unchecked.
        If CheckBox1.Checked = True Then k1 = 1
        If CheckBox2.Checked = True Then k2 = 1
        If CheckBox3.Checked = True Then k3 = 1
        If CheckBox4.Checked = True Then k4 = 1
        ks = k1 + k2 + k3 + k4
        ' Three free players are rejected with a message and the entry is cleared; check1_4false
        ' unchecks each box, and each uncheck runs that box's handler, which drops its flag and
        ' zeroes the boxes.
        If ks = 3 Then
            MsgBox("Valat nicht möglich!")
            Radio1_16_false()
            check1_4false()
        Else

            ' With all four free, every box is unchecked, and each uncheck runs that box's handler
            ' in turn.
            If ks = 4 Then
                CheckBox1.Checked = False
                CheckBox2.Checked = False
                CheckBox3.Checked = False
                CheckBox4.Checked = False
            Else
                ' One free player takes 3× Spielwert and the other three pay 1× each, so the row
                ' sums to zero; with Spielwert 5 and only CheckBox2 checked, TextBox1 gets 15 and
                ' the other boxes −5.
                If ks = 1 Then
                    If k1 = 1 Then TextBox76.Text = Form1.Spielwert * 3 Else TextBox76.Text = Form1.Spielwert * -1
                    If k2 = 1 Then TextBox1.Text = Form1.Spielwert * 3 Else TextBox1.Text = Form1.Spielwert * -1
                    If k3 = 1 Then TextBox2.Text = Form1.Spielwert * 3 Else TextBox2.Text = Form1.Spielwert * -1
                    If k4 = 1 Then TextBox3.Text = Form1.Spielwert * 3 Else TextBox3.Text = Form1.Spielwert * -1
                End If
                ' Two free players get +1× each and the other two −1×, again summing to zero.
                If ks = 2 Then
                    If k1 = 1 Then TextBox76.Text = Form1.Spielwert * 1 Else TextBox76.Text = Form1.Spielwert * -1
                    If k2 = 1 Then TextBox1.Text = Form1.Spielwert * 1 Else TextBox1.Text = Form1.Spielwert * -1
                    If k3 = 1 Then TextBox2.Text = Form1.Spielwert * 1 Else TextBox2.Text = Form1.Spielwert * -1
                    If k4 = 1 Then TextBox3.Text = Form1.Spielwert * 1 Else TextBox3.Text = Form1.Spielwert * -1
                End If


                ' When ks is 0 after an uncheck, the boxes keep the zeros set above, and Kalk
                ' still runs.
                Form1.SpielerErg = 11
                Form1.Kalk()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same procedure as CheckBox1's handler, for player 2, writing SpielerErgTriFrei2 and
    ''' SpielerErg 21.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        Radio1_16_false()
        If CheckBox2.Checked = True Then
            k2 = 1
            Form1.SpielerErgTriFrei2 = 1
        Else
            k2 = 0
            TextBox76.Text = 0
            TextBox1.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0
        End If
        ks = 0
        If CheckBox1.Checked = True Then k1 = 1
        If CheckBox2.Checked = True Then k2 = 1
        If CheckBox3.Checked = True Then k3 = 1
        If CheckBox4.Checked = True Then k4 = 1
        ks = k1 + k2 + k3 + k4
        If ks = 3 Then
            MsgBox("Valat nicht möglich!")
            Radio1_16_false()
            check1_4false()
        Else

            If ks = 4 Then
                CheckBox1.Checked = False
                CheckBox2.Checked = False
                CheckBox3.Checked = False
                CheckBox4.Checked = False
            Else
                If ks = 1 Then
                    If k1 = 1 Then TextBox76.Text = Form1.Spielwert * 3 Else TextBox76.Text = Form1.Spielwert * -1
                    If k2 = 1 Then TextBox1.Text = Form1.Spielwert * 3 Else TextBox1.Text = Form1.Spielwert * -1
                    If k3 = 1 Then TextBox2.Text = Form1.Spielwert * 3 Else TextBox2.Text = Form1.Spielwert * -1
                    If k4 = 1 Then TextBox3.Text = Form1.Spielwert * 3 Else TextBox3.Text = Form1.Spielwert * -1
                End If
                If ks = 2 Then
                    If k1 = 1 Then TextBox76.Text = Form1.Spielwert * 1 Else TextBox76.Text = Form1.Spielwert * -1
                    If k2 = 1 Then TextBox1.Text = Form1.Spielwert * 1 Else TextBox1.Text = Form1.Spielwert * -1
                    If k3 = 1 Then TextBox2.Text = Form1.Spielwert * 1 Else TextBox2.Text = Form1.Spielwert * -1
                    If k4 = 1 Then TextBox3.Text = Form1.Spielwert * 1 Else TextBox3.Text = Form1.Spielwert * -1
                End If
                Form1.SpielerErg = 21
                Form1.Kalk()
            End If
        End If

    End Sub


    ''' <summary>
    ''' Same procedure for player 3, writing SpielerErgTriFrei3 and SpielerErg 31.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        Radio1_16_false()
        If CheckBox3.Checked = True Then
            k3 = 1
            Form1.SpielerErgTriFrei3 = 1
        Else
            k3 = 0
            TextBox76.Text = 0
            TextBox1.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0
        End If
        ks = 0
        If CheckBox1.Checked = True Then k1 = 1
        If CheckBox2.Checked = True Then k2 = 1
        If CheckBox3.Checked = True Then k3 = 1
        If CheckBox4.Checked = True Then k4 = 1
        ks = k1 + k2 + k3 + k4
        If ks = 3 Then
            MsgBox("Valat nicht möglich!")
            Radio1_16_false()
            check1_4false()
        Else

            If ks = 4 Then
                CheckBox1.Checked = False
                CheckBox2.Checked = False
                CheckBox3.Checked = False
                CheckBox4.Checked = False
            Else
                If ks = 1 Then
                    If k1 = 1 Then TextBox76.Text = Form1.Spielwert * 3 Else TextBox76.Text = Form1.Spielwert * -1
                    If k2 = 1 Then TextBox1.Text = Form1.Spielwert * 3 Else TextBox1.Text = Form1.Spielwert * -1
                    If k3 = 1 Then TextBox2.Text = Form1.Spielwert * 3 Else TextBox2.Text = Form1.Spielwert * -1
                    If k4 = 1 Then TextBox3.Text = Form1.Spielwert * 3 Else TextBox3.Text = Form1.Spielwert * -1
                End If
                If ks = 2 Then
                    If k1 = 1 Then TextBox76.Text = Form1.Spielwert * 1 Else TextBox76.Text = Form1.Spielwert * -1
                    If k2 = 1 Then TextBox1.Text = Form1.Spielwert * 1 Else TextBox1.Text = Form1.Spielwert * -1
                    If k3 = 1 Then TextBox2.Text = Form1.Spielwert * 1 Else TextBox2.Text = Form1.Spielwert * -1
                    If k4 = 1 Then TextBox3.Text = Form1.Spielwert * 1 Else TextBox3.Text = Form1.Spielwert * -1
                End If
                Form1.SpielerErg = 31
                Form1.Kalk()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same procedure for player 4, writing SpielerErgTriFrei4 and SpielerErg 41.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        Radio1_16_false()
        If CheckBox4.Checked = True Then
            k4 = 1
            Form1.SpielerErgTriFrei4 = 1
        Else
            k4 = 0
            TextBox76.Text = 0
            TextBox1.Text = 0
            TextBox2.Text = 0
            TextBox3.Text = 0
        End If
        ks = 0
        If CheckBox1.Checked = True Then k1 = 1
        If CheckBox2.Checked = True Then k2 = 1
        If CheckBox3.Checked = True Then k3 = 1
        If CheckBox4.Checked = True Then k4 = 1
        ks = k1 + k2 + k3 + k4
        If ks = 3 Then
            MsgBox("Valat nicht möglich!")
            Radio1_16_false()
            check1_4false()
        Else

            If ks = 4 Then
                CheckBox1.Checked = False
                CheckBox2.Checked = False
                CheckBox3.Checked = False
                CheckBox4.Checked = False
            Else
                If ks = 1 Then
                    If k1 = 1 Then TextBox76.Text = Form1.Spielwert * 3 Else TextBox76.Text = Form1.Spielwert * -1
                    If k2 = 1 Then TextBox1.Text = Form1.Spielwert * 3 Else TextBox1.Text = Form1.Spielwert * -1
                    If k3 = 1 Then TextBox2.Text = Form1.Spielwert * 3 Else TextBox2.Text = Form1.Spielwert * -1
                    If k4 = 1 Then TextBox3.Text = Form1.Spielwert * 3 Else TextBox3.Text = Form1.Spielwert * -1
                End If
                If ks = 2 Then
                    If k1 = 1 Then TextBox76.Text = Form1.Spielwert * 1 Else TextBox76.Text = Form1.Spielwert * -1
                    If k2 = 1 Then TextBox1.Text = Form1.Spielwert * 1 Else TextBox1.Text = Form1.Spielwert * -1
                    If k3 = 1 Then TextBox2.Text = Form1.Spielwert * 1 Else TextBox2.Text = Form1.Spielwert * -1
                    If k4 = 1 Then TextBox3.Text = Form1.Spielwert * 1 Else TextBox3.Text = Form1.Spielwert * -1
                End If
                Form1.SpielerErg = 41
                Form1.Kalk()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picks player 1 for role SPA. The other eleven A/B/C handlers follow this pattern with their
    ''' own player, role and SpielerErgTri code: the player digit, then 1, 2 or 3 for SPA, SPB or
    ''' SPC.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            check1_4false()
            Form1.SpielerErgTri = 11

            ' Stops a player from being both winner and loser; if this button was checked,
            ' unchecking it sets SPX to 0 through RadioButton13's handler.
            RadioButton13.Checked = False
            ' Restores this pick in case a check-box handler triggered by check1_4false cleared
            ' it.
            RadioButton1.Checked = True
            SPA = 1
            ' KalkTrisch writes −2× Spielwert into TextBox76, and ErgÜbernehmen mirrors that
            ' amount to the SPX player. With Spielwert 5 and SPX still 2, TextBox76 ends at −10
            ' and TextBox1 at +10.
            KalkTrisch(0, 1, 0, 0)
            ErgÜbernehmen(TextBox76.Text)
        Else
            ' Kalk below runs on every change of this button, whether it turns on or off.
            SPA = 0
        End If
        Form1.Kalk()

    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            check1_4false()
            Form1.SpielerErgTri = 21
            RadioButton14.Checked = False
            RadioButton2.Checked = True
            SPA = 2
            KalkTrisch(0, 2, 0, 0)
            ErgÜbernehmen(TextBox1.Text)
        Else
            SPA = 0
        End If
        Form1.Kalk()

    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            check1_4false()
            Form1.SpielerErgTri = 31
            RadioButton15.Checked = False
            RadioButton3.Checked = True
            SPA = 3
            KalkTrisch(0, 3, 0, 0)
            ErgÜbernehmen(TextBox2.Text)
        Else
            SPA = 0
        End If
        Form1.Kalk()

    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            check1_4false()
            Form1.SpielerErgTri = 41
            RadioButton16.Checked = False
            RadioButton4.Checked = True
            SPA = 4
            KalkTrisch(0, 4, 0, 0)
            ErgÜbernehmen(TextBox3.Text)
        Else
            SPA = 0
        End If
        Form1.Kalk()

    End Sub

    ''' <summary>
    ''' Role SPB: the loser's box gets −4× Spielwert, so ErgÜbernehmen credits the SPX player +4×.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            check1_4false()
            Form1.SpielerErgTri = 12
            RadioButton13.Checked = False
            RadioButton5.Checked = True
            SPB = 1
            KalkTrisch(0, 0, 1, 0)
            ErgÜbernehmen(TextBox76.Text)
        Else
            SPB = 0
        End If
        Form1.Kalk()

    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            check1_4false()

            RadioButton14.Checked = False
            RadioButton6.Checked = True
            Form1.SpielerErgTri = 22
            SPB = 2
            KalkTrisch(0, 0, 2, 0)
            ErgÜbernehmen(TextBox1.Text)
        Else
            SPB = 0
        End If
        Form1.Kalk()

    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            check1_4false()
            RadioButton15.Checked = False
            RadioButton7.Checked = True
            Form1.SpielerErgTri = 32

            SPB = 3
            KalkTrisch(0, 0, 3, 0)
            ErgÜbernehmen(TextBox2.Text)
        Else
            SPB = 0
        End If
        Form1.Kalk()

    End Sub

    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            check1_4false()
            RadioButton16.Checked = False
            RadioButton8.Checked = True
            Form1.SpielerErgTri = 42

            SPB = 4
            KalkTrisch(0, 0, 4, 0)
            ErgÜbernehmen(TextBox3.Text)
        Else
            SPB = 0
        End If
        Form1.Kalk()

    End Sub

    ''' <summary>
    ''' Role SPC: the loser gets −8× and the SPX player +8×, for example −40 and +40 with Spielwert
    ''' 5.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            check1_4false()
            RadioButton13.Checked = False
            RadioButton9.Checked = True
            Form1.SpielerErgTri = 13
            SPC = 1
            KalkTrisch(0, 0, 0, 1)
            ErgÜbernehmen(TextBox76.Text)
        Else
            SPC = 0
        End If
        Form1.Kalk()

    End Sub

    Private Sub RadioButton10_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            check1_4false()
            RadioButton14.Checked = False
            RadioButton10.Checked = True
            Form1.SpielerErgTri = 23
            SPC = 2
            KalkTrisch(0, 0, 0, 2)
            ErgÜbernehmen(TextBox1.Text)
        Else
            SPC = 0
        End If
        Form1.Kalk()

    End Sub

    Private Sub RadioButton11_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            check1_4false()
            RadioButton15.Checked = False
            RadioButton11.Checked = True
            Form1.SpielerErgTri = 33
            SPC = 3
            KalkTrisch(0, 0, 0, 3)
            ErgÜbernehmen(TextBox2.Text)
        Else
            SPC = 0
        End If
        Form1.Kalk()

    End Sub

    Private Sub RadioButton12_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked = True Then
            check1_4false()
            RadioButton16.Checked = False
            RadioButton12.Checked = True
            Form1.SpielerErgTri = 43
            SPC = 4
            KalkTrisch(0, 0, 0, 4)
            ErgÜbernehmen(TextBox3.Text)
        Else
            SPC = 0
        End If
        Form1.Kalk()

    End Sub

    ''' <summary>
    ''' Shows a negative value in red and any other value in black; TextBox1–3 have matching
    ''' handlers.
    ''' </summary>
    Private Sub TextBox76_TextChanged(sender As Object, e As EventArgs) Handles TextBox76.TextChanged
        ' Comparing the text with 0 converts it to a number, which throws on empty or non-numeric
        ' text; On Error Resume Next keeps that error from leaving the handler.
        On Error Resume Next
        If TextBox76.Text < 0 Then
            TextBox76.ForeColor = Color.Red
        Else
            TextBox76.ForeColor = Color.Black
        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        On Error Resume Next
        If TextBox1.Text < 0 Then
            TextBox1.ForeColor = Color.Red
        Else
            TextBox1.ForeColor = Color.Black
        End If

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        On Error Resume Next
        If TextBox2.Text < 0 Then
            TextBox2.ForeColor = Color.Red
        Else
            TextBox2.ForeColor = Color.Black
        End If

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        On Error Resume Next
        If TextBox3.Text < 0 Then
            TextBox3.ForeColor = Color.Red
        Else
            TextBox3.ForeColor = Color.Black
        End If

    End Sub
    ''' <summary>
    ''' Unchecks all sixteen role buttons. Each one that was checked fires its handler, whose else
    ''' branch resets its role field to 0 and, for the A/B/C buttons, also calls Form1.Kalk.
    ''' </summary>
    Sub Radio1_16_false()
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False
        RadioButton7.Checked = False
        RadioButton8.Checked = False
        RadioButton9.Checked = False
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton12.Checked = False
        RadioButton13.Checked = False
        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton16.Checked = False
    End Sub
    ''' <summary>
    ''' Unchecks the four free-player boxes; each that was checked runs its handler, which itself
    ''' calls Radio1_16_false.
    ''' </summary>
    Sub check1_4false()
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
    End Sub
    ''' <summary>
    ''' Same as Radio1_16_false but leaves RadioButton13–16 alone, so the SPX pick survives while
    ''' every loser pick is cleared.
    ''' </summary>
    Sub Radio1_12_false()
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False
        RadioButton7.Checked = False
        RadioButton8.Checked = False
        RadioButton9.Checked = False
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton12.Checked = False

    End Sub
End Class
