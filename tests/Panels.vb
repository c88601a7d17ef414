''' <summary>
''' The Mondfang and Spritzer panels, driven through the premium and game panels of the first commit.
''' </summary>
Public Class Panels

    <Fact>
    Sub Mondfang_und_Mondfang_Partner()
        Auf(Sub(F)
                Neu(F, 2)
                F.UC_Spielergebnis18.RadioButton1.PerformClick()
                Dim M = F.UC_RadioButton_Mondfang12
                F.UC_Prämien12.CheckBox1.Checked = True
                M.RadioButton2.PerformClick()
                M.RadioButton12.PerformClick()
                ' With "Mondfang" ticked the amount comes from TextBox6, here 20: player 2 caught
                ' the Mond and player 4 lost it, so the row balances as 0 20 0 -20, and Kalk adds
                ' it to 60 -20 -20 -20.
                Assert.Equal("0 20 0 -20", Zeile(M.TextBox76, M.TextBox1, M.TextBox2, M.TextBox3))
                Assert.Equal("60 0 -20 -40", Spielergebnis(F))

                F.UC_Prämien12.CheckBox2.Checked = True
                ' Ticking "Mondfang Partner" is a premium change that clears the Mondfang marks,
                ' so the total falls back to the game row.
                Assert.Equal("60 -20 -20 -20", Spielergebnis(F))
                M.RadioButton2.PerformClick()
                M.RadioButton12.PerformClick()
                ' Betrag is now read from TextBox7, here 10, because the CheckBox2 check comes
                ' after the CheckBox1 check in the handler.
                Assert.Equal("0 10 0 -10", Zeile(M.TextBox76, M.TextBox1, M.TextBox2, M.TextBox3))
            End Sub)
    End Sub

    <Fact>
    Sub Mondfang_Marke_ohne_Mondfang_Praemie_bleibt_nicht_stehen()
        Auf(Sub(F)
                Neu(F, 2)
                F.UC_Spielergebnis18.RadioButton1.PerformClick()
                F.UC_RadioButton_Mondfang12.RadioButton2.PerformClick()
                ' No Mondfang premium is ticked, so the guard unticks the mark and the total keeps
                ' the plain game row.
                Assert.False(F.UC_RadioButton_Mondfang12.RadioButton2.Checked)
                Assert.Equal("60 -20 -20 -20", Spielergebnis(F))
            End Sub)
    End Sub

    <Fact>
    Sub Jeder_Spritzer_verdoppelt_bis_eine_Praemie_ihn_zurueckstellt()
        Auf(Sub(F)
                Neu(F, 2)
                F.UC_Spielergebnis18.RadioButton1.PerformClick()
                Dim S = F.UC_Spritzer_Ergebnis15
                S.CheckBox2.Checked = True
                ' With k = 1, Faktor is 2^1 - 1 = 1, so the row repeats game plus premiums once
                ' and the total doubles to 120.
                Assert.Equal("60 -20 -20 -20", Zeile(S.TextBox76, S.TextBox1, S.TextBox2, S.TextBox3))
                Assert.Equal("120 -40 -40 -40", Spielergebnis(F))
                S.CheckBox1.Checked = True
                ' With k = 2, Faktor is 3, giving 180 and a total of 240, four times the game.
                Assert.Equal("180 -60 -60 -60", Zeile(S.TextBox76, S.TextBox1, S.TextBox2, S.TextBox3))
                Assert.Equal("240 -80 -80 -80", Spielergebnis(F))

                F.UC_Prämien12.CheckBox107.Checked = True
                ' The premium change calls Spritzer_zurückstellen, dropping both Spritzer; the
                ' total is 60 game plus 30 premium.
                Assert.False(S.CheckBox1.Checked Or S.CheckBox2.Checked)
                Assert.Equal("90 -30 -30 -30", Spielergebnis(F))
            End Sub)
    End Sub

    <Fact>
    Sub Spritzer_vor_Gewonnen_oder_Verloren_bleibt_nicht_stehen()
        Auf(Sub(F)
                Neu(F, 2)
                F.UC_Spritzer_Ergebnis15.CheckBox1.Checked = True
                ' SpielerErg is 0 before any win or loss, so the box is unticked at once.
                Assert.False(F.UC_Spritzer_Ergebnis15.CheckBox1.Checked)
                Assert.Equal("0 0 0 0", Spielergebnis(F))
            End Sub)
    End Sub
End Class
