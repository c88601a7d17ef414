''' <summary>
''' Turns ticked premium check boxes into scored amounts and passes their total on to the result
''' controls on Form1. Base values are loaded from My.Settings into TextBox1 to TextBox5, TextBox15,
''' TextBox17 and TextBox19. Each base value is paired with three check boxes, and their combination
''' puts the base, twice it, its negation or minus twice it into a result box. Kalk_Prämien sums
''' seven of those result boxes, scales the sum for each of four seats into UC_Ergebnis_Prämien12
''' and calls Form1.Kalk. Setting Checked in code raises that box's own CheckedChanged, so resets
''' cascade through the other handlers, and each of them reruns Kalk_Prämien.
''' </summary>
Public Class UC_Prämien


    ''' <summary>
    ''' Loads the configured premium base values. The handlers read these texts when a box is
    ''' ticked, so changing a base box afterwards affects only later ticks.
    ''' </summary>
    Private Sub UC_Prämien_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' The settings are assigned to Text as they are, so each must convert to a number, or the
        ' multiplications and Kalk_Prämien fail when a box is ticked.
        TextBox1.Text = My.Settings.Trul
        TextBox2.Text = My.Settings.Königstrul
        TextBox3.Text = My.Settings.KönigUltimo
        TextBox4.Text = My.Settings.Pagat
        TextBox5.Text = My.Settings.Valat
        TextBox6.Text = My.Settings.Mondfang
        TextBox7.Text = My.Settings.Mondfang_Partner
        TextBox15.Text = My.Settings.PrämUHU
        TextBox17.Text = My.Settings.PrämKAKADU
        TextBox19.Text = My.Settings.PrämQUAPIL

    End Sub

    ''' <summary>
    ''' CheckBox1 and CheckBox2 act as an exclusive pair: ticking one unticks the other, and any
    ''' change to either clears the Mondfang entries on Form1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged


        ' With SpielerErg at 0 the tick is undone at once. Setting Checked to False raises this
        ' handler again, which takes the same exit.
        If Form1.SpielerErg = 0 Then
            CheckBox1.Checked = False
            Exit Sub
        End If


        ' Both branches call Mondf_zurückstellen, so ticking and unticking alike wipe any Mondfang
        ' split entered before. Unticking CheckBox2 here raises its handler, which clears Mondfang
        ' a second time.
        If CheckBox1.Checked = True Then
            CheckBox2.Checked = False
            Mondf_zurückstellen()
        Else
            Mondf_zurückstellen()
        End If


    End Sub

    ''' <summary>
    ''' Same as CheckBox1_CheckedChanged with the two boxes swapped, including the guard on
    ''' SpielerErg.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged


        If Form1.SpielerErg = 0 Then
            CheckBox2.Checked = False
            Exit Sub
        End If


        If CheckBox2.Checked = True Then
            CheckBox1.Checked = False
            Mondf_zurückstellen()
        Else
            Mondf_zurückstellen()
        End If

    End Sub

    ''' <summary>
    ''' Clears the Mondfang entry control on Form1 by unticking its eight radio buttons and setting
    ''' its four amount boxes to 0. It is public, and both Mondfang check boxes call it on every
    ''' change.
    ''' </summary>
    Public Sub Mondf_zurückstellen()

        Form1.UC_RadioButton_Mondfang12.RadioButton1.Checked = False
        Form1.UC_RadioButton_Mondfang12.RadioButton2.Checked = False
        Form1.UC_RadioButton_Mondfang12.RadioButton4.Checked = False
        Form1.UC_RadioButton_Mondfang12.RadioButton5.Checked = False
        Form1.UC_RadioButton_Mondfang12.RadioButton9.Checked = False
        Form1.UC_RadioButton_Mondfang12.RadioButton10.Checked = False
        Form1.UC_RadioButton_Mondfang12.RadioButton11.Checked = False
        Form1.UC_RadioButton_Mondfang12.RadioButton12.Checked = False
        Form1.UC_RadioButton_Mondfang12.TextBox76.Text = 0
        Form1.UC_RadioButton_Mondfang12.TextBox1.Text = 0
        Form1.UC_RadioButton_Mondfang12.TextBox2.Text = 0
        Form1.UC_RadioButton_Mondfang12.TextBox3.Text = 0
    End Sub

    ''' <summary>
    ''' Base box of the group loaded from My.Settings.Trul (TextBox1), with its result in TextBox14.
    ''' CheckBox106 doubles and CheckBox105 negates, and neither can stay ticked unless this box is
    ''' ticked. With TextBox1 = 20, this box alone gives 20, adding 106 gives 40, adding 105 gives
    ''' -20, and all three give -40.
    ''' </summary>
    Private Sub CheckBox107_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox107.CheckedChanged

        ' The Spritzer result on Form1 is cleared before the guard, so even a click the guard
        ' rejects resets it.
        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        ' Nothing can be ticked while Form1.SpielerErg is 0. The forced untick re-enters this
        ' handler, which exits the same way, and it leaves the result box and the sum as they
        ' were.
        If Form1.SpielerErg = 0 Then
            CheckBox107.Checked = False
            Exit Sub
        End If

        ' The modifier boxes can't be ticked while this box is off, so the plain base value is
        ' correct at this point.
        If CheckBox107.Checked = True Then
            TextBox14.Text = TextBox1.Text
        Else
            ' Unticking the base box unticks the modifiers. Each modifier that was ticked raises
            ' its own handler, which lands in its reset branch and also calls Kalk_Prämien.
            TextBox14.Text = 0
            CheckBox105.Checked = False
            CheckBox106.Checked = False
            CheckBox105.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Doubling box of the TextBox1 group. The three-box case is tested first, so -2 wins over 2
    ''' when the negating box is also ticked.
    ''' </summary>
    Private Sub CheckBox106_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox106.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox106.Checked = False
            Exit Sub
        End If

        ' Multiplying the text converts it to a number, and the product is written back as text.
        If CheckBox106.Checked = True And CheckBox107.Checked = True And CheckBox105.Checked = True Then
            TextBox14.Text = TextBox1.Text * -2
        ElseIf CheckBox106.Checked = True And CheckBox107.Checked = True Then
            TextBox14.Text = TextBox1.Text * 2
        Else
            TextBox14.Text = 0
            CheckBox105.Checked = False
            CheckBox106.Checked = False
            CheckBox107.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Negating box of the TextBox1 group. Ticked together with CheckBox107 alone, it gives minus
    ''' the base, so 20 becomes -20.
    ''' </summary>
    Private Sub CheckBox105_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox105.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox105.Checked = False
            Exit Sub
        End If

        If CheckBox106.Checked = True And CheckBox107.Checked = True And CheckBox105.Checked = True Then
            TextBox14.Text = TextBox1.Text * -2
        ElseIf CheckBox107.Checked = True And CheckBox105.Checked = True Then
            TextBox14.Text = TextBox1.Text * -1
        Else
            TextBox14.Text = 0
            CheckBox105.Checked = False
            CheckBox106.Checked = False
            CheckBox107.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Same three-box scheme for the group based on TextBox2 (My.Settings.Königstrul), with its
    ''' result in TextBox9. CheckBox103 doubles and CheckBox102 negates.
    ''' </summary>
    Private Sub CheckBox104_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox104.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox104.Checked = False
            Exit Sub
        End If

        If CheckBox104.Checked = True Then
            TextBox9.Text = TextBox2.Text
        Else
            TextBox9.Text = 0
            CheckBox102.Checked = False
            CheckBox103.Checked = False
            CheckBox102.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Doubler of the TextBox2 group. With CheckBox104 it gives twice the base, and with
    ''' CheckBox102 also ticked it gives -2 times the base. Any other combination clears the group.
    ''' </summary>
    Private Sub CheckBox103_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox103.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox103.Checked = False
            Exit Sub
        End If

        If CheckBox103.Checked = True And CheckBox104.Checked = True And CheckBox102.Checked = True Then
            TextBox9.Text = TextBox2.Text * -2
        ElseIf CheckBox103.Checked = True And CheckBox104.Checked = True Then
            TextBox9.Text = TextBox2.Text * 2
        Else
            TextBox9.Text = 0
            CheckBox102.Checked = False
            CheckBox103.Checked = False
            CheckBox104.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Negator of the TextBox2 group. With CheckBox104 it gives minus the base, and with all three
    ''' ticked it gives -2 times the base.
    ''' </summary>
    Private Sub CheckBox102_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox102.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox102.Checked = False
            Exit Sub
        End If

        If CheckBox103.Checked = True And CheckBox104.Checked = True And CheckBox102.Checked = True Then
            TextBox9.Text = TextBox2.Text * -2
        ElseIf CheckBox104.Checked = True And CheckBox102.Checked = True Then
            TextBox9.Text = TextBox2.Text * -1
        Else
            TextBox9.Text = 0
            CheckBox102.Checked = False
            CheckBox103.Checked = False
            CheckBox104.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Group based on TextBox3 (My.Settings.KönigUltimo), with its result in TextBox13. CheckBox100
    ''' doubles and CheckBox99 negates.
    ''' </summary>
    Private Sub CheckBox101_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox101.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox101.Checked = False
            Exit Sub
        End If

        If CheckBox101.Checked = True Then
            TextBox13.Text = TextBox3.Text
        Else
            TextBox13.Text = 0
            CheckBox99.Checked = False
            CheckBox100.Checked = False
            CheckBox99.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Doubler of the TextBox3 group. It gives 2 or -2 times the base, or clears the group when
    ''' CheckBox101 is off or this box is unticked.
    ''' </summary>
    Private Sub CheckBox100_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox100.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox100.Checked = False
            Exit Sub
        End If

        If CheckBox100.Checked = True And CheckBox101.Checked = True And CheckBox99.Checked = True Then
            TextBox13.Text = TextBox3.Text * -2
        ElseIf CheckBox100.Checked = True And CheckBox101.Checked = True Then
            TextBox13.Text = TextBox3.Text * 2
        Else
            TextBox13.Text = 0
            CheckBox99.Checked = False
            CheckBox100.Checked = False
            CheckBox101.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Negator of the TextBox3 group. It gives -1 or -2 times the base, or clears the group.
    ''' </summary>
    Private Sub CheckBox99_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox99.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox99.Checked = False
            Exit Sub
        End If

        If CheckBox100.Checked = True And CheckBox101.Checked = True And CheckBox99.Checked = True Then
            TextBox13.Text = TextBox3.Text * -2
        ElseIf CheckBox101.Checked = True And CheckBox99.Checked = True Then
            TextBox13.Text = TextBox3.Text * -1
        Else
            TextBox13.Text = 0
            CheckBox99.Checked = False
            CheckBox100.Checked = False
            CheckBox101.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Group based on TextBox4 (My.Settings.Pagat), with its result in TextBox12. CheckBox97
    ''' doubles and CheckBox96 negates.
    ''' </summary>
    Private Sub CheckBox98_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox98.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox98.Checked = False
            Exit Sub
        End If

        If CheckBox98.Checked = True Then
            TextBox12.Text = TextBox4.Text
        Else
            TextBox12.Text = 0
            CheckBox96.Checked = False
            CheckBox97.Checked = False
            CheckBox98.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Doubler of the TextBox4 group. It gives 2 or -2 times the base, or clears the group when
    ''' CheckBox98 is off or this box is unticked.
    ''' </summary>
    Private Sub CheckBox97_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox97.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox97.Checked = False
            Exit Sub
        End If

        If CheckBox97.Checked = True And CheckBox98.Checked = True And CheckBox96.Checked = True Then
            TextBox12.Text = TextBox4.Text * -2
        ElseIf CheckBox97.Checked = True And CheckBox98.Checked = True Then
            TextBox12.Text = TextBox4.Text * 2
        Else
            TextBox12.Text = 0
            CheckBox96.Checked = False
            CheckBox97.Checked = False
            CheckBox98.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Negator of the TextBox4 group. It gives -1 or -2 times the base, or clears the group.
    ''' </summary>
    Private Sub CheckBox96_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox96.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox96.Checked = False
            Exit Sub
        End If

        If CheckBox97.Checked = True And CheckBox98.Checked = True And CheckBox96.Checked = True Then
            TextBox12.Text = TextBox4.Text * -2
        ElseIf CheckBox98.Checked = True And CheckBox96.Checked = True Then
            TextBox12.Text = TextBox4.Text * -1
        Else
            TextBox12.Text = 0
            CheckBox96.Checked = False
            CheckBox97.Checked = False
            CheckBox98.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Group based on TextBox15 (My.Settings.PrämUHU), with its result in TextBox10. CheckBox4
    ''' doubles and CheckBox3 negates.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox5.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox5.Checked = False
            Exit Sub
        End If

        If CheckBox5.Checked = True Then
            TextBox10.Text = TextBox15.Text
        Else
            TextBox10.Text = 0
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Doubler of the TextBox15 group. It gives 2 or -2 times the base, or clears the group.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox4.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox4.Checked = False
            Exit Sub
        End If

        If CheckBox4.Checked = True And CheckBox5.Checked = True And CheckBox3.Checked = True Then
            TextBox10.Text = TextBox15.Text * -2
        ElseIf CheckBox4.Checked = True And CheckBox5.Checked = True Then
            TextBox10.Text = TextBox15.Text * 2
        Else
            TextBox10.Text = 0
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Negator of the TextBox15 group. It gives -1 or -2 times the base, or clears the group.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox3.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox3.Checked = False
            Exit Sub
        End If

        If CheckBox4.Checked = True And CheckBox5.Checked = True And CheckBox3.Checked = True Then
            TextBox10.Text = TextBox15.Text * -2
        ElseIf CheckBox5.Checked = True And CheckBox3.Checked = True Then
            TextBox10.Text = TextBox15.Text * -1
        Else
            TextBox10.Text = 0
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            CheckBox5.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Group based on TextBox17 (My.Settings.PrämKAKADU), with its result in TextBox16. CheckBox7
    ''' doubles and CheckBox6 negates.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox8.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox8.Checked = False
            Exit Sub
        End If

        If CheckBox8.Checked = True Then
            TextBox16.Text = TextBox17.Text
        Else
            TextBox16.Text = 0
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Doubler of the TextBox17 group. It gives 2 or -2 times the base, or clears the group.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox7.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox7.Checked = False
            Exit Sub
        End If

        If CheckBox7.Checked = True And CheckBox8.Checked = True And CheckBox6.Checked = True Then
            TextBox16.Text = TextBox17.Text * -2
        ElseIf CheckBox7.Checked = True And CheckBox8.Checked = True Then
            TextBox16.Text = TextBox17.Text * 2
        Else
            TextBox16.Text = 0
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Negator of the TextBox17 group. It gives -1 or -2 times the base, or clears the group.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox6.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox6.Checked = False
            Exit Sub
        End If

        If CheckBox7.Checked = True And CheckBox8.Checked = True And CheckBox6.Checked = True Then
            TextBox16.Text = TextBox17.Text * -2
        ElseIf CheckBox8.Checked = True And CheckBox6.Checked = True Then
            TextBox16.Text = TextBox17.Text * -1
        Else
            TextBox16.Text = 0
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Group based on TextBox19 (My.Settings.PrämQUAPIL), with its result in TextBox18. CheckBox10
    ''' doubles and CheckBox9 negates.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox11.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox11.Checked = False
            Exit Sub
        End If

        If CheckBox11.Checked = True Then
            TextBox18.Text = TextBox19.Text
        Else
            TextBox18.Text = 0
            CheckBox9.Checked = False
            CheckBox10.Checked = False
            CheckBox11.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Doubler of the TextBox19 group. It gives 2 or -2 times the base, or clears the group.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox10.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox10.Checked = False
            Exit Sub
        End If

        If CheckBox10.Checked = True And CheckBox11.Checked = True And CheckBox9.Checked = True Then
            TextBox18.Text = TextBox19.Text * -2
        ElseIf CheckBox10.Checked = True And CheckBox11.Checked = True Then
            TextBox18.Text = TextBox19.Text * 2
        Else
            TextBox18.Text = 0
            CheckBox9.Checked = False
            CheckBox10.Checked = False
            CheckBox11.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Negator of the TextBox19 group. It gives -1 or -2 times the base, or clears the group.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox9.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Then
            CheckBox9.Checked = False
            Exit Sub
        End If

        If CheckBox10.Checked = True And CheckBox11.Checked = True And CheckBox9.Checked = True Then
            TextBox18.Text = TextBox19.Text * -2
        ElseIf CheckBox11.Checked = True And CheckBox9.Checked = True Then
            TextBox18.Text = TextBox19.Text * -1
        Else
            TextBox18.Text = 0
            CheckBox9.Checked = False
            CheckBox10.Checked = False
            CheckBox11.Checked = False
        End If

        Kalk_Prämien()

    End Sub

    ''' <summary>
    ''' Valat group, with its base in TextBox5 and its result in TextBox8. Kalk_Prämien doesn't add
    ''' TextBox8 into its sum, and each Valat handler also runs
    ''' Form1.UC_Spielergebnis18.Kalk_Spielergebnis.
    ''' </summary>
    Private Sub CheckBox95_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox95.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        ' Unlike the other groups, Valat also needs Form1.Spielwert to be non-zero before it can
        ' be ticked.
        If Form1.SpielerErg = 0 Or Form1.Spielwert = 0 Then
            CheckBox95.Checked = False
            Exit Sub
        End If


        ' Ticking Valat writes the base, then Prämien_no_enabled unticks, disables and zeroes
        ' every other group and the sum box. Those unticks raise their handlers, and each of them
        ' reruns Kalk_Prämien.
        If CheckBox95.Checked = True Then

            TextBox8.Text = TextBox5.Text

            Prämien_no_enabled()

        Else

            ' CheckBox93 is hidden again. Only the CheckBox94 handler makes it visible.
            TextBox8.Text = 0
            CheckBox93.Checked = False
            CheckBox94.Checked = False
            CheckBox93.Checked = False
            CheckBox93.Visible = False

            ' Prämien_enabled unticks everything too, so leaving Valat makes every other premium
            ' start from blank.
            Prämien_enabled()

        End If

        ' With Valat on, Kalk_Prämien sums only zeros. Kalk_Spielergebnis runs afterwards, so the
        ' premium results and Form1.Kalk are already updated when it starts.
        Kalk_Prämien()
        Form1.UC_Spielergebnis18.Kalk_Spielergebnis()



    End Sub

    ''' <summary>
    ''' Doubling box for Valat. With CheckBox95 it gives 2 times TextBox5, and with CheckBox93 as
    ''' well it gives -2 times TextBox5. Otherwise all three boxes are cleared and the other groups
    ''' are re-enabled.
    ''' </summary>
    Private Sub CheckBox94_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox94.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Or Form1.Spielwert = 0 Then
            CheckBox94.Checked = False
            Exit Sub
        End If


        If CheckBox94.Checked = True And CheckBox95.Checked = True And CheckBox93.Checked = True Then

            TextBox8.Text = TextBox5.Text * -2

            Prämien_no_enabled()

        ElseIf CheckBox94.Checked = True And CheckBox95.Checked = True Then


            ' The negating box becomes visible only here, once Valat and its doubler are both
            ' ticked.
            CheckBox93.Visible = True

            TextBox8.Text = TextBox5.Text * 2

            Prämien_no_enabled()

        Else

            ' Unticking the doubler clears Valat completely, hides CheckBox93 and re-enables the
            ' other groups through Prämien_enabled.
            TextBox8.Text = 0
            CheckBox93.Checked = False
            CheckBox94.Checked = False
            CheckBox95.Checked = False
            CheckBox93.Visible = False

            Prämien_enabled()

        End If

        Kalk_Prämien()
        Form1.UC_Spielergebnis18.Kalk_Spielergebnis()


    End Sub

    ''' <summary>
    ''' Negating box for Valat. With Valat, the doubler and this box ticked, the result is -2 times
    ''' TextBox5, so 50 gives -100. With only Valat and this box it is minus the base.
    ''' </summary>
    Private Sub CheckBox93_CheckedChanged(sender As Object, e As EventArgs) Handles _
        CheckBox93.CheckedChanged

        Form1.UC_Spritzer_Ergebnis15.Spritzer_zurückstellen()

        If Form1.SpielerErg = 0 Or Form1.Spielwert = 0 Then
            CheckBox93.Checked = False
            Exit Sub
        End If


        If CheckBox94.Checked = True And CheckBox95.Checked = True And CheckBox93.Checked = True Then

            TextBox8.Text = TextBox5.Text * -2
            Prämien_no_enabled()

        ElseIf CheckBox95.Checked = True And CheckBox93.Checked = True Then

            TextBox8.Text = TextBox5.Text * -1
            Prämien_no_enabled()

        Else

            ' Any other combination clears the group, hides this box and re-enables the other
            ' groups.
            TextBox8.Text = 0
            CheckBox93.Checked = False
            CheckBox94.Checked = False
            CheckBox95.Checked = False
            CheckBox93.Visible = False

            Prämien_enabled()

        End If

        Kalk_Prämien()
        Form1.UC_Spielergebnis18.Kalk_Spielergebnis()

    End Sub

    ''' <summary>
    ''' Adds up the seven group result boxes and shows the total in TextBox11. It then spreads the
    ''' total over the four result boxes of Form1.UC_Ergebnis_Prämien12 and has Form1 recalculate.
    ''' </summary>
    Public Sub Kalk_Prämien()

        Dim x As Integer

        ' Multiplying each text by 1 forces numeric conversion, so + adds numbers instead of
        ' joining strings, and every box must hold numeric text. The sum is rounded when it is
        ' assigned to the Integer x.
        x = TextBox14.Text * 1 + TextBox9.Text * 1 + TextBox13.Text * 1 + TextBox12.Text * 1 + TextBox10.Text * 1 _
            + TextBox16.Text * 1 + TextBox18.Text * 1

        TextBox11.Text = x

        ' For SpielerErg 11, 21, 31 or 41 the total is multiplied by Form1.f1 to f4 as they are.
        ' For 12, 22, 32 or 42 their signs are flipped. With x = 30 and Form1.f1 = 2, TextBox76
        ' gets 60 for 21 and -60 for 22. For any other SpielerErg the four boxes keep their
        ' previous values.
        If Form1.SpielerErg = 11 Or Form1.SpielerErg = 21 Or Form1.SpielerErg = 31 Or Form1.SpielerErg = 41 Then

            Form1.UC_Ergebnis_Prämien12.TextBox76.Text = x * Form1.f1
            Form1.UC_Ergebnis_Prämien12.TextBox1.Text = x * Form1.f2
            Form1.UC_Ergebnis_Prämien12.TextBox2.Text = x * Form1.f3
            Form1.UC_Ergebnis_Prämien12.TextBox3.Text = x * Form1.f4

        ElseIf Form1.SpielerErg = 12 Or Form1.SpielerErg = 22 Or Form1.SpielerErg = 32 Or Form1.SpielerErg = 42 Then

            Form1.UC_Ergebnis_Prämien12.TextBox76.Text = x * -Form1.f1
            Form1.UC_Ergebnis_Prämien12.TextBox1.Text = x * -Form1.f2
            Form1.UC_Ergebnis_Prämien12.TextBox2.Text = x * -Form1.f3
            Form1.UC_Ergebnis_Prämien12.TextBox3.Text = x * -Form1.f4

        End If

        ' Form1.Kalk runs even when SpielerErg matched neither list.
        Form1.Kalk()

    End Sub

    ''' <summary>
    ''' Full reset that unticks every box on this control, including the Mondfang pair and Valat. It
    ''' then zeroes all result boxes here and on UC_Ergebnis_Prämien12.
    ''' </summary>
    Public Sub Prämien_zurückstellen()

        ' Each untick that changes a box raises its handler. Those handlers exit early while
        ' Form1.SpielerErg is 0, so in that case only the explicit zeroing below brings the boxes
        ' to 0.
        CheckBox107.Checked = False
        CheckBox106.Checked = False
        CheckBox105.Checked = False
        CheckBox104.Checked = False
        CheckBox103.Checked = False
        CheckBox102.Checked = False
        CheckBox101.Checked = False
        CheckBox100.Checked = False
        CheckBox99.Checked = False
        CheckBox98.Checked = False
        CheckBox97.Checked = False
        CheckBox96.Checked = False
        CheckBox5.Checked = False
        CheckBox4.Checked = False
        CheckBox3.Checked = False
        CheckBox8.Checked = False
        CheckBox7.Checked = False
        CheckBox6.Checked = False
        CheckBox11.Checked = False
        CheckBox10.Checked = False
        CheckBox9.Checked = False
        ' Unticking CheckBox95 re-enables the other groups only if its handler passes the
        ' SpielerErg and Spielwert guard. Otherwise groups disabled by Valat stay disabled.
        CheckBox95.Checked = False
        CheckBox94.Checked = False
        CheckBox93.Checked = False
        CheckBox1.Checked = False
        CheckBox2.Checked = False

        Form1.UC_Ergebnis_Prämien12.TextBox76.Text = 0
        Form1.UC_Ergebnis_Prämien12.TextBox1.Text = 0
        Form1.UC_Ergebnis_Prämien12.TextBox2.Text = 0
        Form1.UC_Ergebnis_Prämien12.TextBox3.Text = 0

        TextBox14.Text = 0
        TextBox9.Text = 0
        TextBox13.Text = 0
        TextBox12.Text = 0
        TextBox10.Text = 0
        TextBox16.Text = 0
        TextBox18.Text = 0
        TextBox11.Text = 0
        ' The Valat result TextBox8 is zeroed here as well, unlike in Prämien_no_enabled.
        TextBox8.Text = 0

        ' Recalculation is called on the instance Form1 exposes as UC_Prämien12, not on Me.
        Form1.UC_Prämien12.Kalk_Prämien()


    End Sub

    ''' <summary>
    ''' Used when Valat is ticked. Clears and disables every other group and the Mondfang pair, and
    ''' zeroes their result boxes and the sum TextBox11, but leaves TextBox8 unchanged.
    ''' </summary>
    Public Sub Prämien_no_enabled()

        ' Boxes are unticked before they are disabled. Each untick that changes a box runs its
        ' handler, which resets the Spritzer result and reruns Kalk_Prämien.
        CheckBox107.Checked = False
        CheckBox106.Checked = False
        CheckBox105.Checked = False

        CheckBox107.Enabled = False
        CheckBox106.Enabled = False
        CheckBox105.Enabled = False

        CheckBox104.Checked = False
        CheckBox103.Checked = False
        CheckBox102.Checked = False

        CheckBox104.Enabled = False
        CheckBox103.Enabled = False
        CheckBox102.Enabled = False

        CheckBox101.Checked = False
        CheckBox100.Checked = False
        CheckBox99.Checked = False

        CheckBox101.Enabled = False
        CheckBox100.Enabled = False
        CheckBox99.Enabled = False

        CheckBox97.Checked = False
        CheckBox98.Checked = False
        CheckBox96.Checked = False

        CheckBox98.Enabled = False
        CheckBox97.Enabled = False
        CheckBox96.Enabled = False

        ' Unticking the Mondfang pair also runs Mondf_zurückstellen through their handlers.
        CheckBox1.Checked = False
        CheckBox2.Checked = False

        CheckBox1.Enabled = False
        CheckBox2.Enabled = False

        CheckBox5.Checked = False
        CheckBox4.Checked = False
        CheckBox3.Checked = False
        CheckBox5.Enabled = False
        CheckBox4.Enabled = False
        CheckBox3.Enabled = False

        CheckBox8.Checked = False
        CheckBox7.Checked = False
        CheckBox6.Checked = False

        CheckBox8.Enabled = False
        CheckBox7.Enabled = False
        CheckBox6.Enabled = False

        CheckBox11.Checked = False
        CheckBox10.Checked = False
        CheckBox9.Checked = False
        CheckBox11.Enabled = False
        CheckBox10.Enabled = False
        CheckBox9.Enabled = False

        ' The result boxes are zeroed explicitly, because handlers don't run for boxes that were
        ' already unticked.
        TextBox14.Text = 0
        TextBox9.Text = 0
        TextBox13.Text = 0
        TextBox12.Text = 0
        TextBox10.Text = 0
        TextBox16.Text = 0
        TextBox18.Text = 0
        TextBox11.Text = 0

    End Sub

    ''' <summary>
    ''' Unticks and re-enables every group except Valat, reversing Prämien_no_enabled. It doesn't
    ''' touch the result boxes, so only the handlers of boxes that actually change reset those.
    ''' </summary>
    Public Sub Prämien_enabled()

        CheckBox107.Checked = False
        CheckBox106.Checked = False
        CheckBox105.Checked = False

        CheckBox107.Enabled = True
        CheckBox106.Enabled = True
        CheckBox105.Enabled = True

        CheckBox104.Checked = False
        CheckBox103.Checked = False
        CheckBox102.Checked = False

        CheckBox104.Enabled = True
        CheckBox103.Enabled = True
        CheckBox102.Enabled = True

        CheckBox101.Checked = False
        CheckBox100.Checked = False
        CheckBox99.Checked = False

        CheckBox101.Enabled = True
        CheckBox100.Enabled = True
        CheckBox99.Enabled = True

        CheckBox98.Checked = False
        CheckBox97.Checked = False
        CheckBox96.Checked = False

        CheckBox98.Enabled = True
        CheckBox97.Enabled = True
        CheckBox96.Enabled = True

        CheckBox1.Checked = False
        CheckBox2.Checked = False

        CheckBox1.Enabled = True
        CheckBox2.Enabled = True

        CheckBox5.Checked = False
        CheckBox4.Checked = False
        CheckBox3.Checked = False
        CheckBox5.Enabled = True
        CheckBox4.Enabled = True
        CheckBox3.Enabled = True

        CheckBox8.Checked = False
        CheckBox7.Checked = False
        CheckBox6.Checked = False

        CheckBox8.Enabled = True
        CheckBox7.Enabled = True
        CheckBox6.Enabled = True

        CheckBox11.Checked = False
        CheckBox10.Checked = False
        CheckBox9.Checked = False
        CheckBox11.Enabled = True
        CheckBox10.Enabled = True
        CheckBox9.Enabled = True

    End Sub

End Class
