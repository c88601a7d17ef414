<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.UC_Spielergebnis18 = New Tarock_2.UC_Spielergebnis()
        Me.UC_Trischaken1 = New Tarock_2.UC_Trischaken()
        Me.UC_Ergebnis_Prämien12 = New Tarock_2.UC_Ergebnis_Prämien()
        Me.UC_RadioButton_Mondfang12 = New Tarock_2.UC_RadioButton_Mondfang()
        Me.UC_Spritzer_Ergebnis15 = New Tarock_2.UC_Spritzer_Ergebnis()
        Me.UC_Gesamtergebnis16 = New Tarock_2.UC_Gesamtergebnis()
        Me.UC_Prämien12 = New Tarock_2.UC_Prämien()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1 Trischaken", "2 Normales Spiel", "3 Piccolo", "4 Solo", "5 Bettler", "6 Pagatrufer", "7 Dreier", "8 Sechserdreier", "9 Bettellouvert", "10 Farbelsolo", "11 Solodreier", "12 Farbendreier", "13 Uhurufer", "14 Kakadurufer", "15 Quapilrufer"})
        Me.ComboBox1.Location = New System.Drawing.Point(12, 12)
        Me.ComboBox1.MaxDropDownItems = 15
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox1.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(230, 15)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(93, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Im Trischaken"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(360, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 27)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Eintragen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(460, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 27)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Statistik"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'UC_Spielergebnis18
        '
        Me.UC_Spielergebnis18.Location = New System.Drawing.Point(12, 45)
        Me.UC_Spielergebnis18.Name = "UC_Spielergebnis18"
        Me.UC_Spielergebnis18.TabIndex = 4
        '
        'UC_Trischaken1
        '
        Me.UC_Trischaken1.Location = New System.Drawing.Point(12, 45)
        Me.UC_Trischaken1.Name = "UC_Trischaken1"
        Me.UC_Trischaken1.TabIndex = 5
        Me.UC_Trischaken1.Visible = False
        '
        'UC_Ergebnis_Prämien12
        '
        Me.UC_Ergebnis_Prämien12.Location = New System.Drawing.Point(12, 232)
        Me.UC_Ergebnis_Prämien12.Name = "UC_Ergebnis_Prämien12"
        Me.UC_Ergebnis_Prämien12.TabIndex = 6
        '
        'UC_RadioButton_Mondfang12
        '
        Me.UC_RadioButton_Mondfang12.Location = New System.Drawing.Point(12, 281)
        Me.UC_RadioButton_Mondfang12.Name = "UC_RadioButton_Mondfang12"
        Me.UC_RadioButton_Mondfang12.TabIndex = 7
        '
        'UC_Spritzer_Ergebnis15
        '
        Me.UC_Spritzer_Ergebnis15.Location = New System.Drawing.Point(12, 399)
        Me.UC_Spritzer_Ergebnis15.Name = "UC_Spritzer_Ergebnis15"
        Me.UC_Spritzer_Ergebnis15.TabIndex = 8
        '
        'UC_Gesamtergebnis16
        '
        Me.UC_Gesamtergebnis16.Location = New System.Drawing.Point(12, 473)
        Me.UC_Gesamtergebnis16.Name = "UC_Gesamtergebnis16"
        Me.UC_Gesamtergebnis16.TabIndex = 9
        '
        'UC_Prämien12
        '
        Me.UC_Prämien12.Location = New System.Drawing.Point(560, 45)
        Me.UC_Prämien12.Name = "UC_Prämien12"
        Me.UC_Prämien12.TabIndex = 10
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.ColumnCount = 14
        Me.DataGridView2.Location = New System.Drawing.Point(12, 600)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(1066, 200)
        Me.DataGridView2.TabIndex = 11
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1090, 812)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.UC_Prämien12)
        Me.Controls.Add(Me.UC_Gesamtergebnis16)
        Me.Controls.Add(Me.UC_Spritzer_Ergebnis15)
        Me.Controls.Add(Me.UC_RadioButton_Mondfang12)
        Me.Controls.Add(Me.UC_Ergebnis_Prämien12)
        Me.Controls.Add(Me.UC_Trischaken1)
        Me.Controls.Add(Me.UC_Spielergebnis18)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tarock"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents UC_Spielergebnis18 As Tarock_2.UC_Spielergebnis
    Friend WithEvents UC_Trischaken1 As Tarock_2.UC_Trischaken
    Friend WithEvents UC_Ergebnis_Prämien12 As Tarock_2.UC_Ergebnis_Prämien
    Friend WithEvents UC_RadioButton_Mondfang12 As Tarock_2.UC_RadioButton_Mondfang
    Friend WithEvents UC_Spritzer_Ergebnis15 As Tarock_2.UC_Spritzer_Ergebnis
    Friend WithEvents UC_Gesamtergebnis16 As Tarock_2.UC_Gesamtergebnis
    Friend WithEvents UC_Prämien12 As Tarock_2.UC_Prämien
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
End Class
