Imports System.IO
''' <summary>
''' Form that keeps a list of cell-to-column mappings in a pipe-delimited text file, and turns them
''' into Excel VBA macro source shown in TextBox7, together with the sheet names, search cell and
''' search column typed in. Each grid row pairs a cell address on the entry sheet (column 0) with a
''' column letter on the database sheet (column 1). The macro writers read only the grid, so the
''' grid must be reloaded after every change to the file.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' The grid is filled from the file before focus goes to the first input box, so mappings saved
    ''' in earlier sessions are visible at once.
    ''' </summary>
    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        SetIcon()
        show_dataGridView()
        SheetTBX.Focus()
    End Sub
    Sub SetIcon()
        ' Uses the icon associated with the running executable's own file, so the form shows the
        ' same icon as the program.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub
    ''' <summary>
    ''' Appends one "cell|column" line. Only TextBox5 is required: an empty TextBox6 writes a line
    ''' such as "B3|", which reloads as a row with a blank column.
    ''' </summary>
    Private Sub InsertData()
        Dim WT As StreamWriter

        If TextBox5.Text.Trim = "" Then
            MessageBox.Show("من فضلك ادخل اسم الخلية و العمود")
            Exit Sub
        Else
            ' True opens the file in append mode and creates it when absent. The relative name
            ' resolves against the current working directory, the same location that
            ' show_dataGridView and DeleteData use.
            WT = New StreamWriter("VBAForm2.yam", True)
            Dim line As String
            line = TextBox5.Text + "|" + TextBox6.Text
            WT.WriteLine(line)
            WT.Close()
            ' The boxes are cleared only after the line is written, ready for the next pair.
            TextBox5.Text = ""
            TextBox6.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the file. Clearing first keeps repeated reloads from duplicating
    ''' rows, and a missing file leaves the grid empty.
    ''' </summary>
    Public Sub show_dataGridView()
        Dim data As String
        DataGridView1.Rows.Clear()
        If Not File.Exists("VBAForm2.yam") Then Exit Sub
        Using SR As StreamReader = New StreamReader("VBAForm2.yam")


            Do While SR.Peek <> -1
                data = SR.ReadLine
                Dim linearray() As String = data.Split("|")
                ' A line whose second field is exactly "-" counts as deleted. DeleteData writes
                ' "-|-" over removed entries, so these placeholders stay in the file but never
                ' reach the grid. A column typed as "-" is hidden the same way.
                If Not linearray(1) = "-" Then
                    DataGridView1.Rows.Add(linearray(0), linearray(1))
                End If

            Loop
        End Using
    End Sub
    ''' <summary>
    ''' Copies the selected row back into TextBox5 and TextBox6 so it can be deleted or re-entered.
    ''' When several cells are selected, each pass overwrites the boxes, so the row of the last
    ''' selected cell wins.
    ''' </summary>
    Private Sub FromDataGridView()
        Dim row As Integer
        For i = 0 To DataGridView1.SelectedCells.Count - 1
            row = DataGridView1.SelectedCells.Item(i).RowIndex

            TextBox5.Text = CStr(DataGridView1.Rows(row).Cells(0).Value)
            TextBox6.Text = CStr(DataGridView1.Rows(row).Cells(1).Value)

        Next
    End Sub


    ''' <summary>
    ''' Marks entries as deleted instead of removing them. Every line whose trimmed first field
    ''' equals the trimmed TextBox5 becomes "-|-", so duplicates of one cell all go at once and the
    ''' file keeps its line count. Nothing happens when TextBox5 is blank.
    ''' </summary>
    Private Sub DeleteData()
        If TextBox5.Text.Trim <> "" Then
            Dim path As String = "VBAForm2.yam"
            Dim delete As String = "-|-"

            If File.Exists(path) Then
                Dim lines() As String = File.ReadAllLines(path)
                For i As Integer = 0 To lines.Length - 1
                    Dim data() As String = lines(i).Split("|")

                    If data(0).Trim = TextBox5.Text.Trim Then
                        lines(i) = delete

                    End If
                Next
                ' Writes back the whole array, unchanged lines included, replacing the previous
                ' file content.
                File.WriteAllLines(path, lines)
            Else
                MsgBox("The File is not Found")
            End If
        End If
    End Sub

    Private Sub Form2_Closing(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing this form brings back Form1 through its default instance.
        Form1.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Inserting before reloading means the grid, and any macro generated from it, includes the
        ' new mapping.
        Call InsertData()
        Call show_dataGridView()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        ' Selecting a grid row loads its pair into the edit boxes, then focus returns to SheetTBX.
        Call FromDataGridView()
        Call SheetTBX.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Call DeleteData()
        ' Reloads so the placeholder lines written by DeleteData disappear from the grid.
        Call show_dataGridView()
    End Sub
    ''' <summary>
    ''' Worked example: with DatabaseTBX "Sheet2", SearchColumn "A", SheetTBX "Sheet1" and a grid
    ''' row ("B3","C"), the macro finds the last used row of Sheet2 column A and adds one. It then
    ''' emits .Range("C" &amp; LastRow).Value = Sheet1.Range("B3").Value, so each mapped cell lands
    ''' in the first empty row.
    ''' </summary>
    Private Sub WriteCopySheet()
        TextBox7.Text = "'Copy The Record " + vbNewLine + "Sub CopySheet()" + vbNewLine + "Application.ScreenUpdating = False" + vbNewLine + "Dim LastRow As Long" + vbNewLine + "LastRow=" + DatabaseTBX.Text + ".Range(" + Chr(34) + SearchColumn.Text + Chr(34) + " " + "& Rows.Count).End(xlUp).Row" + vbNewLine + "LastRow = LastRow + 1" + vbNewLine + "With " + DatabaseTBX.Text + vbNewLine
        For i As Integer = 0 To DataGridView1.RowCount - 1
            TextBox7.Text = TextBox7.Text + ".Range(" + Chr(34) & DataGridView1.Rows(i).Cells(1).Value & Chr(34) + " & LastRow).Value = " & SheetTBX.Text & ".Range(" + Chr(34) & DataGridView1.Rows(i).Cells(0).Value & Chr(34) + ")" + ".Value" & vbNewLine
        Next
        TextBox7.Text = TextBox7.Text + "End With" + vbNewLine + "Application.ScreenUpdating = True" + vbNewLine + "End Sub"
    End Sub
    ''' <summary>
    ''' Same copy as WriteCopySheet, but wrapped in a lookup. The search value is read with an
    ''' unqualified Range, which is why the entry sheet is activated first. Find with xlValues and
    ''' xlWhole then scans the whole search column for an exact match. The row is appended only when
    ''' nothing is found; otherwise a message box reports the existing record.
    ''' </summary>
    Private Sub WriteCopyWithoutRepeat()
        TextBox7.Text = TextBox7.Text + "'Copy Without Repeating The search Cell in The Search Column " + vbNewLine + "Sub CopyWithoutRepeat()" + vbNewLine + "Application.ScreenUpdating = False" + vbNewLine + "Dim SearchResultCell As Range" + vbNewLine + "Dim SearchCell As String" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine + "SearchCell = Range(" + Chr(34) + SearchCell.Text + Chr(34) + ").Value" + vbNewLine + DatabaseTBX.Text + ".Activate" + vbNewLine + "Set SearchResultCell =  " + DatabaseTBX.Text + ".Range(" + Chr(34) + SearchColumn.Text + ":" + SearchColumn.Text + Chr(34) + ").Find(SearchCell, , xlValues, xlWhole)" + vbNewLine + "If SearchResultCell Is Nothing Then" + vbNewLine
        TextBox7.Text = TextBox7.Text + "Dim LastRow As Long" + vbNewLine + "LastRow = " + DatabaseTBX.Text + ".Range(" + Chr(34) + SearchColumn.Text + Chr(34) + " " + "& rows.count).End(xlUp).Row" + vbNewLine + "LastRow = LastRow + 1" + vbNewLine + "With " + DatabaseTBX.Text + vbNewLine
        For i As Integer = 0 To DataGridView1.RowCount - 1
            TextBox7.Text = TextBox7.Text + ".Range(" + Chr(34) & DataGridView1.Rows(i).Cells(1).Value & Chr(34) + " & LastRow).Value = " & SheetTBX.Text & ".Range(" + Chr(34) & DataGridView1.Rows(i).Cells(0).Value & Chr(34) + ")" + ".Value" & vbNewLine
        Next
        TextBox7.Text = TextBox7.Text + "End With" + vbNewLine + "Else" + vbNewLine + "MsgBox SearchCell & " + Chr(34) + " This Record Already Exists " + Chr(34) + vbNewLine + "End If" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine + "Application.ScreenUpdating = True" + vbNewLine + "End Sub"
    End Sub
    ''' <summary>
    ''' Copies in the reverse direction, from the found database row into the entry sheet. For the
    ''' row ("B3","C") it emits Range("B3") = Sheet2.Range("C" &amp; RowNumber). The unqualified
    ''' Range targets the entry sheet because that sheet is activated just before the loop output.
    ''' RowNumber comes from ActiveCell after the match is selected.
    ''' </summary>
    Private Sub WriteSearchForRecord()
        TextBox7.Text = TextBox7.Text + "'Search For Record " + vbNewLine + "Sub SearchForRecord()" + vbNewLine + "Application.ScreenUpdating = False" + vbNewLine + "Dim SearchResultCell As Range" + vbNewLine + "Dim SearchCell As String" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine + "SearchCell = Range(" + Chr(34) + SearchCell.Text + Chr(34) + ").Value" + vbNewLine + DatabaseTBX.Text + ".Activate" + vbNewLine + "Set SearchResultCell =  " + DatabaseTBX.Text + ".Range(" + Chr(34) + SearchColumn.Text + ":" + SearchColumn.Text + Chr(34) + ").Find(SearchCell, , xlValues, xlWhole)" + vbNewLine + "If Not SearchResultCell Is Nothing Then" + vbNewLine + "SearchResultCell.Select" + vbNewLine + "Dim RowNumber As Long" + vbNewLine + "RowNumber = ActiveCell.Row" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine
        For i As Integer = 0 To DataGridView1.RowCount - 1
            TextBox7.Text = TextBox7.Text + "Range(" + Chr(34) & DataGridView1.Rows(i).Cells(0).Value & Chr(34) + ") =  " & DatabaseTBX.Text & ".Range(" + Chr(34) & DataGridView1.Rows(i).Cells(1).Value & Chr(34) + " & RowNumber)" & vbNewLine
        Next
        TextBox7.Text = TextBox7.Text + "Else" + vbNewLine + "MsgBox SearchCell & " + Chr(34) + " This Record Is not Found " + Chr(34) + vbNewLine + "End If" + vbNewLine + "Application.ScreenUpdating = True" + vbNewLine + "End Sub"
    End Sub
    ''' <summary>
    ''' Overwrites the found database row with the entry sheet's current values, the mirror of
    ''' WriteSearchForRecord's assignments. It ends by reactivating the entry sheet.
    ''' </summary>
    Private Sub WriteEditOneRecord()
        TextBox7.Text = TextBox7.Text + "'Edit The Record " + vbNewLine + "Sub EditOneRecord()" + vbNewLine + "Application.ScreenUpdating = False" + vbNewLine + "Dim SearchResultCell As Range" + vbNewLine + "Dim SearchCell As String" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine + "SearchCell = Range(" + Chr(34) + SearchCell.Text + Chr(34) + ").Value" + vbNewLine + DatabaseTBX.Text + ".Activate" + vbNewLine + "Set SearchResultCell =  " + DatabaseTBX.Text + ".Range(" + Chr(34) + SearchColumn.Text + ":" + SearchColumn.Text + Chr(34) + ").Find(SearchCell, , xlValues, xlWhole)" + vbNewLine + "If Not SearchResultCell Is Nothing Then" + vbNewLine + "SearchResultCell.Select" + vbNewLine + "Dim RowNumber As Long" + vbNewLine + "RowNumber = ActiveCell.Row" + vbNewLine
        For i As Integer = 0 To DataGridView1.RowCount - 1
            TextBox7.Text = TextBox7.Text + " " + DatabaseTBX.Text + ".Range(" + Chr(34) & DataGridView1.Rows(i).Cells(1).Value & Chr(34) + " & RowNumber) = " & SheetTBX.Text & ".Range(" + Chr(34) & DataGridView1.Rows(i).Cells(0).Value & Chr(34) + ")" & vbNewLine
        Next
        TextBox7.Text = TextBox7.Text + "Else" + vbNewLine + "MsgBox SearchCell & " + Chr(34) + " This Record Is not Found " + Chr(34) + vbNewLine + "End If" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine + "Application.ScreenUpdating = True" + vbNewLine + "End Sub"
    End Sub
    ''' <summary>
    ''' Deletes the entire database row of the match. This macro does not use the grid, only the
    ''' sheet names and the search cell and column.
    ''' </summary>
    Private Sub WriteDeleteRecord()
        TextBox7.Text = TextBox7.Text + "'Delete The Record" + vbNewLine + "Sub DeleteRecord()" + vbNewLine + "Application.ScreenUpdating = False" + vbNewLine + "Dim SearchResultCell As Range" + vbNewLine + "Dim SearchCell As String" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine + "SearchCell = Range(" + Chr(34) + SearchCell.Text + Chr(34) + ").Value" + vbNewLine + DatabaseTBX.Text + ".Activate" + vbNewLine + "Set SearchResultCell =  " + DatabaseTBX.Text + ".Range(" + Chr(34) + SearchColumn.Text + ":" + SearchColumn.Text + Chr(34) + ").Find(SearchCell, , xlValues, xlWhole)" + vbNewLine + "If Not SearchResultCell Is Nothing Then" + vbNewLine + "SearchResultCell.Select" + vbNewLine + "Dim RowNumber As Long" + vbNewLine + "RowNumber = ActiveCell.Row" + vbNewLine + DatabaseTBX.Text + ".Rows(RowNumber).EntireRow.Delete" + vbNewLine + "Else" + vbNewLine + "MsgBox SearchCell & " + Chr(34) + " This Record Is not Found " + Chr(34) + vbNewLine + "End If" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine + "Application.ScreenUpdating = True" + vbNewLine + "End Sub"
    End Sub
    ''' <summary>
    ''' Same as WriteDeleteRecord but inside a Yes/No prompt. vbDefaultButton2 makes No the default
    ''' button, so pressing Enter cancels. The second End If closes the answer check.
    ''' </summary>
    Private Sub WriteDeleteRecordConfirmed()
        TextBox7.Text = TextBox7.Text + "'Delete The Record After User Approval" + vbNewLine + "Sub DeleteRecordConfirmed()" + vbNewLine + "Application.ScreenUpdating = False" + vbNewLine + "Dim answer As Integer" + vbNewLine + "answer = MsgBox(" + Chr(34) + "Are You sure Delete This Record?" + Chr(34) + ", vbQuestion + vbYesNo + vbDefaultButton2, " + Chr(34) + "Confirmation" + Chr(34) + ")" + vbNewLine + "If answer = vbYes Then" + vbNewLine + "Dim SearchResultCell As Range" + vbNewLine + "Dim SearchCell As String" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine + "SearchCell = Range(" + Chr(34) + SearchCell.Text + Chr(34) + ").Value" + vbNewLine + DatabaseTBX.Text + ".Activate" + vbNewLine + "Set SearchResultCell =  " + DatabaseTBX.Text + ".Range(" + Chr(34) + SearchColumn.Text + ":" + SearchColumn.Text + Chr(34) + ").Find(SearchCell, , xlValues, xlWhole)" + vbNewLine + "If Not SearchResultCell Is Nothing Then" + vbNewLine + "SearchResultCell.Select" + vbNewLine + "Dim RowNumber As Long" + vbNewLine + "RowNumber = ActiveCell.Row" + vbNewLine + DatabaseTBX.Text + ".Rows(RowNumber).EntireRow.Delete" + vbNewLine + "Else" + vbNewLine + "MsgBox SearchCell & " + Chr(34) + " This Record Is not Found " + Chr(34) + vbNewLine + "End If" + vbNewLine + "End If" + vbNewLine + SheetTBX.Text + ".Activate" + vbNewLine + "Application.ScreenUpdating = True" + vbNewLine + "End Sub"
    End Sub
    ''' <summary>
    ''' Emits one line per mapping that empties the entry sheet cell, for example Sheet1.Range("B3")
    ''' = "".
    ''' </summary>
    Private Sub WriteResetSheetCells()
        TextBox7.Text = TextBox7.Text + "'Empty All Record Data From The Sheet" + vbNewLine + "Sub ResetSheetCells()" + vbNewLine + "Application.ScreenUpdating = False" + vbNewLine
        For i As Integer = 0 To DataGridView1.RowCount - 1
            TextBox7.Text = TextBox7.Text + SheetTBX.Text + ".Range(" + Chr(34) & DataGridView1.Rows(i).Cells(0).Value & Chr(34) + ")" + " = " + Chr(34) + Chr(34) & vbNewLine
        Next
        TextBox7.Text = TextBox7.Text + "Application.ScreenUpdating = True" + vbNewLine + "End Sub"
    End Sub
    ''' <summary>
    ''' WriteCopySheet replaces the box text and the others append to it, so WriteCopySheet must run
    ''' first. Blank lines separate the macros.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Left alignment is restored because Button5 centres the box.
        TextBox7.TextAlign = HorizontalAlignment.Left
        Call WriteCopySheet()
        TextBox7.Text = TextBox7.Text + vbNewLine + vbNewLine
        Call WriteCopyWithoutRepeat()
        TextBox7.Text = TextBox7.Text + vbNewLine + vbNewLine
        Call WriteSearchForRecord()
        TextBox7.Text = TextBox7.Text + vbNewLine + vbNewLine
        Call WriteEditOneRecord()
        TextBox7.Text = TextBox7.Text + vbNewLine + vbNewLine
        Call WriteDeleteRecord()
        TextBox7.Text = TextBox7.Text + vbNewLine + vbNewLine
        Call WriteDeleteRecordConfirmed()
        TextBox7.Text = TextBox7.Text + vbNewLine + vbNewLine
        Call WriteResetSheetCells()
        TextBox7.Text = TextBox7.Text + vbNewLine + vbNewLine
    End Sub
    Private Sub SheetTBX_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles SheetTBX.KeyDown
        ' Enter moves focus along SheetTBX, DatabaseTBX, SearchCell, SearchColumn, TextBox5,
        ' TextBox6, which is the order in which the inputs are filled.
        If e.KeyCode = Keys.Enter Then
            DatabaseTBX.Focus()
        End If
    End Sub
    Private Sub DatabaseTBX_KeyDown(sender As Object, e As KeyEventArgs) Handles DatabaseTBX.KeyDown
        If e.KeyCode = Keys.Enter Then
            SearchCell.Focus()
        End If
    End Sub
    Private Sub SearchCell_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchCell.KeyDown
        If e.KeyCode = Keys.Enter Then
            SearchColumn.Focus()
        End If
    End Sub
    Private Sub SearchColumn_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchColumn.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox5.Focus()
        End If
    End Sub
    Private Sub TextBox5_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox5.KeyDown
        If e.KeyCode = Keys.Enter Then
            TextBox6.Focus()
        End If
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim WT As StreamWriter
        TextBox7.TextAlign = HorizontalAlignment.Left
        ' Regenerates the macros first, so the saved file reflects the current grid and boxes
        ' rather than older text.
        Button2.PerformClick()
        ' The pattern offers .bas, the extension of VBA module files that the editor can import.
        SaveFileDialog1.Filter = "TXT Files |*.bas"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            ' False replaces the content of a file that the user chose to overwrite.
            WT = New StreamWriter(SaveFileDialog1.FileName, False)
            ' WriteLine adds one trailing line break after the macro text.
            WT.WriteLine(TextBox7.Text)
            WT.Close()
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Replaces all of TextBox7, including any generated macros, with a fixed, centred block of
        ' reference entries separated by dashed lines.
        TextBox7.TextAlign = HorizontalAlignment.Center
        TextBox7.Text = "شرح الترحيل المباشر من ورقة العمل" + vbNewLine +
"https://video.example/lesson1" + vbNewLine +
"تحميل ملف العمل" + vbNewLine +
"http://tutorials.example/up/do.php?filename=167579508685591.xlsm" + vbNewLine + vbNewLine +
"------------------------------------------" + vbNewLine + vbNewLine +
"شرح الترحيل من الشيت لاخر مخفى اخفاء تام" + vbNewLine +
"http://tutorials.example/vba/101.mp4" + vbNewLine +
"تحميل ملف العمل " + vbNewLine +
"http://tutorials.example/up/up/167507273997121.xlsm" + vbNewLine + vbNewLine +
"------------------------------------------" + vbNewLine + vbNewLine +
"شرح الترحيل من الشيت لأخر محمى بكلمة سر" + vbNewLine +
"http://tutorials.example/vba/102.mp4" + vbNewLine +
"تحميل ملف العمل" + vbNewLine +
"http://tutorials.example/up/up/16750728096341.xlsm" + vbNewLine + vbNewLine +
"------------------------------------------" + vbNewLine + vbNewLine +
"شرح الترحيل من ورقة العمل لأكثر من ورقة عمل" + vbNewLine +
"https://video.example/lesson4" + vbNewLine +
"تحميل ملف العمل" + vbNewLine +
"http://tutorials.example/up/do.php?filename=167580157392651.xlsm" + vbNewLine + vbNewLine +
"------------------------------------------" + vbNewLine + vbNewLine +
"شرح زيادة كود الموظف اتوماتيك " + vbNewLine +
"http://tutorials.example/vba/104.mp4" + vbNewLine +
"تحميل ملف العمل" + vbNewLine +
"http://tutorials.example/up/up/167507285162841.xlsm" + vbNewLine + vbNewLine +
"------------------------------------------" + vbNewLine + vbNewLine

    End Sub
End Class
