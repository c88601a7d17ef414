''' <summary>
''' Each of the twelve handlers applies the same rule: its box turns red when the text is below zero
''' and black otherwise, so zero shows black.
''' </summary>
Public Class UC_Gesamtergebnis

    ''' <summary>
    ''' Fires on every change of the box's text, including text set from code, so the color follows
    ''' any value written into this box without a separate refresh call.
    ''' </summary>
    Private Sub TextBox76_TextChanged(sender As Object, e As EventArgs) Handles TextBox76.TextChanged
        On Error Resume Next
        ' The text is converted to a number for this comparison, so "-3" gives red and "12" gives
        ' black. Empty or non-numeric text, such as "" or "-" while typing, cannot be converted;
        ' On Error Resume Next keeps that error from leaving the event.
        If TextBox76.Text < 0 Then
            TextBox76.ForeColor = Color.Red
        Else
            ' Zero and negative zero land here because "-0" converts to -0.0, which is not less
            ' than 0; "0.00" likewise gives black.
            TextBox76.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the handler above, applied to TextBox1 only; each handler reads and recolors
    ''' just its own box, so the twelve boxes never affect each other.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        On Error Resume Next
        ' A fractional value such as "-0.5" still compares below zero and turns red; only the sign
        ' matters, not the size of the value.
        If TextBox1.Text < 0 Then
            TextBox1.ForeColor = Color.Red
        Else
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Changing ForeColor does not alter Text, so recoloring here cannot re-trigger this handler.
    ''' </summary>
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

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        On Error Resume Next
        If TextBox4.Text < 0 Then
            TextBox4.ForeColor = Color.Red
        Else
            TextBox4.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        On Error Resume Next
        If TextBox5.Text < 0 Then
            TextBox5.ForeColor = Color.Red
        Else
            TextBox5.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        On Error Resume Next
        If TextBox6.Text < 0 Then
            TextBox6.ForeColor = Color.Red
        Else
            TextBox6.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        On Error Resume Next
        If TextBox7.Text < 0 Then
            TextBox7.ForeColor = Color.Red
        Else
            TextBox7.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' The handlers' order in the class, here TextBox11 before TextBox10, has no effect; each runs
    ''' only through its own Handles clause.
    ''' </summary>
    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged
        On Error Resume Next
        If TextBox11.Text < 0 Then
            TextBox11.ForeColor = Color.Red
        Else
            TextBox11.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        On Error Resume Next
        If TextBox10.Text < 0 Then
            TextBox10.ForeColor = Color.Red
        Else
            TextBox10.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        On Error Resume Next
        If TextBox9.Text < 0 Then
            TextBox9.ForeColor = Color.Red
        Else
            TextBox9.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Last of the twelve; a new box following this rule needs its own copy of this handler, with
    ''' its name in the Handles clause and in all three references.
    ''' </summary>
    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        On Error Resume Next
        If TextBox8.Text < 0 Then
            TextBox8.ForeColor = Color.Red
        Else
            TextBox8.ForeColor = Color.Black
        End If
    End Sub
End Class
