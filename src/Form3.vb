' Builds Excel VBA macro source from a mapping between form control names and worksheet column
' letters. The mapping is kept in the text file VBAForm3.yam, with one "control|column" pair per
' line. InsertData appends to the file and DeleteData overwrites matching lines with "-|-". After
' each change, show_dataGridView reloads the grid from the file and hides those marker lines. The
' Write* generators combine the grid rows with the DatabaseTBX, SearchCell and SearchColumn text
' to build macros in TextBox7; Button2 runs them in a fixed order and Button3 also saves the
' result as a .bas file.
Imports System.IO
Imports System.ComponentModel
Public Class Form3

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The window icon is set before the grid is filled, so a missing or malformed data file
        ' does not stop the icon from being set.
        SetIcon()
        ' The grid is filled at load; with no VBAForm3.yam yet it stays empty.
        Call show_dataGridView()
        ' DatabaseTBX gets focus first because it is the start of the Enter-key focus chain.
        Call DatabaseTBX.Focus()
    End Sub

    ''' <summary>
    ''' ExtractAssociatedIcon reads the icon that the shell links to the running executable file, so
    ''' the form shows the same icon as the program file.
    ''' </summary>
    Public Sub SetIcon()
        'GET ICON FROM CURRENT PROJECT BY SETTING (Icon) PLACE ON SETTING 
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub

    Private Sub InsertData()
        'insert data
        If TextBox5.Text.Trim = "" Then
            MessageBox.Show("من فضلك ادخل اسم الخلية و العمود")
            Exit Sub
        End If

        'for Writing to file
        Dim writer As New IO.StreamWriter("VBAForm3.yam", True)
        Dim data As String = ""

        ' Example: TextBox5 "TextBox1" and TextBox6 "B" produce the line "TextBox1|B". If either
        ' value contains "|", the line has extra fields, and show_dataGridView reads only the
        ' first two.
        data = Me.TextBox5.Text + "|" + Me.TextBox6.Text
        writer.WriteLine(data)
        writer.Close()

        'empty txboxes after added the record
        Me.TextBox5.Text = ""
        Me.TextBox6.Text = ""

    End Sub

    Public Sub show_dataGridView()
        'for show data in dataGridView
        Me.DataGridView1.Rows.Clear()
        If Not File.Exists("VBAForm3.yam") Then Exit Sub
        'for Reading from file
        Dim line As String
        Using reader As StreamReader = New StreamReader("VBAForm3.yam")
            ' Peek returns -1 at the end of the stream, so the loop reads every line once.
            While reader.Peek <> -1
                line = reader.ReadLine()
                Dim word() As String = line.Split("|"c)
                ' Lines whose second field is exactly "-" are the markers that DeleteData leaves
                ' behind. Skipping them hides deleted records while they stay in the file.
                If (word(1) <> "-") Then
                    Me.DataGridView1.Rows.Add(word(0), word(1))
                End If
            End While
        End Using
    End Sub

    ''' <summary>
    ''' Each selected cell overwrites both text boxes with its row's values. When cells from several
    ''' rows are selected, the row of the last entry in SelectedCells is the one left showing.
    ''' </summary>
    Private Sub FromDataGridView() 'نسخ البيانة من داخل الاوبجكت الى التكست بكس
        Dim row As Integer
        For i = 0 To DataGridView1.SelectedCells.Count - 1
            row = DataGridView1.SelectedCells(i).RowIndex
            ' Cell values are Objects and are converted to text implicitly when assigned. Column 0
            ' holds the control name and column 1 the sheet column.
            TextBox5.Text = DataGridView1.Rows(row).Cells(0).Value
            TextBox6.Text = DataGridView1.Rows(row).Cells(1).Value
        Next
    End Sub

    ''' <summary>
    ''' Matching lines are replaced, not removed, so the file keeps the same number of lines and
    ''' collects "-|-" markers over time.
    ''' </summary>
    Private Sub DeleteData()
        'Delete data
        If TextBox5.Text.Trim.Equals("") Then
            Exit Sub
        End If
        Dim path = "VBAForm3.yam"
        'Clear and delete data
        Dim cleaner As String = "-|-"
        'For Updating The file
        If (File.Exists(path)) Then
            Dim data() As String = System.IO.File.ReadAllLines(path)
            Dim s As Integer
            For s = 0 To data.Length - 1 'GO UPDATE ALL LINE
                Dim rec As String() = data(s).Split("|"c) 'MAKE AN ARRAY FOR EACH LINE
                ' Both sides are trimmed. For example, TextBox5 " TextBox1 " matches the stored
                ' line "TextBox1|B". Every matching line is replaced, not only the first one.
                If (rec(0).Trim() = TextBox5.Text.Trim()) Then
                    data(s) = cleaner
                End If
            Next
            ' The whole file is rewritten from the updated array, with the markers in place of the
            ' deleted lines.
            File.WriteAllLines(path, data)
        Else
            MsgBox("The File is not Found")
        End If
    End Sub

    ''' <summary>
    ''' The form disposes itself and shows Form1 again, so closing this window returns the user to
    ''' Form1.
    ''' </summary>
    Private Sub Form3_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Me.Dispose()
        Form1.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'add button
        Call InsertData()
        ' The grid is reloaded even when InsertData left early because TextBox5 was empty.
        Call show_dataGridView()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        ' Selecting a grid row loads its pair into TextBox5 and TextBox6, so a following Delete
        ' click targets that row's control name.
        Call FromDataGridView()
        Call DatabaseTBX.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'DELETE BUTTON
        Call DeleteData()
        ' The reload drops the rows that DeleteData has just turned into markers.
        Call show_dataGridView()
    End Sub

    Private Sub WriteCopyRecord()
        ' Plain assignment clears any earlier output, so WriteCopyRecord has to run before the
        ' other generators, which append.
        Me.TextBox7.Text = "'Copy The Record " &
                      vbNewLine &
                      "Sub CopyRecord()" &
                      vbNewLine &
                      "Application.ScreenUpdating = False" &
                      vbNewLine &
                      "Dim LastRow As Long" &
                      vbNewLine &
                      "LastRow=" & DatabaseTBX.Text & ".Range(""" & SearchColumn.Text & """ & Rows.Count).End(xlUp).Row" &
                      vbNewLine &
                      "LastRow = LastRow + 1" &
                      vbNewLine &
                      "With " & DatabaseTBX.Text & vbNewLine

        For i = 0 To DataGridView1.RowCount - 1
            Me.TextBox7.Text &= ".Range(""" & DataGridView1.Rows(i).Cells(1).Value & """ & LastRow).Value = " & DataGridView1.Rows(i).Cells(0).Value & ".Value" & vbNewLine
        Next
        Me.TextBox7.Text += "End With" &
                      vbNewLine &
                      "Application.ScreenUpdating = True" &
                      vbNewLine &
                      "End Sub"
    End Sub

    Private Sub WriteCopyWithoutRepeat()
        ' The generated macro runs the same append as CopyRecord, but only when the value of the
        ' SearchCell control is not found as a whole-cell match (xlWhole) anywhere in the search
        ' column. The column text is used twice to form an entire-column range, so "A" becomes
        ' "A:A".
        Me.TextBox7.Text += "'Copy Without Repeating The search Cell in The Search Column " &
                      vbNewLine &
                      "Sub CopyWithoutRepeat()" &
                      vbNewLine &
                      "Application.ScreenUpdating = False" &
                      vbNewLine &
                      "Dim SearchResultCell As Range" &
                      vbNewLine &
                      "Dim SearchCell As String" &
                      vbNewLine &
                      "SearchCell =" & " " & SearchCell.Text & ".Value" &
                      vbNewLine &
                      "Set SearchResultCell =  " & " " & DatabaseTBX.Text & ".Range(""" & SearchColumn.Text & ":" & SearchColumn.Text & """).Find(SearchCell, , xlValues, xlWhole)" &
                      vbNewLine &
                      "If SearchResultCell Is Nothing Then" &
                      vbNewLine &
                      "Dim LastRow As Long" &
                      vbNewLine &
                      "LastRow = " & DatabaseTBX.Text & ".Range(""" & SearchColumn.Text & """ & rows.count).End(xlUp).Row" &
                      vbNewLine &
                      "LastRow = LastRow + 1" & vbNewLine &
                      "With " & DatabaseTBX.Text & vbNewLine
        ' This loop builds the same per-row assignments as WriteCopyRecord, and they run inside
        ' the branch where the search found nothing.
        For i = 0 To DataGridView1.RowCount - 1
            Me.TextBox7.Text &= ".Range(""" & DataGridView1.Rows(i).Cells(1).Value & """ & LastRow).Value = " & DataGridView1.Rows(i).Cells(0).Value & ".Value" & vbNewLine
        Next
        Me.TextBox7.Text += "End With" &
                      vbNewLine &
                      "Else" &
                      vbNewLine &
                      "MsgBox SearchCell & "" This Record Already Exists """ &
                      vbNewLine &
                      "End If" &
                      vbNewLine &
                      "Application.ScreenUpdating = True" &
                      vbNewLine &
                      "End Sub"
    End Sub

    Private Sub WriteSearchForRecord()
        ' This generator works in the reverse direction from the copy macros. After finding the
        ' row whose search-column cell equals the SearchCell control's value, the generated macro
        ' fills each mapped control from that row.
        Me.TextBox7.Text += "'Search For Record " &
                        vbNewLine &
                        "Sub SearchForRecord()" &
                        vbNewLine &
                        "Application.ScreenUpdating = False" &
                        vbNewLine &
                        "Dim SearchResultCell As Range" &
                        vbNewLine &
                        "Dim SearchCell As String" &
                        vbNewLine &
                        "SearchCell =" & " " & SearchCell.Text & ".Value" &
                        vbNewLine &
                        "Set SearchResultCell =  " & " " & DatabaseTBX.Text & ".Range(""" & SearchColumn.Text & ":" & SearchColumn.Text & """).Find(SearchCell, , xlValues, xlWhole)" &
                        vbNewLine &
                        "If Not SearchResultCell Is Nothing Then" &
                        vbNewLine &
                        "Dim RowNumber As Long" &
                        vbNewLine &
                        "RowNumber = SearchResultCell.Row" &
                        vbNewLine

        For i = 0 To DataGridView1.RowCount - 1
            ' Example: grid row ("TextBox1", "B") with sheet "Sheet1" gives: TextBox1.Value=
            ' Sheet1.Range("B" & RowNumber).Value
            Me.TextBox7.Text &= DataGridView1.Rows(i).Cells(0).Value & ".Value=   " & DatabaseTBX.Text & ".Range(""" & DataGridView1.Rows(i).Cells(1).Value & """ & RowNumber).Value" & vbNewLine
        Next
        Me.TextBox7.Text += "Else" &
                      vbNewLine &
                      "MsgBox SearchCell & "" This Record Is not Found """ &
                      vbNewLine &
                      "End If" &
                      vbNewLine &
                      "Application.ScreenUpdating = True" &
                      vbNewLine &
                      "End Sub"
    End Sub

    Private Sub WriteEditOneRecord()
        ' The generated macro writes the current control values back into the row that was found,
        ' so it overwrites an existing record instead of adding a new one.
        Me.TextBox7.Text += "'Edit The Record " &
                   vbNewLine &
                   "Sub EditOneRecord()" &
                   vbNewLine &
                   "Application.ScreenUpdating = False" &
                   vbNewLine &
                   "Dim SearchResultCell As Range" &
                   vbNewLine &
                   "Dim SearchCell As String" &
                   vbNewLine &
                   "SearchCell =" & " " & SearchCell.Text & ".Value" &
                   vbNewLine &
                   "Set SearchResultCell =  " & " " & DatabaseTBX.Text & ".Range(""" & SearchColumn.Text & ":" & SearchColumn.Text & """).Find(SearchCell, , xlValues, xlWhole)" &
                   vbNewLine &
                   "If Not SearchResultCell Is Nothing Then" &
                   vbNewLine &
                   "Dim RowNumber As Long" &
                   vbNewLine &
                   "RowNumber = SearchResultCell.Row" &
                   vbNewLine

        For i = 0 To DataGridView1.RowCount - 1
            Me.TextBox7.Text &= "  " & DatabaseTBX.Text & ".Range(""" & DataGridView1.Rows(i).Cells(1).Value & """ & RowNumber) = " & DataGridView1.Rows(i).Cells(0).Value & ".Value" & vbNewLine
        Next
        Me.TextBox7.Text += "Else" &
                      vbNewLine &
                      "MsgBox SearchCell & "" This Record Is not Found """ &
                         vbNewLine &
                      "End If" &
                      vbNewLine &
                      "Application.ScreenUpdating = True" &
                      vbNewLine &
                      "End Sub"
    End Sub

    Private Sub WriteDeleteRecord()
        ' This macro does not use the grid. It deletes the entire worksheet row of the first
        ' whole-cell match in the search column.
        Me.TextBox7.Text += "'Delete The Record" &
                            vbNewLine &
                            "Sub DeleteRecord()" &
                            vbNewLine &
                            "Application.ScreenUpdating = False" &
                            vbNewLine &
                            "Dim SearchResultCell As Range" &
                            vbNewLine &
                            "Dim SearchCell As String" &
                            vbNewLine &
                            "SearchCell =" & " " & SearchCell.Text & ".Value" &
                            vbNewLine &
                            "Set SearchResultCell =  " & " " & DatabaseTBX.Text & ".Range(""" & SearchColumn.Text & ":" & SearchColumn.Text & """).Find(SearchCell, , xlValues, xlWhole)" &
                            vbNewLine &
                            "If Not SearchResultCell Is Nothing Then" &
                            vbNewLine &
                            "Dim RowNumber As Long" &
                            vbNewLine &
                            "RowNumber = SearchResultCell.Row" &
                            vbNewLine &
                            "" & DatabaseTBX.Text & ".Rows(RowNumber).EntireRow.Delete" &
                            vbNewLine &
                            "Else" &
                            vbNewLine &
                            "MsgBox SearchCell & "" This Record Is not Found """ &
                            vbNewLine &
                            "End If" &
                            vbNewLine &
                            "Application.ScreenUpdating = True" & vbNewLine &
                            "End Sub"
    End Sub

    Private Sub WriteDeleteRecordAfterConfirmed()
        ' The generated macro asks for confirmation before searching. vbDefaultButton2 makes "No"
        ' the default button, and ScreenUpdating is set back to True after both If blocks,
        ' whatever the answer.
        Me.TextBox7.Text += "'Delete The Record After User Approval" &
                            vbNewLine &
                            "Sub DeleteRecordAfterConfirmed()" &
                            vbNewLine &
                            "Application.ScreenUpdating = False" &
                            vbNewLine &
                            "Dim answer As Integer" &
                            vbNewLine &
                            "answer = MsgBox(""Are You sure Delete This Record?"", vbQuestion + vbYesNo + vbDefaultButton2, ""Confirmation"")" &
                            vbNewLine &
                            "If answer = vbYes Then" &
                            vbNewLine &
                            "Dim SearchResultCell As Range" &
                            vbNewLine &
                            "Dim SearchCell As String" &
                            vbNewLine &
                            "SearchCell =" & " " & SearchCell.Text & ".Value" &
                            vbNewLine &
                            "Set SearchResultCell =  " & " " & DatabaseTBX.Text & ".Range(""" & SearchColumn.Text & ":" & SearchColumn.Text & """).Find(SearchCell, , xlValues, xlWhole)" &
                            vbNewLine &
                            "If Not SearchResultCell Is Nothing Then" &
                            vbNewLine &
                            "Dim RowNumber As Long" &
                            vbNewLine &
                            "RowNumber = SearchResultCell.Row" &
                            vbNewLine &
                            "" & DatabaseTBX.Text & ".Rows(RowNumber).EntireRow.Delete" &
                            vbNewLine &
                            "Else" &
                            vbNewLine &
                            "MsgBox SearchCell & "" This Record Is not Found """ &
                            vbNewLine &
                            "End If" &
                            vbNewLine &
                            "End If" &
                            vbNewLine &
                            "Application.ScreenUpdating = True" & vbNewLine &
                            "End Sub"
    End Sub

    Private Sub WriteResetAllControls()
        ' This output does not depend on any form input. Because the generated code loops over
        ' Me.Controls, it works only when pasted into a UserForm module.
        Me.TextBox7.Text += "'Empty All Record Data From The Form" &
                        vbNewLine &
                        "Sub ResetAllControls()" &
                        vbNewLine &
                       "Dim ctl As MSForms.Control" &
                        vbNewLine &
                        "For Each ctl In Me.Controls" &
                        vbNewLine &
                        "Select Case TypeName(ctl)" &
                        vbNewLine &
                        "Case ""TextBox""" &
                        vbNewLine &
                        "ctl.Text = """"" &
                        vbNewLine &
                        "Case ""CheckBox"", ""OptionButton"", ""ToggleButton""" &
                        vbNewLine &
                        "ctl.Value = False" &
                        vbNewLine &
                        "Case ""ComboBox"", ""ListBox""" &
                        vbNewLine &
                        "ctl.ListIndex = -1" &
                        vbNewLine &
                        "End Select" &
                        vbNewLine &
                        "Next ctl" &
                        vbNewLine &
                        "End Sub"
    End Sub

    ''' <summary>
    ''' Output order is fixed: WriteCopyRecord resets TextBox7 and every later call appends,
    ''' separated by blank lines.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Button5 centres this box for its help text, so alignment is set back to left before the
        ' code is generated.
        Me.TextBox7.TextAlign = HorizontalAlignment.Left
        Call WriteCopyRecord()
        ' Two line breaks after each macro leave one blank line between procedures in the output.
        Me.TextBox7.Text += vbNewLine & vbNewLine
        Call WriteCopyWithoutRepeat()
        Me.TextBox7.Text += vbNewLine & vbNewLine
        Call WriteSearchForRecord()
        Me.TextBox7.Text += vbNewLine & vbNewLine
        Call WriteEditOneRecord()
        Me.TextBox7.Text += vbNewLine & vbNewLine
        Call WriteDeleteRecord()
        Me.TextBox7.Text += vbNewLine & vbNewLine
        Call WriteDeleteRecordAfterConfirmed()
        Me.TextBox7.Text += vbNewLine & vbNewLine
        Call WriteResetAllControls()
        Me.TextBox7.Text += vbNewLine & vbNewLine
    End Sub

    Private Sub SheetTBX_KeyDown(sender As Object, e As KeyEventArgs) Handles SheetTBX.KeyDown
        ' These handlers move focus on Enter: DatabaseTBX → SearchCell → SearchColumn → TextBox5 →
        ' TextBox6.
        If e.KeyCode = Keys.Enter Then
            Call DatabaseTBX.Focus()
        End If
    End Sub

    Private Sub DatabaseTBX_KeyDown(sender As Object, e As KeyEventArgs) Handles DatabaseTBX.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call SearchCell.Focus()
        End If
    End Sub

    Private Sub SearchCell_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchCell.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call SearchColumn.Focus()
        End If
    End Sub

    Private Sub SearchColumn_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchColumn.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call TextBox5.Focus()
        End If
    End Sub

    Private Sub TextBox5_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox5.KeyDown
        ' TextBox6 has no Enter handler in this form, so the focus chain ends here.
        If e.KeyCode = Keys.Enter Then
            Call TextBox6.Focus()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.TextBox7.TextAlign = HorizontalAlignment.Left
        ' Clicking Button2 first regenerates the code, so the saved file always matches the
        ' current grid and input boxes.
        Call Button2.PerformClick()
        ' The filter's label says TXT, but its pattern lists only .bas files, the extension the
        ' VBA editor imports as a standard module.
        Me.SaveFileDialog1.Filter = "TXT Files |*.bas"
        If Me.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The writer replaces the content of a file that the user chose to overwrite.
            Dim writer As New IO.StreamWriter(SaveFileDialog1.FileName, False)
            ' WriteLine adds one more line break after the blank lines already at the end of the
            ' generated text.
            writer.WriteLine(Me.TextBox7.Text)
            writer.Close()
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The fixed help text replaces any generated code and is centred. Button2 and Button3 set
        ' the alignment back to left.
        Me.TextBox7.TextAlign = HorizontalAlignment.Center
        Me.TextBox7.Text = "شرح الترحيل من النموذج الى ورقة العمل" & vbNewLine &
            "http://dalvenia.com/vba/106.mp4" & vbNewLine &
            "تحميل ملف العمل" & vbNewLine &
            "http://dalvenia.com/up/do.php?filename=16751086652681.xlsm" & vbNewLine & vbNewLine &
            "------------------------------------------" & vbNewLine & vbNewLine &
            "الترحيل من النموذج فى وجود الليست بوكس" & vbNewLine &
            "https://youtu.be/hT3cxSy1Fe8" & vbNewLine &
            "تحميل ملف العمل " & vbNewLine &
            "http://dalvenia.com/up/do.php?filename=167519147692241.xlsm" & vbNewLine & vbNewLine &
            "------------------------------------------" & vbNewLine & vbNewLine & vbNewLine & vbNewLine &
            "تحميل ملف العمل" & vbNewLine & vbNewLine & vbNewLine &
        "------------------------------------------" & vbNewLine & vbNewLine
    End Sub

End Class
