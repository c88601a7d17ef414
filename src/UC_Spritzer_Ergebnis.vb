''' <summary>
''' Spritzer row: CheckBox1 to CheckBox4 mark that player 1 to 4 gave a Spritzer. Each Spritzer
''' doubles game and premiums, so with k boxes ticked TextBox76, TextBox1, TextBox2 and TextBox3
''' hold that player's (game + premium) * (2^k - 1), and Form1.Kalk adds them into the game result,
''' which then carries 2^k times game and premiums. Mondfang is not doubled.
''' </summary>
Public Class UC_Spritzer_Ergebnis

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged

        ' The same guard as the premium boxes: before a win or loss is marked no box stays ticked.
        If Form1.SpielerErg = 0 Then
            CType(sender, CheckBox).Checked = False
            Exit Sub
        End If

        Dim k As Integer = 0
        For Each Box As CheckBox In {CheckBox1, CheckBox2, CheckBox3, CheckBox4}
            If Box.Checked Then k += 1
        Next
        Dim Faktor As Integer = 2 ^ k - 1

        TextBox76.Text = (Form1.UC_Spielergebnis18.TextBox76.Text * 1 + Form1.UC_Ergebnis_Prämien12.TextBox76.Text * 1) * Faktor
        TextBox1.Text = (Form1.UC_Spielergebnis18.TextBox1.Text * 1 + Form1.UC_Ergebnis_Prämien12.TextBox1.Text * 1) * Faktor
        TextBox2.Text = (Form1.UC_Spielergebnis18.TextBox2.Text * 1 + Form1.UC_Ergebnis_Prämien12.TextBox2.Text * 1) * Faktor
        TextBox3.Text = (Form1.UC_Spielergebnis18.TextBox3.Text * 1 + Form1.UC_Ergebnis_Prämien12.TextBox3.Text * 1) * Faktor

        Form1.Kalk()
    End Sub

    ''' <summary>
    ''' Unticks the four boxes and zeroes the four results. Every premium handler of UC_Prämien calls
    ''' this first, so a premium change drops the Spritzer.
    ''' </summary>
    Public Sub Spritzer_zurückstellen()
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        TextBox76.Text = 0
        TextBox1.Text = 0
        TextBox2.Text = 0
        TextBox3.Text = 0
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs) Handles _
        TextBox76.TextChanged, TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged
        Minus_rot(sender)
    End Sub
End Class
