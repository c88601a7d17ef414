''' <summary>
''' Main window: the game chooser, the score panels and the score table DataGridView2. Every panel
''' reaches this window through its default instance Form1 and reads or sets the fields below.
''' </summary>
Public Class Form1
    ''' <summary>The chosen game 1 to 15, 0 while none is chosen, and its value.</summary>
    Public Spiel As Integer
    Public Spielwert As Integer
    ''' <summary>Each player's factor of the game value, set by the win/lose and partner marks.</summary>
    Public f1 As Integer
    Public f2 As Integer
    Public f3 As Integer
    Public f4 As Integer
    ''' <summary>The declarer 1 to 4.</summary>
    Public Spieler As Integer
    ''' <summary>Player * 10 + 1 won or + 2 lost, 0 while nothing is marked.</summary>
    Public SpielerErg As Integer
    ''' <summary>The Trischaken loser mark and the four Trischaken free marks.</summary>
    Public SpielerErgTri As Integer
    Public SpielerErgTriFrei1 As Integer
    Public SpielerErgTriFrei2 As Integer
    Public SpielerErgTriFrei3 As Integer
    Public SpielerErgTriFrei4 As Integer
    ''' <summary>Index of the last row of DataGridView2, -1 while it is empty (LetzteZeile).</summary>
    Public Nr As Integer
    ''' <summary>While True the game counts double in the table.</summary>
    Public ImTrischaken As Boolean

    ''' <summary>
    ''' The score table has 14 text columns: 0 game count, 1 game name, 2 to 5 each player's points,
    ''' then per player the running total and the code (6/7, 8/9, 10/11, 12/13), which Form6 tallies.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Namen = {My.Settings.Spieler1, My.Settings.Spieler2, My.Settings.Spieler3, My.Settings.Spieler4}
        For Each Spalte As DataGridViewColumn In DataGridView2.Columns
            Spalte.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        DataGridView2.Columns(0).HeaderText = "Nr"
        DataGridView2.Columns(1).HeaderText = "Spiel"
        For p As Integer = 0 To 3
            DataGridView2.Columns(2 + p).HeaderText = Namen(p)
            DataGridView2.Columns(6 + 2 * p).HeaderText = Namen(p) & " Stand"
            DataGridView2.Columns(7 + 2 * p).HeaderText = Namen(p) & " +/-"
        Next
        Kalk()
    End Sub

    ''' <summary>
    ''' Choosing game n starts it blank with its value from My.Settings. Game 1 shows the Trischaken
    ''' panel, every other game the game, premium, Mondfang and Spritzer panels.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Spiel_zurückstellen()
        Spiel = ComboBox1.SelectedIndex + 1
        Dim Werte = {0, My.Settings._01_Trischaken, My.Settings._02_Normales, My.Settings._03_Piccolo, My.Settings._04_Solo,
            My.Settings._05_Bettler, My.Settings._06_Pagatrufer, My.Settings._07_Dreier, My.Settings._08_Sechserdreier,
            My.Settings._09_Bettellouvert, My.Settings._10_Farbensolo, My.Settings._11_Solodreier, My.Settings._12_Farbendreier,
            My.Settings._13_Uhurufer, My.Settings._14_Kakadurufer, My.Settings._15_Quapilrufer}
        Spielwert = Werte(Spiel)

        UC_Trischaken1.Visible = Spiel = 1
        UC_Spielergebnis18.Visible = Spiel <> 1
        UC_Prämien12.Visible = Spiel <> 1
        UC_Ergebnis_Prämien12.Visible = Spiel <> 1
        UC_RadioButton_Mondfang12.Visible = Spiel <> 1
        UC_Spritzer_Ergebnis15.Visible = Spiel <> 1
        Kalk()
    End Sub

    ''' <summary>
    ''' Clears every mark and every point of the last game. The premiums are cleared while its value
    ''' and result still stand, so that unticking Valat enables the other premiums again, and with
    ''' Spiel 0, so that no game ticks its own premiums again. The fields are cleared last, because
    ''' unticking a Trischaken "Freigespielt" box sets SpielerErg again.
    ''' </summary>
    Sub Spiel_zurückstellen()
        Spiel = 0
        UC_Prämien12.Prämien_zurückstellen()
        ' Without a value the win/lose and partner handlers only clear.
        Spielwert = 0
        With UC_Spielergebnis18
            .Radio_1_8_2_7_4_6_5_3_false()
            .Radio_13_14_15_16_false()
            .TextBox76.Text = 0
            .TextBox1.Text = 0
            .TextBox2.Text = 0
            .TextBox3.Text = 0
        End With
        UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()
        With UC_Trischaken1
            .Radio1_16_false()
            .check1_4false()
            .TextBox76.Text = 0
            .TextBox1.Text = 0
            .TextBox2.Text = 0
            .TextBox3.Text = 0
        End With
        SpielerErg = 0
        Spieler = 0
        SpielerErgTri = 0
        SpielerErgTriFrei1 = 0
        SpielerErgTriFrei2 = 0
        SpielerErgTriFrei3 = 0
        SpielerErgTriFrei4 = 0
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ImTrischaken = CheckBox1.Checked
        Kalk()
    End Sub

    ''' <summary>
    ''' The totals on UC_Gesamtergebnis16, for players 1 to 4 left to right: "Spielstand alt" from
    ''' the last row of the table, "Spiel-Ergebnis" as the sum of the game, premium, Mondfang and
    ''' Spritzer rows (Trischaken: UC_Trischaken.Eintrag), and "Gesamt-in Tabelle" as that result,
    ''' doubled while ImTrischaken.
    ''' </summary>
    Sub Kalk()
        LetzteZeile()
        With UC_Gesamtergebnis16
            Dim Alt = {.TextBox7, .TextBox6, .TextBox5, .TextBox4}
            For p As Integer = 0 To 3
                Alt(p).Text = If(Nr < 0, 0, DataGridView2.Rows(Nr).Cells(6 + 2 * p).Value)
            Next

            If Spiel = 1 Then
                UC_Trischaken1.Eintrag()
                Exit Sub
            End If
            .TextBox76.Text = UC_Spielergebnis18.TextBox76.Text * 1 + UC_Ergebnis_Prämien12.TextBox76.Text * 1 _
                + UC_RadioButton_Mondfang12.TextBox76.Text * 1 + UC_Spritzer_Ergebnis15.TextBox76.Text * 1
            .TextBox1.Text = UC_Spielergebnis18.TextBox1.Text * 1 + UC_Ergebnis_Prämien12.TextBox1.Text * 1 _
                + UC_RadioButton_Mondfang12.TextBox1.Text * 1 + UC_Spritzer_Ergebnis15.TextBox1.Text * 1
            .TextBox2.Text = UC_Spielergebnis18.TextBox2.Text * 1 + UC_Ergebnis_Prämien12.TextBox2.Text * 1 _
                + UC_RadioButton_Mondfang12.TextBox2.Text * 1 + UC_Spritzer_Ergebnis15.TextBox2.Text * 1
            .TextBox3.Text = UC_Spielergebnis18.TextBox3.Text * 1 + UC_Ergebnis_Prämien12.TextBox3.Text * 1 _
                + UC_RadioButton_Mondfang12.TextBox3.Text * 1 + UC_Spritzer_Ergebnis15.TextBox3.Text * 1

            Dim Faktor As Integer = If(ImTrischaken, 2, 1)
            .TextBox11.Text = .TextBox76.Text * Faktor
            .TextBox10.Text = .TextBox1.Text * Faktor
            .TextBox9.Text = .TextBox2.Text * Faktor
            .TextBox8.Text = .TextBox3.Text * Faktor
        End With
    End Sub

    ''' <summary>
    ''' Sets Nr to the index of the last row of the score table, -1 while it is empty.
    ''' </summary>
    Sub LetzteZeile()
        Nr = DataGridView2.Rows.Count - 1
    End Sub

    ''' <summary>
    ''' Eintragen: appends the chosen game to the score table with the "Gesamt-in Tabelle" points as
    ''' they stand, each player's new running total and code, then starts the next game blank with no
    ''' game chosen. The code is "+n" or "-n" for the declarer of game n who won or lost; in Trischaken
    ''' "+1" for every player above 0 and "-1" for every player below 0.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Spiel = 0 Then Exit Sub
        With UC_Gesamtergebnis16
            Dim Punkte() As Integer = {.TextBox11.Text, .TextBox10.Text, .TextBox9.Text, .TextBox8.Text}
            Dim Alt() As Integer = {.TextBox7.Text, .TextBox6.Text, .TextBox5.Text, .TextBox4.Text}
            Dim Zeile As New List(Of String) From {DataGridView2.Rows.Count + 1, Mid(ComboBox1.Text, InStr(ComboBox1.Text, " ") + 1)}
            For p As Integer = 0 To 3
                Zeile.Add(Punkte(p))
            Next
            For p As Integer = 0 To 3
                Dim Code As String = ""
                If Spiel = 1 Then
                    If Punkte(p) > 0 Then Code = "+1"
                    If Punkte(p) < 0 Then Code = "-1"
                ElseIf Spieler = p + 1 Then
                    If SpielerErg Mod 10 = 1 Then Code = "+" & Spiel
                    If SpielerErg Mod 10 = 2 Then Code = "-" & Spiel
                End If
                Zeile.Add(Alt(p) + Punkte(p))
                Zeile.Add(Code)
            Next
            DataGridView2.Rows.Add(Zeile.ToArray())
        End With
        ComboBox1.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Statistik: opens a new Form6, which tallies who played what from the score table as it stands.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Statistik As New Form6()
        Statistik.Show()
    End Sub
End Class
