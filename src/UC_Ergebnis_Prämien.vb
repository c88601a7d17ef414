''' <summary>
''' The premium results row: UC_Prämien.Kalk_Prämien writes each player's premium points into
''' TextBox76, TextBox1, TextBox2 and TextBox3 (players 1 to 4), and Form1.Kalk adds them into the
''' game result.
''' </summary>
Public Class UC_Ergebnis_Prämien

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs) Handles _
        TextBox76.TextChanged, TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged
        Minus_rot(sender)
    End Sub
End Class
