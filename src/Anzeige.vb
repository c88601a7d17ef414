''' <summary>
''' The rule of every score panel: a result box turns red when its text is below zero and black
''' otherwise, so zero shows black. The new panels call it from their TextChanged handlers.
''' </summary>
Module Anzeige
    Sub Minus_rot(ByVal Box As TextBox)
        ' Empty or non-numeric text cannot be compared; the error is ignored as in the other panels.
        On Error Resume Next
        If Box.Text < 0 Then
            Box.ForeColor = Color.Red
        Else
            Box.ForeColor = Color.Black
        End If
    End Sub
End Module
