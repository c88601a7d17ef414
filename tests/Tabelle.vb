''' <summary>
''' The score table on Form1 (Eintragen, LetzteZeile) and the statistics window Form6 that tallies it.
''' </summary>
Public Class Tabelle

    Private Function Reihe(ByVal F As Tarock_2.Form1, ByVal n As Integer) As String
        ' Joins all 14 cells with "|"; an empty code cell shows as "||".
        Return String.Join("|", F.DataGridView2.Rows(n).Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))
    End Function

    ''' <summary>Opens Statistik from its button and reads the rows of games 1 to 15 of Form6: name and marks.</summary>
    Private Function Statistik(ByVal F As Tarock_2.Form1) As String()
        F.Button2.PerformClick()
        ' Each click opens a new Form6, so Last picks the one just opened; it is closed again so
        ' windows do not pile up.
        Dim Fenster = Application.OpenForms.OfType(Of Tarock_2.Form6).Last()
        ' Rows 1 to 15 hold games 1 to 15, so Tafel(n - 1) is game n; Skip(1) drops each row's
        ' first cell.
        Dim Reihen = Enumerable.Range(1, 15).Select(Function(n) String.Join(",", Fenster.DataGridView1.Rows(n).Cells.Cast(Of DataGridViewCell).Skip(1).Select(Function(c) c.Value))).ToArray()
        Fenster.Close()
        Return Reihen
    End Function

    <Fact>
    Sub Eintragen_fuehrt_Stand_und_Codes_fort_und_Statistik_zaehlt_sie()
        Auf(Sub(F)
                Neu(F, 4)
                F.UC_Spielergebnis18.RadioButton2.PerformClick()
                F.Button1.PerformClick()
                ' Count 1, the combo text after its first space, the points, then per player the
                ' total 0 + points and a code, "+4" only for the winning declarer, player 2.
                Assert.Equal("1|Solo|-40|120|-40|-40|-40||120|+4|-40||-40|", Reihe(F, 0))
                Assert.Equal(0, F.Spiel)

                F.ComboBox1.SelectedIndex = 1
                F.UC_Spielergebnis18.RadioButton1.PerformClick()
                F.UC_Spielergebnis18.RadioButton15.PerformClick()
                F.Button1.PerformClick()
                ' The totals carry on: -40 + 20 = -20, 120 - 20 = 100, -40 + 20 = -20, -40 - 20 =
                ' -60; only declarer player 1 gets "+2", not partner player 3.
                Assert.Equal("2|Normales Spiel|20|-20|20|-20|-20|+2|100||-20||-60|", Reihe(F, 1))
                With F.UC_Gesamtergebnis16
                    Assert.Equal("-20 100 -20 -60", Zeile(.TextBox7, .TextBox6, .TextBox5, .TextBox4))
                End With
                F.LetzteZeile()
                Assert.Equal(1, F.Nr)

                F.ComboBox1.SelectedIndex = 7
                F.UC_Spielergebnis18.RadioButton8.PerformClick()
                F.Button1.PerformClick()
                ' Cell 7 is player 1's code: a lost Sechserdreier gives "-8".
                Assert.Equal("-8", F.DataGridView2.Rows(2).Cells(7).Value)

                Dim Tafel = Statistik(F)
                Assert.Equal("Normales Spiel,•,,,,,,,", Tafel(1))
                Assert.Equal("Solo,,,♥,,,,,", Tafel(3))
                Assert.Equal("Sechserdreier,,♥,,,,,,", Tafel(7))
            End Sub)
    End Sub

    <Fact>
    Sub Trischaken_gibt_jedem_Gewinner_und_Verlierer_einen_Code()
        Auf(Sub(F)
                Neu(F, 1)
                F.UC_Trischaken1.RadioButton13.PerformClick()
                F.UC_Trischaken1.RadioButton3.PerformClick()
                F.Button1.PerformClick()
                ' Player 1, above 0, gets "+1", player 3, below 0, gets "-1", and players at 0 get
                ' no code.
                Assert.Equal("1|Trischaken|20|0|-20|0|20|+1|0||-20|-1|0|", Reihe(F, 0))
                Dim Tafel = Statistik(F)
                Assert.Equal("Trischaken,|,,,,,|,,", Tafel(0))
            End Sub)
    End Sub

    <Fact>
    Sub Statistik_einer_leeren_Tabelle_hat_keine_Marken()
        Auf(Sub(F)
                Neu(F, 0)
                Dim Tafel = Statistik(F)
                ' Neu(F, 0) empties the table, so every game row holds only its name and eight
                ' empty cells.
                Assert.All(Tafel, Sub(Reihe) Assert.EndsWith(",,,,,,,,", Reihe))
                Assert.Equal("Quapilrufer,,,,,,,,", Tafel(14))
            End Sub)
    End Sub
End Class
