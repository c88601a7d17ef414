''' <summary>
''' Runs the main window as the program does: the default instance Form1, shown by a message loop
''' on its own thread. Every step of a test runs on that thread, because the panels reach the window
''' through the default instance, and My.Forms keeps one default instance per thread.
''' </summary>
Module Fenster
    Private Form As Tarock_2.Form1

    Sub Auf(ByVal Schritte As Action(Of Tarock_2.Form1))
        If Form Is Nothing Then
            Dim Gezeigt As New Threading.ManualResetEvent(False)
            Dim Ui As New Threading.Thread(Sub()
                                               Form = Tarock_2.My.MyProject.Forms.Form1
                                               AddHandler Form.Shown, Sub() Gezeigt.Set()
                                               Application.Run(Form)
                                           End Sub)
            Ui.SetApartmentState(Threading.ApartmentState.STA)
            Ui.IsBackground = True
            Ui.Start()
            Gezeigt.WaitOne()
            ' The loop ends before the test run unloads, so no paint is cut off.
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                                 Form.Invoke(Sub() Application.ExitThread())
                                                                 Ui.Join()
                                                             End Sub
        End If
        Form.Invoke(Sub() Schritte(Form))
    End Sub

    ''' <summary>An empty score table, "Im Trischaken" off, and game n chosen (0: none), as a user does.</summary>
    Sub Neu(ByVal F As Tarock_2.Form1, ByVal n As Integer)
        F.DataGridView2.Rows.Clear()
        F.CheckBox1.Checked = False
        F.ComboBox1.SelectedIndex = -1
        F.ComboBox1.SelectedIndex = n - 1
    End Sub

    ''' <summary>The four boxes of players 1 to 4, as one line.</summary>
    Function Zeile(ByVal ParamArray Boxen() As TextBox) As String
        Return String.Join(" ", Boxen.Select(Function(b) b.Text))
    End Function

    Function Spielergebnis(ByVal F As Tarock_2.Form1) As String
        With F.UC_Gesamtergebnis16
            Return Zeile(.TextBox76, .TextBox1, .TextBox2, .TextBox3)
        End With
    End Function
End Module
