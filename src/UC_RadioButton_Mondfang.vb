''' <summary>
''' Mondfang row. In GroupBox1 ("Gefangen") RadioButton1, 2, 4 and 5 mark the player 1 to 4 who
''' caught the Mond, in GroupBox2 ("Verloren") RadioButton9 to 12 the player whose Mond was caught,
''' so one mark stands in each row. The catcher's box gets the amount and the loser's box pays it,
''' so the four boxes balance; Form1.Kalk adds them into the game result. The amount is the
''' "Mondfang" value of Form1.UC_Prämien12 (TextBox6) or the "Mondfang Partner" value (TextBox7),
''' whichever is ticked there. UC_Prämien.Mondf_zurückstellen clears this panel.
''' </summary>
Public Class UC_RadioButton_Mondfang

    Private Sub RadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles _
        RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged,
        RadioButton9.CheckedChanged, RadioButton10.CheckedChanged, RadioButton11.CheckedChanged, RadioButton12.CheckedChanged

        Dim Betrag As Integer = 0
        If Form1.UC_Prämien12.CheckBox1.Checked Then Betrag = Form1.UC_Prämien12.TextBox6.Text
        If Form1.UC_Prämien12.CheckBox2.Checked Then Betrag = Form1.UC_Prämien12.TextBox7.Text

        ' The same guard as the premium boxes: without a win or loss, or with neither Mondfang
        ' premium ticked, a mark does not stay. The untick raises this handler again.
        Dim Knopf As RadioButton = sender
        If Knopf.Checked And (Form1.SpielerErg = 0 Or Not (Form1.UC_Prämien12.CheckBox1.Checked Or Form1.UC_Prämien12.CheckBox2.Checked)) Then
            Knopf.Checked = False
            Exit Sub
        End If

        TextBox76.Text = Anteil(RadioButton1, RadioButton9, Betrag)
        TextBox1.Text = Anteil(RadioButton2, RadioButton10, Betrag)
        TextBox2.Text = Anteil(RadioButton4, RadioButton11, Betrag)
        TextBox3.Text = Anteil(RadioButton5, RadioButton12, Betrag)

        Form1.Kalk()
    End Sub

    ''' <summary>
    ''' One player's Mondfang points: +Betrag for catching the Mond, -Betrag for losing it.
    ''' </summary>
    Private Function Anteil(Gefangen As RadioButton, Verloren As RadioButton, Betrag As Integer) As Integer
        Return If(Gefangen.Checked, Betrag, 0) - If(Verloren.Checked, Betrag, 0)
    End Function

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs) Handles _
        TextBox76.TextChanged, TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged
        Minus_rot(sender)
    End Sub
End Class
