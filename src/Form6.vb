' Shows, for four players, a tally of wins and losses for each of fifteen numbered game types. On
' load, DataGrid1DATEN first builds the table dt1 and binds it to DataGridView1, so the grid has
' ten columns and sixteen rows. SetupDataGrid1 then styles those columns, and Einlesen fills them
' by scanning rows of Form1.DataGridView2. The order matters: styling indexes Columns(0) to
' Columns(9), and Einlesen writes into Rows(1) to Rows(15), so both need the table to be bound
' first. CellFormatting adds the background colours each time a cell is painted.
Imports System.Data.OleDb

Public Class Form6
    ''' <summary>
    ''' Backing table for DataGridView1. Column order is NR, Spiel, then a G/V pair for each of
    ''' Spieler1 to Spieler4 (indexes 2 to 9). Row k (1 to 15) holds game number k, and row 0 is a
    ''' blank spacer. Einlesen edits its values through the bound grid.
    ''' </summary>
    Public dt1 As New DataTable

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The call order is required: SetupDataGrid1 would fail with an index error if the columns
        ' did not exist yet, and Einlesen needs the sixteen rows in place before it appends marks
        ' to them.
        DataGrid1DATEN()
        SetupDataGrid1()
        Einlesen()
    End Sub



    ''' <summary>
    ''' Sets fonts, colours, widths, editability and sort behaviour for the ten bound columns. It
    ''' must run after DataGrid1DATEN, since every Columns(i) lookup throws if the grid has fewer
    ''' than ten columns.
    ''' </summary>
    Sub SetupDataGrid1()
        With DataGridView1
            .Name = "DataGridView1"

            ' The header style applies to all columns at once, and the 30-pixel header height fits
            ' the 14-point bold header font.
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 14, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersHeight = 30

            ' Column 0 shows the game number in a smaller regular font. Columns 1 to 9 below use
            ' an 18-point bold font so the tally characters stay readable.
            .Columns(0).DefaultCellStyle.Font = New Font("Arial", 14, FontStyle.Regular) 'Col Spielnummer NR
            .Columns(0).DefaultCellStyle.ForeColor = Color.Black
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(1).DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold)
            ' Foreground colours follow a fixed pattern: the game name is blue, and each player's
            ' G column (even index 2, 4, 6, 8) is green, while each V column (odd index 3, 5, 7,
            ' 9) is red. This matches the '+' and '-' split in Einlesen.
            .Columns(1).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(2).DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold)
            .Columns(2).DefaultCellStyle.ForeColor = Color.Green
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(3).DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold)
            .Columns(3).DefaultCellStyle.ForeColor = Color.Red
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(4).DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold)
            .Columns(4).DefaultCellStyle.ForeColor = Color.Green
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(5).DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold)
            .Columns(5).DefaultCellStyle.ForeColor = Color.Red
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(6).DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold)
            .Columns(6).DefaultCellStyle.ForeColor = Color.Green
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(7).DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold)
            .Columns(7).DefaultCellStyle.ForeColor = Color.Red
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(8).DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold)
            .Columns(8).DefaultCellStyle.ForeColor = Color.Green
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            .Columns(9).DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold)
            .Columns(9).DefaultCellStyle.ForeColor = Color.Red
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Only the number and name columns get fixed widths. The eight player columns keep the
            ' grid's default width.
            .Columns(0).Width = 50
            .Columns(1).Width = 250

            ' NR and Spiel are read-only, so the game labels cannot be edited. The player columns
            ' stay editable.
            .Columns(0).ReadOnly = True
            .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns(1).ReadOnly = True
            .Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable

            ' Sorting is turned off on every column so that row index k always stays game k.
            ' Einlesen finds the target row by that index, and re-sorting would scatter the
            ' tallies across the wrong games.
            .Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(5).SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns(6).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(7).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(8).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(9).SortMode = DataGridViewColumnSortMode.NotSortable
        End With

    End Sub

    ''' <summary>
    ''' Builds the table behind the grid. DataSource is set once the columns and rows exist, and the
    ''' grid creates its own columns and rows from them (Mono's grid takes them only when it is
    ''' bound). DataTable column names must be unique, so Columns.Add throws if two player settings
    ''' hold the same name. It also throws if this method is called a second time on the same dt1.
    ''' </summary>
    Public Sub DataGrid1DATEN()

        ' Everything below runs against the same dt1 instance. A second call would add the same
        ' column names again (see the summary above).
        dt1.TableName = "Tarok"

        dt1.Columns.Add("NR")
        dt1.Columns.Add("Spiel")
        ' Each player gets two columns named from the settings value plus two spaces and G or V.
        ' The header text therefore changes with the saved player names, but the column positions
        ' (2 to 9) stay fixed.
        dt1.Columns.Add(My.Settings.Spieler1 + "  G")
        dt1.Columns.Add(My.Settings.Spieler1 + "  V")
        dt1.Columns.Add(My.Settings.Spieler2 + "  G")
        dt1.Columns.Add(My.Settings.Spieler2 + "  V")
        dt1.Columns.Add(My.Settings.Spieler3 + "  G")
        dt1.Columns.Add(My.Settings.Spieler3 + "  V")
        dt1.Columns.Add(My.Settings.Spieler4 + "  G")
        dt1.Columns.Add(My.Settings.Spieler4 + "  V")

        ' Each array supplies only the first two fields of a row. The eight player fields start
        ' without a value, and Einlesen later appends characters to them.
        Dim Z0 = {"", ""}
        Dim Z1 = {"1", "Trischaken"}
        Dim Z2 = {"2", "Normales Spiel"}
        Dim Z3 = {"3", "Piccolo"}
        Dim Z4 = {"4", "Solo"}
        Dim Z5 = {"5", "Bettler"}
        Dim Z6 = {"6", "Pagatrufer"}
        Dim Z7 = {"7", "Dreier"}
        Dim Z8 = {"8", "Sechserdreier"}
        Dim Z9 = {"9", "Bettellouvert"}
        Dim Z10 = {"10", "Farbelsolo"}
        Dim Z11 = {"11", "Solodreier"}
        Dim Z12 = {"12", "Farbendreier"}
        Dim Z13 = {"13", "Uhurufer"}
        Dim Z14 = {"14", "Kakadurufer"}
        Dim Z15 = {"15", "Quapilrufer"}


        ' Z0 is added first, so it takes row index 0 and game k lands at row index k. Einlesen
        ' depends on this offset when it writes to Rows(k).
        dt1.Rows.Add(Z0)
        dt1.Rows.Add(Z1)
        dt1.Rows.Add(Z2)
        dt1.Rows.Add(Z3)
        dt1.Rows.Add(Z4)
        dt1.Rows.Add(Z5)
        dt1.Rows.Add(Z6)
        dt1.Rows.Add(Z7)
        dt1.Rows.Add(Z8)
        dt1.Rows.Add(Z9)
        dt1.Rows.Add(Z10)
        dt1.Rows.Add(Z11)
        dt1.Rows.Add(Z12)
        dt1.Rows.Add(Z13)
        dt1.Rows.Add(Z14)
        dt1.Rows.Add(Z15)

        DataGridView1.DataSource = dt1
    End Sub


    ''' <summary>
    ''' Runs each time a cell is formatted and overrides its background colour by column only, so
    ''' every row of a column gets the same colour. A BackColor set elsewhere on these columns would
    ''' be replaced here on every paint.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        If e.ColumnIndex = 0 Then e.CellStyle.BackColor = Color.Beige
        If e.ColumnIndex = 1 Then e.CellStyle.BackColor = Color.White
        ' Players alternate backgrounds in pairs. Columns 2-3 and 6-7 are light yellow, and 4-5
        ' and 8-9 are light cyan, so each player's G/V pair reads as one block.
        If e.ColumnIndex = 2 Then e.CellStyle.BackColor = Color.LightYellow
        If e.ColumnIndex = 3 Then e.CellStyle.BackColor = Color.LightYellow
        If e.ColumnIndex = 4 Then e.CellStyle.BackColor = Color.LightCyan
        If e.ColumnIndex = 5 Then e.CellStyle.BackColor = Color.LightCyan
        If e.ColumnIndex = 6 Then e.CellStyle.BackColor = Color.LightYellow
        If e.ColumnIndex = 7 Then e.CellStyle.BackColor = Color.LightYellow
        If e.ColumnIndex = 8 Then e.CellStyle.BackColor = Color.LightCyan
        If e.ColumnIndex = 9 Then e.CellStyle.BackColor = Color.LightCyan
    End Sub

    ''' <summary>
    ''' Fills the tally. For each source row, it reads four result strings from Form1.DataGridView2
    ''' (cells 7, 9, 11 and 13, one per player). A string of the form '+k' or '-k' with k from 1 to
    ''' 15 appends one mark to row k of DataGridView1. Source cell c maps to G column c - 5 for '+'
    ''' and to V column c - 4 for '-'.
    ''' </summary>
    Sub Einlesen()
        ' Form1 here is the form's default instance, so this uses the same Form1 object the rest
        ' of the program shows. LetzteZeile is called right before Nr is read, and the loop uses
        ' Nr as its upper bound.
        Form1.LetzteZeile()
        Dim Zeile As Integer = Form1.Nr

        Dim Cell7 As String = ""
        Dim Cell9 As String = ""
        Dim Cell11 As String = ""
        Dim Cell13 As String = ""

        ' The bound is inclusive. For example, Nr = 3 reads source rows 0, 1, 2 and 3. If Nr is -1
        ' the loop does not run, and a value at or beyond DataGridView2's row count makes Rows(n)
        ' throw.
        For n As Integer = 0 To Zeile
            ' ToString is called directly on Value, so each scanned source row needs a non-Nothing
            ' value in cells 7, 9, 11 and 13. A Nothing value throws NullReferenceException and
            ' stops the whole fill.
            Cell7 = Form1.DataGridView2.Rows(n).Cells(7).Value.ToString
            ' Matching is on the exact string. An empty string, '0', '+0', '1' without a sign, or
            ' a value with spaces matches no case and leaves the tally unchanged. Row 0 of the
            ' tally is never written.
            Select Case Cell7
                Case "+1"
                    ' Each hit appends one character, so a cell's text length is its count. For
                    ' example, two source rows with '+1' in cell 7 leave '||' in row 1, column 2.
                    ' Writing through the grid cell also updates the matching field of dt1,
                    ' because the grid is bound to it.
                    DataGridView1.Rows(1).Cells(2).Value = DataGridView1.Rows(1).Cells(2).Value & "|"
                Case "-1"
                    DataGridView1.Rows(1).Cells(3).Value = DataGridView1.Rows(1).Cells(3).Value & "|"
                Case "+2"
                    ' Game 2 uses a bullet mark and game 1 uses a bar. Games 3 to 15 all use a
                    ' heart, so only the row position tells those games apart.
                    DataGridView1.Rows(2).Cells(2).Value = DataGridView1.Rows(2).Cells(2).Value & "•"
                Case "-2"
                    DataGridView1.Rows(2).Cells(3).Value = DataGridView1.Rows(2).Cells(3).Value & "•"
                Case "+3"
                    DataGridView1.Rows(3).Cells(2).Value = DataGridView1.Rows(3).Cells(2).Value & "♥"
                Case "-3"
                    DataGridView1.Rows(3).Cells(3).Value = DataGridView1.Rows(3).Cells(3).Value & "♥"
                Case "+4"
                    DataGridView1.Rows(4).Cells(2).Value = DataGridView1.Rows(4).Cells(2).Value & "♥"
                Case "-4"
                    DataGridView1.Rows(4).Cells(3).Value = DataGridView1.Rows(4).Cells(3).Value & "♥"
                Case "+5"
                    DataGridView1.Rows(5).Cells(2).Value = DataGridView1.Rows(5).Cells(2).Value & "♥"
                Case "-5"
                    DataGridView1.Rows(5).Cells(3).Value = DataGridView1.Rows(5).Cells(3).Value & "♥"
                Case "+6"
                    DataGridView1.Rows(6).Cells(2).Value = DataGridView1.Rows(6).Cells(2).Value & "♥"
                Case "-6"
                    DataGridView1.Rows(6).Cells(3).Value = DataGridView1.Rows(6).Cells(3).Value & "♥"
                Case "+7"
                    DataGridView1.Rows(7).Cells(2).Value = DataGridView1.Rows(7).Cells(2).Value & "♥"
                Case "-7"
                    DataGridView1.Rows(7).Cells(3).Value = DataGridView1.Rows(7).Cells(3).Value & "♥"
                Case "+8"
                    DataGridView1.Rows(8).Cells(2).Value = DataGridView1.Rows(8).Cells(2).Value & "♥"
                Case "-8"
                    DataGridView1.Rows(8).Cells(3).Value = DataGridView1.Rows(8).Cells(3).Value & "♥"
                Case "+9"
                    DataGridView1.Rows(9).Cells(2).Value = DataGridView1.Rows(9).Cells(2).Value & "♥"
                Case "-9"
                    DataGridView1.Rows(9).Cells(3).Value = DataGridView1.Rows(9).Cells(3).Value & "♥"
                Case "+10"
                    DataGridView1.Rows(10).Cells(2).Value = DataGridView1.Rows(10).Cells(2).Value & "♥"
                Case "-10"
                    DataGridView1.Rows(10).Cells(3).Value = DataGridView1.Rows(10).Cells(3).Value & "♥"
                Case "+11"
                    DataGridView1.Rows(11).Cells(2).Value = DataGridView1.Rows(11).Cells(2).Value & "♥"
                Case "-11"
                    DataGridView1.Rows(11).Cells(3).Value = DataGridView1.Rows(11).Cells(3).Value & "♥"
                Case "+12"
                    DataGridView1.Rows(12).Cells(2).Value = DataGridView1.Rows(12).Cells(2).Value & "♥"
                Case "-12"
                    DataGridView1.Rows(12).Cells(3).Value = DataGridView1.Rows(12).Cells(3).Value & "♥"
                Case "+13"
                    DataGridView1.Rows(13).Cells(2).Value = DataGridView1.Rows(13).Cells(2).Value & "♥"
                Case "-13"
                    DataGridView1.Rows(13).Cells(3).Value = DataGridView1.Rows(13).Cells(3).Value & "♥"
                Case "+14"
                    DataGridView1.Rows(14).Cells(2).Value = DataGridView1.Rows(14).Cells(2).Value & "♥"
                Case "-14"
                    DataGridView1.Rows(14).Cells(3).Value = DataGridView1.Rows(14).Cells(3).Value & "♥"
                Case "+15"
                    DataGridView1.Rows(15).Cells(2).Value = DataGridView1.Rows(15).Cells(2).Value & "♥"
                Case "-15"
                    DataGridView1.Rows(15).Cells(3).Value = DataGridView1.Rows(15).Cells(3).Value & "♥"
            End Select

            ' Same mapping as above for the second player: cell 9 feeds G column 4 and V column 5.
            ' The same ToString requirement applies.
            Cell9 = Form1.DataGridView2.Rows(n).Cells(9).Value.ToString
            Select Case Cell9
                Case "+1"
                    ' For example, a source row holding '-2' in cell 9 appends '•' to row 2,
                    ' column 5. A row holding '+1' appends '|' to row 1, column 4.
                    DataGridView1.Rows(1).Cells(4).Value = DataGridView1.Rows(1).Cells(4).Value & "|"
                Case "-1"
                    DataGridView1.Rows(1).Cells(5).Value = DataGridView1.Rows(1).Cells(5).Value & "|"
                Case "+2"
                    DataGridView1.Rows(2).Cells(4).Value = DataGridView1.Rows(2).Cells(4).Value & "•"
                Case "-2"
                    DataGridView1.Rows(2).Cells(5).Value = DataGridView1.Rows(2).Cells(5).Value & "•"
                Case "+3"
                    DataGridView1.Rows(3).Cells(4).Value = DataGridView1.Rows(3).Cells(4).Value & "♥"
                Case "-3"
                    DataGridView1.Rows(3).Cells(5).Value = DataGridView1.Rows(3).Cells(5).Value & "♥"
                Case "+4"
                    DataGridView1.Rows(4).Cells(4).Value = DataGridView1.Rows(4).Cells(4).Value & "♥"
                Case "-4"
                    DataGridView1.Rows(4).Cells(5).Value = DataGridView1.Rows(4).Cells(5).Value & "♥"
                Case "+5"
                    DataGridView1.Rows(5).Cells(4).Value = DataGridView1.Rows(5).Cells(4).Value & "♥"
                Case "-5"
                    DataGridView1.Rows(5).Cells(5).Value = DataGridView1.Rows(5).Cells(5).Value & "♥"
                Case "+6"
                    DataGridView1.Rows(6).Cells(4).Value = DataGridView1.Rows(6).Cells(4).Value & "♥"
                Case "-6"
                    DataGridView1.Rows(6).Cells(5).Value = DataGridView1.Rows(6).Cells(5).Value & "♥"
                Case "+7"
                    DataGridView1.Rows(7).Cells(4).Value = DataGridView1.Rows(7).Cells(4).Value & "♥"
                Case "-7"
                    DataGridView1.Rows(7).Cells(5).Value = DataGridView1.Rows(7).Cells(5).Value & "♥"
                Case "+8"
                    DataGridView1.Rows(8).Cells(4).Value = DataGridView1.Rows(8).Cells(4).Value & "♥"
                Case "-8"
                    DataGridView1.Rows(8).Cells(5).Value = DataGridView1.Rows(8).Cells(5).Value & "♥"
                Case "+9"
                    DataGridView1.Rows(9).Cells(4).Value = DataGridView1.Rows(9).Cells(4).Value & "♥"
                Case "-9"
                    DataGridView1.Rows(9).Cells(5).Value = DataGridView1.Rows(9).Cells(5).Value & "♥"
                Case "+10"
                    DataGridView1.Rows(10).Cells(4).Value = DataGridView1.Rows(10).Cells(4).Value & "♥"
                Case "-10"
                    DataGridView1.Rows(10).Cells(5).Value = DataGridView1.Rows(10).Cells(5).Value & "♥"
                Case "+11"
                    DataGridView1.Rows(11).Cells(4).Value = DataGridView1.Rows(11).Cells(4).Value & "♥"
                Case "-11"
                    DataGridView1.Rows(11).Cells(5).Value = DataGridView1.Rows(11).Cells(5).Value & "♥"
                Case "+12"
                    DataGridView1.Rows(12).Cells(4).Value = DataGridView1.Rows(12).Cells(4).Value & "♥"
                Case "-12"
                    DataGridView1.Rows(12).Cells(5).Value = DataGridView1.Rows(12).Cells(5).Value & "♥"
                Case "+13"
                    DataGridView1.Rows(13).Cells(4).Value = DataGridView1.Rows(13).Cells(4).Value & "♥"
                Case "-13"
                    DataGridView1.Rows(13).Cells(5).Value = DataGridView1.Rows(13).Cells(5).Value & "♥"
                Case "+14"
                    DataGridView1.Rows(14).Cells(4).Value = DataGridView1.Rows(14).Cells(4).Value & "♥"
                Case "-14"
                    DataGridView1.Rows(14).Cells(5).Value = DataGridView1.Rows(14).Cells(5).Value & "♥"
                Case "+15"
                    DataGridView1.Rows(15).Cells(4).Value = DataGridView1.Rows(15).Cells(4).Value & "♥"
                Case "-15"
                    DataGridView1.Rows(15).Cells(5).Value = DataGridView1.Rows(15).Cells(5).Value & "♥"
            End Select

            ' Third player: cell 11 feeds G column 6 on '+' and V column 7 on '-'. Each source row
            ' is checked for all four players independently, so one row can add up to four marks.
            Cell11 = Form1.DataGridView2.Rows(n).Cells(11).Value.ToString
            Select Case Cell11
                Case "+1"
                    DataGridView1.Rows(1).Cells(6).Value = DataGridView1.Rows(1).Cells(6).Value & "|"
                Case "-1"
                    DataGridView1.Rows(1).Cells(7).Value = DataGridView1.Rows(1).Cells(7).Value & "|"
                Case "+2"
                    DataGridView1.Rows(2).Cells(6).Value = DataGridView1.Rows(2).Cells(6).Value & "•"
                Case "-2"
                    DataGridView1.Rows(2).Cells(7).Value = DataGridView1.Rows(2).Cells(7).Value & "•"
                Case "+3"
                    DataGridView1.Rows(3).Cells(6).Value = DataGridView1.Rows(3).Cells(6).Value & "♥"
                Case "-3"
                    DataGridView1.Rows(3).Cells(7).Value = DataGridView1.Rows(3).Cells(7).Value & "♥"
                Case "+4"
                    DataGridView1.Rows(4).Cells(6).Value = DataGridView1.Rows(4).Cells(6).Value & "♥"
                Case "-4"
                    DataGridView1.Rows(4).Cells(7).Value = DataGridView1.Rows(4).Cells(7).Value & "♥"
                Case "+5"
                    DataGridView1.Rows(5).Cells(6).Value = DataGridView1.Rows(5).Cells(6).Value & "♥"
                Case "-5"
                    DataGridView1.Rows(5).Cells(7).Value = DataGridView1.Rows(5).Cells(7).Value & "♥"
                Case "+6"
                    DataGridView1.Rows(6).Cells(6).Value = DataGridView1.Rows(6).Cells(6).Value & "♥"
                Case "-6"
                    DataGridView1.Rows(6).Cells(7).Value = DataGridView1.Rows(6).Cells(7).Value & "♥"
                Case "+7"
                    DataGridView1.Rows(7).Cells(6).Value = DataGridView1.Rows(7).Cells(6).Value & "♥"
                Case "-7"
                    DataGridView1.Rows(7).Cells(7).Value = DataGridView1.Rows(7).Cells(7).Value & "♥"
                Case "+8"
                    DataGridView1.Rows(8).Cells(6).Value = DataGridView1.Rows(8).Cells(6).Value & "♥"
                Case "-8"
                    DataGridView1.Rows(8).Cells(7).Value = DataGridView1.Rows(8).Cells(7).Value & "♥"
                Case "+9"
                    DataGridView1.Rows(9).Cells(6).Value = DataGridView1.Rows(9).Cells(6).Value & "♥"
                Case "-9"
                    DataGridView1.Rows(9).Cells(7).Value = DataGridView1.Rows(9).Cells(7).Value & "♥"
                Case "+10"
                    DataGridView1.Rows(10).Cells(6).Value = DataGridView1.Rows(10).Cells(6).Value & "♥"
                Case "-10"
                    DataGridView1.Rows(10).Cells(7).Value = DataGridView1.Rows(10).Cells(7).Value & "♥"
                Case "+11"
                    DataGridView1.Rows(11).Cells(6).Value = DataGridView1.Rows(11).Cells(6).Value & "♥"
                Case "-11"
                    DataGridView1.Rows(11).Cells(7).Value = DataGridView1.Rows(11).Cells(7).Value & "♥"
                Case "+12"
                    DataGridView1.Rows(12).Cells(6).Value = DataGridView1.Rows(12).Cells(6).Value & "♥"
                Case "-12"
                    DataGridView1.Rows(12).Cells(7).Value = DataGridView1.Rows(12).Cells(7).Value & "♥"
                Case "+13"
                    DataGridView1.Rows(13).Cells(6).Value = DataGridView1.Rows(13).Cells(6).Value & "♥"
                Case "-13"
                    DataGridView1.Rows(13).Cells(7).Value = DataGridView1.Rows(13).Cells(7).Value & "♥"
                Case "+14"
                    DataGridView1.Rows(14).Cells(6).Value = DataGridView1.Rows(14).Cells(6).Value & "♥"
                Case "-14"
                    DataGridView1.Rows(14).Cells(7).Value = DataGridView1.Rows(14).Cells(7).Value & "♥"
                Case "+15"
                    DataGridView1.Rows(15).Cells(6).Value = DataGridView1.Rows(15).Cells(6).Value & "♥"
                Case "-15"
                    DataGridView1.Rows(15).Cells(7).Value = DataGridView1.Rows(15).Cells(7).Value & "♥"
            End Select

            ' Fourth player: cell 13 feeds G column 8 and V column 9. The example source row with
            ' '+15' here appends '♥' to row 15, column 8.
            Cell13 = Form1.DataGridView2.Rows(n).Cells(13).Value.ToString
            Select Case Cell13
                Case "+1"
                    DataGridView1.Rows(1).Cells(8).Value = DataGridView1.Rows(1).Cells(8).Value & "|"
                Case "-1"
                    DataGridView1.Rows(1).Cells(9).Value = DataGridView1.Rows(1).Cells(9).Value & "|"
                Case "+2"
                    DataGridView1.Rows(2).Cells(8).Value = DataGridView1.Rows(2).Cells(8).Value & "•"
                Case "-2"
                    DataGridView1.Rows(2).Cells(9).Value = DataGridView1.Rows(2).Cells(9).Value & "•"
                Case "+3"
                    DataGridView1.Rows(3).Cells(8).Value = DataGridView1.Rows(3).Cells(8).Value & "♥"
                Case "-3"
                    DataGridView1.Rows(3).Cells(9).Value = DataGridView1.Rows(3).Cells(9).Value & "♥"
                Case "+4"
                    DataGridView1.Rows(4).Cells(8).Value = DataGridView1.Rows(4).Cells(8).Value & "♥"
                Case "-4"
                    DataGridView1.Rows(4).Cells(9).Value = DataGridView1.Rows(4).Cells(9).Value & "♥"
                Case "+5"
                    DataGridView1.Rows(5).Cells(8).Value = DataGridView1.Rows(5).Cells(8).Value & "♥"
                Case "-5"
                    DataGridView1.Rows(5).Cells(9).Value = DataGridView1.Rows(5).Cells(9).Value & "♥"
                Case "+6"
                    DataGridView1.Rows(6).Cells(8).Value = DataGridView1.Rows(6).Cells(8).Value & "♥"
                Case "-6"
                    DataGridView1.Rows(6).Cells(9).Value = DataGridView1.Rows(6).Cells(9).Value & "♥"
                Case "+7"
                    DataGridView1.Rows(7).Cells(8).Value = DataGridView1.Rows(7).Cells(8).Value & "♥"
                Case "-7"
                    DataGridView1.Rows(7).Cells(9).Value = DataGridView1.Rows(7).Cells(9).Value & "♥"
                Case "+8"
                    DataGridView1.Rows(8).Cells(8).Value = DataGridView1.Rows(8).Cells(8).Value & "♥"
                Case "-8"
                    DataGridView1.Rows(8).Cells(9).Value = DataGridView1.Rows(8).Cells(9).Value & "♥"
                Case "+9"
                    DataGridView1.Rows(9).Cells(8).Value = DataGridView1.Rows(9).Cells(8).Value & "♥"
                Case "-9"
                    DataGridView1.Rows(9).Cells(9).Value = DataGridView1.Rows(9).Cells(9).Value & "♥"
                Case "+10"
                    DataGridView1.Rows(10).Cells(8).Value = DataGridView1.Rows(10).Cells(8).Value & "♥"
                Case "-10"
                    DataGridView1.Rows(10).Cells(9).Value = DataGridView1.Rows(10).Cells(9).Value & "♥"
                Case "+11"
                    DataGridView1.Rows(11).Cells(8).Value = DataGridView1.Rows(11).Cells(8).Value & "♥"
                Case "-11"
                    DataGridView1.Rows(11).Cells(9).Value = DataGridView1.Rows(11).Cells(9).Value & "♥"
                Case "+12"
                    DataGridView1.Rows(12).Cells(8).Value = DataGridView1.Rows(12).Cells(8).Value & "♥"
                Case "-12"
                    DataGridView1.Rows(12).Cells(9).Value = DataGridView1.Rows(12).Cells(9).Value & "♥"
                Case "+13"
                    DataGridView1.Rows(13).Cells(8).Value = DataGridView1.Rows(13).Cells(8).Value & "♥"
                Case "-13"
                    DataGridView1.Rows(13).Cells(9).Value = DataGridView1.Rows(13).Cells(9).Value & "♥"
                Case "+14"
                    DataGridView1.Rows(14).Cells(8).Value = DataGridView1.Rows(14).Cells(8).Value & "♥"
                Case "-14"
                    DataGridView1.Rows(14).Cells(9).Value = DataGridView1.Rows(14).Cells(9).Value & "♥"
                ' The last case reaches row 15, the final row added by DataGrid1DATEN. A k above
                ' 15 has no case, so no write can go beyond the sixteen table rows.
                Case "+15"
                    DataGridView1.Rows(15).Cells(8).Value = DataGridView1.Rows(15).Cells(8).Value & "♥"
                Case "-15"
                    DataGridView1.Rows(15).Cells(9).Value = DataGridView1.Rows(15).Cells(9).Value & "♥"
            End Select
        Next

    End Sub

End Class
