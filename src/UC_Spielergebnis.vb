''' <summary>
''' Records the outcome of a four-player round and turns it into per-player scores that are shared
''' with Form1. The eight outcome buttons set a factor for each player in Form1.f1–f4 and an outcome
''' code in Form1.SpielerErg. The four partner buttons rewrite those factors into a two-against-two
''' split. Both paths cache the factors in _f1–_f4 and then call Kalk_Spielergebnis. That method
''' optionally scales the cached factors by the premium factor from UC_Prämien12, multiplies them by
''' Form1.Spielwert into the four score boxes according to Form1.Spiel, restores the unscaled
''' factors in Form1 and calls Form1.Kalk. A partner choice is kept only after an outcome has been
''' chosen and while Form1.Spielwert is nonzero; otherwise that button is cleared again.
''' </summary>
Public Class UC_Spielergebnis
    ''' <summary>
    ''' Cache of Form1.f1–f4, filled by Werte_zwischenspeichern. Partner handlers reload Form1 from
    ''' it first. Kalk_Spielergebnis computes only from it and writes it back to Form1 at the end,
    ''' so between events it holds the unscaled factor of players 1 to 4.
    ''' </summary>
    Public _f1 As Integer
    Public _f2 As Integer
    Public _f3 As Integer
    Public _f4 As Integer

    ''' <summary>
    ''' Labels 1–4 show player names 1–4 from application settings. Kalk_Spielergebnis writes player
    ''' 1–4's score to TextBox76, TextBox1, TextBox2 and TextBox3 in that order.
    ''' </summary>
    Private Sub UC_Spielergebnis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Settings.Spieler1
        Label2.Text = My.Settings.Spieler2
        Label3.Text = My.Settings.Spieler3
        Label4.Text = My.Settings.Spieler4
    End Sub
    ''' <summary>
    ''' Colours the score red when it is below zero and black otherwise. The Text is compared to 0
    ''' through implicit numeric conversion, and On Error Resume Next keeps empty or non-numeric
    ''' text from raising an error out of the handler. The next three handlers do the same for the
    ''' other score boxes.
    ''' </summary>
    Private Sub TextBox76_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.TextChanged
        On Error Resume Next
        If TextBox76.Text < 0 Then
            TextBox76.ForeColor = Color.Red
        Else
            TextBox76.ForeColor = Color.Black
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        On Error Resume Next
        If TextBox1.Text < 0 Then
            TextBox1.ForeColor = Color.Red
        Else
            TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        On Error Resume Next
        If TextBox2.Text < 0 Then
            TextBox2.ForeColor = Color.Red
        Else
            TextBox2.ForeColor = Color.Black
        End If
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        On Error Resume Next
        If TextBox3.Text < 0 Then
            TextBox3.ForeColor = Color.Red
        Else
            TextBox3.ForeColor = Color.Black
        End If

    End Sub
    ''' <summary>
    ''' Outcome code 11: player 1 alone gets +3 and the other three get -1 each, so the factors sum
    ''' to zero. With Spielwert 0 no outcome may stay selected, so all eight outcome buttons are
    ''' cleared instead.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If Form1.Spielwert = 0 Then
            Radio_1_8_2_7_4_6_5_3_false()
        Else
            Form1.f1 = 3
            Form1.f2 = -1
            Form1.f3 = -1
            Form1.f4 = -1
            Form1.Spieler = 1
            ' Runs on every outcome change, before the new SpielerErg is stored; Spieler holds the
            ' acting player's number from 1 to 4.
            Form1.UC_Prämien12.Prämien_zurückstellen()
            ' The code is the player number times ten plus 1 or 2. Kalk_Spielergebnis tests for
            ' 12, 22, 32 and 42 to flip the premium factor and, for Spiel 8, to double the scores.
            Form1.SpielerErg = 11
            ' Partner buttons are cleared before caching. Each button whose state changes raises
            ' its own CheckedChanged handler, because those handlers run on unchecking as well as
            ' checking.
            Radio_13_14_15_16_false()

            ' The cache must be taken before Kalk_Spielergebnis, which reads only _f1–_f4.
            Werte_zwischenspeichern()
            Kalk_Spielergebnis()
        End If
    End Sub
    ''' <summary>
    ''' Mirror of RadioButton1 (code 12): player 1 gets -3 and the others +1 each.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If Form1.Spielwert = 0 Then
            Radio_1_8_2_7_4_6_5_3_false()
        Else
            Form1.f1 = -3
            Form1.f2 = 1
            Form1.f3 = 1
            Form1.f4 = 1
            Form1.Spieler = 1
            Form1.UC_Prämien12.Prämien_zurückstellen()
            Form1.SpielerErg = 12

            Radio_13_14_15_16_false()
            Werte_zwischenspeichern()
            Kalk_Spielergebnis()
        End If
    End Sub
    ''' <summary>
    ''' Player 2 counterpart of RadioButton1, code 21; RadioButton7 gives code 22. RadioButton4/6
    ''' (codes 31/32) and RadioButton5/3 (codes 41/42) do the same for players 3 and 4.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If Form1.Spielwert = 0 Then
            Radio_1_8_2_7_4_6_5_3_false()
        Else
            Form1.f1 = -1
            Form1.f2 = 3
            Form1.f3 = -1
            Form1.f4 = -1
            Form1.Spieler = 2
            Form1.UC_Prämien12.Prämien_zurückstellen()
            Form1.SpielerErg = 21

            Radio_13_14_15_16_false()
            Werte_zwischenspeichern()
            Kalk_Spielergebnis()
        End If
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If Form1.Spielwert = 0 Then
            Radio_1_8_2_7_4_6_5_3_false()
        Else
            Form1.f1 = 1
            Form1.f2 = -3
            Form1.f3 = 1
            Form1.f4 = 1
            Form1.Spieler = 2
            Form1.UC_Prämien12.Prämien_zurückstellen()
            Form1.SpielerErg = 22

            Radio_13_14_15_16_false()
            Werte_zwischenspeichern()
            Kalk_Spielergebnis()
        End If
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If Form1.Spielwert = 0 Then
            Radio_1_8_2_7_4_6_5_3_false()
        Else
            Form1.f1 = -1
            Form1.f2 = -1
            Form1.f3 = 3
            Form1.f4 = -1
            Form1.Spieler = 3
            Form1.UC_Prämien12.Prämien_zurückstellen()
            Form1.SpielerErg = 31

            Radio_13_14_15_16_false()

            Werte_zwischenspeichern()
            Kalk_Spielergebnis()
        End If
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If Form1.Spielwert = 0 Then
            Radio_1_8_2_7_4_6_5_3_false()
        Else
            Form1.f1 = 1
            Form1.f2 = 1
            Form1.f3 = -3
            Form1.f4 = 1
            Form1.Spieler = 3
            Form1.UC_Prämien12.Prämien_zurückstellen()
            Form1.SpielerErg = 32

            Radio_13_14_15_16_false()
            Werte_zwischenspeichern()
            Kalk_Spielergebnis()
        End If
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If Form1.Spielwert = 0 Then
            Radio_1_8_2_7_4_6_5_3_false()
        Else
            Form1.f1 = -1
            Form1.f2 = -1
            Form1.f3 = -1
            Form1.f4 = 3
            Form1.Spieler = 4
            Form1.UC_Prämien12.Prämien_zurückstellen()
            Form1.SpielerErg = 41

            Radio_13_14_15_16_false()
            Werte_zwischenspeichern()
            Kalk_Spielergebnis()
        End If
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If Form1.Spielwert = 0 Then
            Radio_1_8_2_7_4_6_5_3_false()
        Else
            Form1.f1 = 1
            Form1.f2 = 1
            Form1.f3 = 1
            Form1.f4 = -3
            Form1.Spieler = 4
            Form1.UC_Prämien12.Prämien_zurückstellen()
            Form1.SpielerErg = 42

            Radio_13_14_15_16_false()
            Werte_zwischenspeichern()
            Kalk_Spielergebnis()
        End If
    End Sub
    ''' <summary>
    ''' Makes player 1 the partner of the acting player and turns the factors into two +1 and two
    ''' -1. Without an outcome code the button is unchecked and nothing else changes.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If Form1.SpielerErg = 0 Then
            RadioButton13.Checked = False : Exit Sub
        End If
        ' Reloads the cached factors before any exit, so Form1 matches the cache even when the
        ' choice is rejected.
        Form1.f1 = _f1
        Form1.f2 = _f2
        Form1.f3 = _f3
        Form1.f4 = _f4

        If Form1.Spielwert = 0 Then
            RadioButton13.Checked = False
            Exit Sub
        End If
        ' Player 1 cannot partner himself, so the button is cleared. Because the cases for codes
        ' 11 and 12 are empty, the factors stay as cached.
        If RadioButton1.Checked Or RadioButton8.Checked Then
            RadioButton13.Checked = False
        End If

        Select Case Form1.SpielerErg
            Case 11
            Case 12
            ' Example: code 21 (player 2 alone won) with player 1 as partner gives +1 to players 1
            ' and 2 and -1 to players 3 and 4. Code 22 flips all four signs.
            Case 21
                Form1.f1 = 1
                Form1.f2 = 1
                Form1.f3 = -1
                Form1.f4 = -1

            Case 22
                Form1.f1 = -1
                Form1.f2 = -1
                Form1.f3 = 1
                Form1.f4 = 1


            Case 31
                Form1.f1 = 1
                Form1.f3 = 1
                Form1.f2 = -1
                Form1.f4 = -1

            Case 32
                Form1.f1 = -1
                Form1.f3 = -1
                Form1.f2 = 1
                Form1.f4 = 1


            Case 41
                Form1.f1 = 1
                Form1.f4 = 1
                Form1.f3 = -1
                Form1.f2 = -1

            Case 42
                Form1.f1 = -1
                Form1.f4 = -1
                Form1.f3 = 1
                Form1.f2 = 1


        End Select
        ' Caches the partnered factors, has UC_Prämien12 recompute its premiums, and then scores
        ' the round from the new cache.
        Werte_zwischenspeichern()
        Form1.UC_Prämien12.Kalk_Prämien()
        Kalk_Spielergebnis()


    End Sub
    ''' <summary>
    ''' Same as RadioButton13 with player 2 as partner. Codes 21 and 22 leave the cached factors
    ''' unchanged, and the button is cleared when player 2 is the acting player.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If Form1.SpielerErg = 0 Then
            RadioButton14.Checked = False : Exit Sub
        End If
        Form1.f1 = _f1
        Form1.f2 = _f2
        Form1.f3 = _f3
        Form1.f4 = _f4
        If Form1.Spielwert = 0 Then
            RadioButton14.Checked = False : Exit Sub
        End If

        If RadioButton2.Checked Or RadioButton7.Checked Then
            RadioButton14.Checked = False
        End If

        ' Example: code 31 with player 2 as partner gives +1 to players 2 and 3 and -1 to players
        ' 1 and 4.
        Select Case Form1.SpielerErg
            Case 11
                Form1.f2 = 1
                Form1.f1 = 1
                Form1.f3 = -1
                Form1.f4 = -1

            Case 12
                Form1.f2 = -1
                Form1.f1 = -1
                Form1.f3 = 1
                Form1.f4 = 1

            Case 21

            Case 22


            Case 31
                Form1.f2 = 1
                Form1.f3 = 1
                Form1.f1 = -1
                Form1.f4 = -1

            Case 32
                Form1.f2 = -1
                Form1.f3 = -1
                Form1.f1 = 1
                Form1.f4 = 1


            Case 41
                Form1.f2 = 1
                Form1.f4 = 1
                Form1.f1 = -1
                Form1.f3 = -1

            Case 42
                Form1.f2 = -1
                Form1.f4 = -1
                Form1.f1 = 1
                Form1.f3 = 1


        End Select
        Werte_zwischenspeichern()
        Form1.UC_Prämien12.Kalk_Prämien()
        Kalk_Spielergebnis()
    End Sub
    ''' <summary>
    ''' Same as RadioButton13 with player 3 as partner. Codes 31 and 32 keep the cached factors.
    ''' </summary>
    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        If Form1.SpielerErg = 0 Then
            RadioButton15.Checked = False : Exit Sub
        End If
        Form1.f1 = _f1
        Form1.f2 = _f2
        Form1.f3 = _f3
        Form1.f4 = _f4

        If Form1.Spielwert = 0 Then
            RadioButton15.Checked = False : Exit Sub
        End If

        If RadioButton4.Checked Or RadioButton6.Checked Then
            RadioButton15.Checked = False
        End If

        Select Case Form1.SpielerErg
            Case 11
                Form1.f3 = 1
                Form1.f1 = 1
                Form1.f2 = -1
                Form1.f4 = -1

            Case 12
                Form1.f3 = -1
                Form1.f1 = -1
                Form1.f2 = 1
                Form1.f4 = 1

            Case 21
                Form1.f3 = 1
                Form1.f2 = 1
                Form1.f1 = -1
                Form1.f4 = -1

            Case 22
                Form1.f3 = -1
                Form1.f2 = -1
                Form1.f1 = 1
                Form1.f4 = 1

            Case 31

            Case 32


            Case 41
                Form1.f3 = 1
                Form1.f4 = 1
                Form1.f1 = -1
                Form1.f2 = -1

            Case 42
                Form1.f3 = -1
                Form1.f4 = -1
                Form1.f1 = 1
                Form1.f2 = 1
        End Select
        Werte_zwischenspeichern()
        Form1.UC_Prämien12.Kalk_Prämien()
        Kalk_Spielergebnis()
    End Sub
    ''' <summary>
    ''' Same as RadioButton13 with player 4 as partner. Codes 41 and 42 keep the cached factors.
    ''' </summary>
    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        If Form1.SpielerErg = 0 Then
            RadioButton16.Checked = False : Exit Sub
        End If
        Form1.f1 = _f1
        Form1.f2 = _f2
        Form1.f3 = _f3
        Form1.f4 = _f4
        If Form1.Spielwert = 0 Then
            RadioButton16.Checked = False : Exit Sub
        End If
        If RadioButton5.Checked Or RadioButton3.Checked Then
            RadioButton16.Checked = False
        End If

        Select Case Form1.SpielerErg
            Case 11
                Form1.f4 = 1
                Form1.f1 = 1
                Form1.f2 = -1
                Form1.f3 = -1

            Case 12
                Form1.f4 = -1
                Form1.f1 = -1
                Form1.f2 = 1
                Form1.f3 = 1


            Case 21
                Form1.f4 = 1
                Form1.f2 = 1
                Form1.f1 = -1
                Form1.f3 = -1

            Case 22
                Form1.f4 = -1
                Form1.f2 = -1
                Form1.f1 = 1
                Form1.f3 = 1


            Case 31
                Form1.f4 = 1
                Form1.f3 = 1
                Form1.f1 = -1
                Form1.f2 = -1

            Case 32
                Form1.f4 = -1
                Form1.f3 = -1
                Form1.f1 = 1
                Form1.f2 = 1


            Case 41

            Case 42
        End Select
        Werte_zwischenspeichern()
        Form1.UC_Prämien12.Kalk_Prämien()
        Kalk_Spielergebnis()
    End Sub
    ''' <summary>
    ''' Clears the four partner buttons. Each change raises that button's handler, which reloads
    ''' Form1.f1–f4 from the cache.
    ''' </summary>
    Sub Radio_13_14_15_16_false()
        RadioButton13.Checked = False
        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton16.Checked = False
    End Sub
    ''' <summary>
    ''' Clears all eight outcome buttons and removes the borders of the name labels. It is used when
    ''' Spielwert is 0.
    ''' </summary>
    Sub Radio_1_8_2_7_4_6_5_3_false()
        RadioButton1.Checked = False
        RadioButton8.Checked = False
        RadioButton2.Checked = False
        RadioButton7.Checked = False
        RadioButton4.Checked = False
        RadioButton6.Checked = False
        RadioButton5.Checked = False
        RadioButton3.Checked = False
        Label1.BorderStyle = BorderStyle.None
        Label2.BorderStyle = BorderStyle.None
        Label3.BorderStyle = BorderStyle.None
        Label4.BorderStyle = BorderStyle.None
    End Sub
    ''' <summary>
    ''' Copies Form1's current factors into _f1–_f4. Callers run it after setting Form1.f1–f4 and
    ''' before Kalk_Spielergebnis.
    ''' </summary>
    Sub Werte_zwischenspeichern()
        _f1 = Form1.f1
        _f2 = Form1.f2
        _f3 = Form1.f3
        _f4 = Form1.f4
    End Sub
    ''' <summary>
    ''' Scores the round from the cached factors and displays the result. Form1.f1–f4 are scaled
    ''' only for the duration of this method and are restored from the cache at the end.
    ''' </summary>
    Sub Kalk_Spielergebnis()
        Dim pr_faktor As Integer = 0
        ' TextBox8 must hold an integer; CInt throws on other text, and nothing in this method
        ' catches the error.
        pr_faktor = CInt(Form1.UC_Prämien12.TextBox8.Text)
        ' Even codes flip the sign of the factor. Example: code 12, TextBox8 holding 2 and
        ' CheckBox95 checked give pr_faktor -2, so f1 = -3 * -2 = 6 and f2 to f4 = 1 * -2 = -2.
        If Form1.SpielerErg = 12 Or Form1.SpielerErg = 22 Or Form1.SpielerErg = 32 Or Form1.SpielerErg = 42 Then
            pr_faktor = pr_faktor * (-1)
        End If
        ' When CheckBox95 is unchecked, pr_faktor is ignored and Form1 gets the cached values
        ' unchanged.
        If Form1.UC_Prämien12.CheckBox95.Checked = True Then
            Form1.f1 = _f1 * pr_faktor
            Form1.f2 = _f2 * pr_faktor
            Form1.f3 = _f3 * pr_faktor
            Form1.f4 = _f4 * pr_faktor
        Else
            Form1.f1 = _f1
            Form1.f2 = _f2
            Form1.f3 = _f3
            Form1.f4 = _f4
        End If

        ' The score boxes and check boxes on UC_Spritzer_Ergebnis15 are reset on every
        ' recalculation, before this control's boxes are written.
        Form1.UC_Spritzer_Ergebnis15.TextBox76.Text = 0
        Form1.UC_Spritzer_Ergebnis15.TextBox1.Text = 0
        Form1.UC_Spritzer_Ergebnis15.TextBox2.Text = 0
        Form1.UC_Spritzer_Ergebnis15.TextBox3.Text = 0
        Form1.UC_Spritzer_Ergebnis15.CheckBox1.Checked = False
        Form1.UC_Spritzer_Ergebnis15.CheckBox2.Checked = False
        Form1.UC_Spritzer_Ergebnis15.CheckBox3.Checked = False
        Form1.UC_Spritzer_Ergebnis15.CheckBox4.Checked = False
        ' Each written box gets Spielwert times the player's factor; for example Spielwert 5 and
        ' f1 = 3 give 15. The Integer is converted to text on assignment, which raises the box's
        ' TextChanged colouring. Spiel 1 and values outside 2–15 write nothing here, so the boxes
        ' keep their last values.
        Select Case Form1.Spiel
            Case 1
            Case 2

                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4


            Case 3
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4


            Case 4
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4

            Case 5
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4


            Case 6
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4

                ' For Spiel 6, two premium check boxes on UC_Prämien12 are set to the opposite of
                ' CheckBox95. Spiel 13, 14 and 15 do the same below with other pairs.
                If Form1.UC_Prämien12.CheckBox95.Checked = False Then
                    Form1.UC_Prämien12.CheckBox98.Checked = True
                    Form1.UC_Prämien12.CheckBox97.Checked = True

                Else
                    Form1.UC_Prämien12.CheckBox98.Checked = False
                    Form1.UC_Prämien12.CheckBox97.Checked = False
                End If


            Case 7
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4

            Case 8
                ' Spiel 8 doubles the scores for even codes. Example: Spielwert 5, code 12 and no
                ' scaling give player 1 5 * -3 * 2 = -30 and each other player 10.
                If Form1.SpielerErg = 12 Or Form1.SpielerErg = 22 Or Form1.SpielerErg = 32 Or Form1.SpielerErg = 42 Then
                    TextBox76.Text = Form1.Spielwert * Form1.f1 * 2
                    TextBox1.Text = Form1.Spielwert * Form1.f2 * 2
                    TextBox2.Text = Form1.Spielwert * Form1.f3 * 2
                    TextBox3.Text = Form1.Spielwert * Form1.f4 * 2
                Else

                    TextBox76.Text = Form1.Spielwert * Form1.f1
                    TextBox1.Text = Form1.Spielwert * Form1.f2
                    TextBox2.Text = Form1.Spielwert * Form1.f3
                    TextBox3.Text = Form1.Spielwert * Form1.f4
                End If
            Case 9

                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4

            Case 10
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4

            Case 11
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4


            Case 12
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4


            Case 13
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4

                If Form1.UC_Prämien12.CheckBox95.Checked = False Then
                    Form1.UC_Prämien12.CheckBox5.Checked = True
                    Form1.UC_Prämien12.CheckBox4.Checked = True

                Else
                    Form1.UC_Prämien12.CheckBox5.Checked = False
                    Form1.UC_Prämien12.CheckBox4.Checked = False
                End If

            Case 14
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4
                If Form1.UC_Prämien12.CheckBox95.Checked = False Then
                    Form1.UC_Prämien12.CheckBox8.Checked = True
                    Form1.UC_Prämien12.CheckBox7.Checked = True

                Else
                    Form1.UC_Prämien12.CheckBox8.Checked = False
                    Form1.UC_Prämien12.CheckBox7.Checked = False
                End If
            Case 15
                TextBox76.Text = Form1.Spielwert * Form1.f1
                TextBox1.Text = Form1.Spielwert * Form1.f2
                TextBox2.Text = Form1.Spielwert * Form1.f3
                TextBox3.Text = Form1.Spielwert * Form1.f4

                If Form1.UC_Prämien12.CheckBox95.Checked = False Then
                    Form1.UC_Prämien12.CheckBox11.Checked = True
                    Form1.UC_Prämien12.CheckBox10.Checked = True

                Else
                    Form1.UC_Prämien12.CheckBox11.Checked = False
                    Form1.UC_Prämien12.CheckBox10.Checked = False
                End If

        End Select
        ' Puts the unscaled cached factors back, so the premium scaling affects only the displayed
        ' scores. Form1.Kalk then recomputes from those unscaled factors.
        Form1.f1 = _f1
        Form1.f2 = _f2
        Form1.f3 = _f3
        Form1.f4 = _f4

        Form1.Kalk()
    End Sub


End Class
