''' <summary>
''' The main window Form1 and the totals of its Kalk, driven through the first commit's panels.
''' </summary>
Public Class Hauptfenster

    <Fact>
    Sub Oeffnet_mit_allen_Panels_und_den_Spielernamen()
        Auf(Sub(F)
                Assert.True(F.Visible)
                ' Assert.Same requires each panel and the table to sit directly on the window, not
                ' inside another container.
                For Each Panel As Control In {F.UC_Spielergebnis18, F.UC_Prämien12, F.UC_Gesamtergebnis16, F.UC_Ergebnis_Prämien12,
                                              F.UC_RadioButton_Mondfang12, F.UC_Spritzer_Ergebnis15, F.UC_Trischaken1, F.DataGridView2}
                    Assert.Same(F, Panel.Parent)
                Next
                With F.UC_Spielergebnis18
                    Assert.Equal("Spieler1 Spieler2 Spieler3 Spieler4", String.Join(" ", .Label1.Text, .Label2.Text, .Label3.Text, .Label4.Text))
                End With
            End Sub)
    End Sub

    <Fact>
    Sub Solo_gewonnen_Spielwert_aus_den_Einstellungen()
        Auf(Sub(F)
                ' Neu(F, 4) selects index 3, so Spielwert is Werte(4), the _04_Solo setting,
                ' expected to be 40.
                Neu(F, 4)
                Assert.Equal(40, F.Spielwert)
                F.UC_Spielergebnis18.RadioButton2.PerformClick()
                ' The declarer, player 2, takes 40 from each of the three others, so 120 balances
                ' the three -40 and the row sums to zero.
                Assert.Equal("-40 120 -40 -40", Spielergebnis(F))
                With F.UC_Gesamtergebnis16
                    ' Neu unticks CheckBox1, so ImTrischaken is False and Kalk copies the result
                    ' with Faktor 1 into the "Gesamt-in Tabelle" boxes.
                    Assert.Equal("-40 120 -40 -40", Zeile(.TextBox11, .TextBox10, .TextBox9, .TextBox8))
                End With
            End Sub)
    End Sub

    <Fact>
    Sub Normales_Spiel_mit_Partner()
        Auf(Sub(F)
                Neu(F, 2)
                F.UC_Spielergebnis18.RadioButton1.PerformClick()
                F.UC_Spielergebnis18.RadioButton15.PerformClick()
                ' Two against two: players 1 and 3 each gain 20 and players 2 and 4 each lose 20,
                ' again summing to zero.
                Assert.Equal("20 -20 20 -20", Spielergebnis(F))
            End Sub)
    End Sub

    <Fact>
    Sub Sechserdreier_verloren_zaehlt_doppelt()
        Auf(Sub(F)
                Neu(F, 8)
                F.UC_Spielergebnis18.RadioButton8.PerformClick()
                ' Player 1 loses and pays each of the three others 120, so -360 balances 3 × 120.
                Assert.Equal("-360 120 120 120", Spielergebnis(F))
            End Sub)
    End Sub

    <Fact>
    Sub Praemie_und_angesagte_Praemie()
        Auf(Sub(F)
                Neu(F, 2)
                F.UC_Spielergebnis18.RadioButton1.PerformClick()
                F.UC_Prämien12.CheckBox107.Checked = True
                With F.UC_Ergebnis_Prämien12
                    Assert.Equal("30 -10 -10 -10", Zeile(.TextBox76, .TextBox1, .TextBox2, .TextBox3))
                End With
                ' Kalk adds the game row 60 -20 -20 -20 to the premium row 30 -10 -10 -10, giving
                ' 90 -30 -30 -30.
                Assert.Equal("90 -30 -30 -30", Spielergebnis(F))
                F.UC_Prämien12.CheckBox106.Checked = True
                ' The second premium adds another 30 for player 1 and -10 for each other player.
                Assert.Equal("120 -40 -40 -40", Spielergebnis(F))
            End Sub)
    End Sub

    <Fact>
    Sub Pagatrufer_kreuzt_Pagat_und_Angesagt_selbst_an()
        Auf(Sub(F)
                Neu(F, 6)
                F.UC_Spielergebnis18.RadioButton4.PerformClick()
                Assert.True(F.UC_Prämien12.CheckBox98.Checked And F.UC_Prämien12.CheckBox97.Checked)
                Assert.Equal("-60 -60 180 -60", Spielergebnis(F))
            End Sub)
    End Sub

    <Fact>
    Sub Valat_vervielfacht_und_sperrt_die_anderen_Praemien()
        Auf(Sub(F)
                Neu(F, 2)
                F.UC_Spielergebnis18.RadioButton1.PerformClick()
                F.UC_Prämien12.CheckBox95.Checked = True
                ' Valat turns the plain 60 -20 -20 -20 into 240 -80 -80 -80, four times as much.
                Assert.Equal("240 -80 -80 -80", Spielergebnis(F))
                Assert.False(F.UC_Prämien12.CheckBox107.Enabled)
                F.UC_Prämien12.CheckBox95.Checked = False
                Assert.True(F.UC_Prämien12.CheckBox107.Enabled)
                Assert.Equal("60 -20 -20 -20", Spielergebnis(F))
            End Sub)
    End Sub

    <Fact>
    Sub Ein_gewaehltes_Spiel_beginnt_leer()
        Auf(Sub(F)
                ' A Pagatrufer ticks Pagat again whenever it is recalculated, as unticking Valat does.
                Neu(F, 6)
                F.UC_Spielergebnis18.RadioButton4.PerformClick()
                F.UC_Prämien12.CheckBox95.Checked = True
                ' Selecting game 4 runs Spiel_zurückstellen, which clears the mark, Valat and the
                ' Pagatrufer's own Pagat tick, enables the premiums again and leaves every total
                ' at zero.
                F.ComboBox1.SelectedIndex = 3
                Assert.Equal(0, F.SpielerErg)
                Assert.False(F.UC_Spielergebnis18.RadioButton4.Checked Or F.UC_Prämien12.CheckBox95.Checked Or F.UC_Prämien12.CheckBox98.Checked)
                Assert.True(F.UC_Prämien12.CheckBox107.Enabled)
                Assert.Equal("0 0 0 0", Spielergebnis(F))

                ' A Trischaken free mark sets SpielerErg again while it is cleared.
                F.ComboBox1.SelectedIndex = 0
                F.UC_Trischaken1.CheckBox2.Checked = True
                F.ComboBox1.SelectedIndex = 1
                ' The fields are zeroed after the panels are cleared, so SpielerErg and
                ' SpielerErgTriFrei2 end at 0 even though unticking the free mark sets SpielerErg
                ' again.
                Assert.Equal(0, F.SpielerErg)
                Assert.Equal(0, F.SpielerErgTriFrei2)
                Assert.False(F.UC_Trischaken1.CheckBox2.Checked)
                Assert.False(F.UC_Trischaken1.Visible)
                Assert.True(F.UC_Spielergebnis18.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub Trischaken_Gewinner_Verlierer_und_Freispiel()
        Auf(Sub(F)
                Neu(F, 1)
                Assert.True(F.UC_Trischaken1.Visible)
                F.UC_Trischaken1.RadioButton13.PerformClick()
                F.UC_Trischaken1.RadioButton7.PerformClick()
                ' For game 1 Kalk only refreshes the old totals and hands the rest to
                ' UC_Trischaken1.Eintrag, so these numbers come from that panel.
                Assert.Equal("40 0 -40 0", Spielergebnis(F))
                ' Ticking "Im Trischaken" doubles the table entry: 40 becomes 80 and -40 becomes
                ' -80.
                F.CheckBox1.Checked = True
                With F.UC_Gesamtergebnis16
                    Assert.Equal("80 0 -80 0", Zeile(.TextBox11, .TextBox10, .TextBox9, .TextBox8))
                End With

                Neu(F, 1)
                F.UC_Trischaken1.CheckBox2.Checked = True
                ' A single free player, player 2, gets 30 and each of the other three pays 10.
                Assert.Equal("-10 30 -10 -10", Spielergebnis(F))

                ' Unticking one of two free players leaves the other one free alone, in each box's handler.
                Dim Frei = {F.UC_Trischaken1.CheckBox1, F.UC_Trischaken1.CheckBox2, F.UC_Trischaken1.CheckBox3, F.UC_Trischaken1.CheckBox4}
                For b As Integer = 0 To 3
                    ' Each pass starts fresh with Neu; for b = 3 boxes 4 and 1 are ticked, box 4
                    ' is unticked, and only player 1 should hold 30, giving "30 -10 -10 -10".
                    Neu(F, 1)
                    Frei(b).Checked = True
                    Frei((b + 1) Mod 4).Checked = True
                    Frei(b).Checked = False
                    Dim Erwartet = {-10, -10, -10, -10}
                    Erwartet((b + 1) Mod 4) = 30
                    Assert.Equal(String.Join(" ", Erwartet), Spielergebnis(F))
                Next
            End Sub)
    End Sub

    <Fact>
    Sub Gewonnen_ohne_Spiel_bleibt_nicht_stehen()
        Auf(Sub(F)
                Neu(F, 0)
                F.UC_Spielergebnis18.RadioButton1.PerformClick()
                ' With no game chosen Spielwert is 0, so the win/lose handler only clears: the
                ' clicked mark does not stay and SpielerErg remains 0.
                Assert.False(F.UC_Spielergebnis18.RadioButton1.Checked)
                Assert.Equal(0, F.SpielerErg)
            End Sub)
    End Sub
End Class
