' Keeps column definitions in a pipe-separated text file in the working directory, lists them in a
' grid and builds a DROP/CREATE TABLE script from them. Each line holds a table name, a column
' name and three more fields. Insert appends a line, edit rewrites the lines whose table and
' column match EditKey, and delete overwrites matching lines with a dash marker that the loader
' hides. Each change reloads the grid, and selecting a grid row copies its cells into the five
' boxes and sets EditKey, which EditData depends on.
Imports System.IO
Public Class MYSQLForm2
    ' "table|column" of the record shown in the boxes, the one that EditData replaces.
    Private EditKey As String = ""

    Private Sub MYSQLForm2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetIcon()
        show_dataGridView()
    End Sub
    '============================================================================================================================================================================
    'set icon
    Sub SetIcon()
        ' Takes the icon associated with the running executable file.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub
    '============================================================================================================================================================================
    Private Sub MYSQLForm2_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Brings MYSQLForm1 back whenever this form closes, whatever caused the close.
        My.Forms.MYSQLForm1.Show()
    End Sub
    '============================================================================================================================================================================
    'function insert data
    Private Sub InsertData()
        'create an instance
        Dim SaveData As New StreamWriter("MYSQLForm2.yam", True)
        'add record to the file
        Dim Data As String = TBX1.Text + "|" + TBX2.Text + "|" + TBX3.Text + "|" + TBX4.Text + "|" + TBX5.Text
        ' The field order here must match what show_dataGridView reads back: table, column, then
        ' the three values; the True argument appends, creating the file if it is absent.
        SaveData.WriteLine(Data)
        ' Closing flushes the line, so the reload that follows in Button1_Click sees it.
        SaveData.Close()
        ' Makes the new record the current one, so an edit straight after insert targets it.
        EditKey = TBX1.Text & "|" & TBX2.Text
    End Sub
    '============================================================================================================================================================================
    'function show data
    Sub show_dataGridView()
        ' Clearing first makes each reload replace the grid rather than add to it.
        DataGridView1.Rows.Clear()
        ' With no file yet, the grid stays empty.
        If Not IO.File.Exists("MYSQLForm2.yam") Then Exit Sub
        Using File As New StreamReader("MYSQLForm2.yam")
            Do While File.Peek <> -1
                Dim row As String = File.ReadLine
                Dim data() As String
                data = row.Split("|"c)
                ' Lines starting with the "-" delete marker are hidden; every other line needs at
                ' least five fields, since indexes 0 to 4 are read.
                If data(0) <> "-" Then DataGridView1.Rows.Add(data(0), data(1), data(2), data(3), data(4))
            Loop
        End Using
    End Sub
    '============================================================================================================================================================================
    'From DataGridView
    Private Sub FromDataGridView()
        Dim index As Integer
        Dim i As Integer = 0
        ' With several cells selected, the boxes end up holding the row of the last selected cell
        ' in the collection.
        For i = 0 To DataGridView1.SelectedCells.Count - 1
            index = DataGridView1.SelectedCells.Item(i).RowIndex
            If DataGridView1.Rows.Item(index).Cells(0).Value Is Nothing Then Continue For ' Mono selects a new row before its values are set
            TBX1.Text = DataGridView1.Rows.Item(index).Cells(0).Value
            TBX2.Text = DataGridView1.Rows.Item(index).Cells(1).Value
            TBX3.Text = DataGridView1.Rows.Item(index).Cells(2).Value
            TBX4.Text = DataGridView1.Rows.Item(index).Cells(3).Value
            TBX5.Text = DataGridView1.Rows.Item(index).Cells(4).Value
            EditKey = TBX1.Text & "|" & TBX2.Text
        Next i

    End Sub
    '============================================================================================================================================================================
    'Edit Function
    Private Sub EditData()
        ' An empty column name in TBX2 makes the edit do nothing, with no message.
        If TBX2.Text.Trim <> "" Then
            'File Path
            Dim filename As String = "MYSQLForm2.yam"
            'data
            Dim Data As String = TBX1.Text + "|" + TBX2.Text + "|" + TBX3.Text + "|" + TBX4.Text + "|" + TBX5.Text
            'read file
            If IO.File.Exists(filename) Then
                'read all text
                Dim lines() As String = IO.File.ReadAllLines(filename)
                Dim row As Integer = 0
                ' An EditKey of "" never matches, because the joined text always contains "|", so
                ' nothing is replaced; every line that does match is replaced, duplicates
                ' included. Example: EditKey "items|price" with TBX1 now "stock" turns that line
                ' into "stock|price|..." and moves the key to "stock|price".
                For row = 0 To lines.Length - 1
                    Dim data2() As String = lines(row).Split("|"c)
                    ' Only the record shown in the boxes is replaced, so its table and column
                    ' names may be changed too.
                    If data2(0) & "|" & data2(1) = EditKey Then lines(row) = Data
                Next
                'write file
                IO.File.WriteAllLines(filename, lines)
                ' Moving the key to the new names lets a second edit find the record it just
                ' renamed.
                EditKey = TBX1.Text & "|" & TBX2.Text
            Else
                MsgBox("The File is not Found")
            End If
        End If
    End Sub
    '============================================================================================================================================================================
    'Delete Function
    Private Sub DeleteData()
        ' As in EditData, an empty column name does nothing.
        If TBX2.Text.Trim <> "" Then
            'File path
            Dim filename As String = "MYSQLForm2.yam"
            'tag as -
            Dim Data As String = "-|-|-|-|-"
            If IO.File.Exists(filename) Then
                Dim lines() As String = IO.File.ReadAllLines(filename)
                Dim row As Integer = 0
                ' Unlike EditData, matching uses the trimmed text now in TBX1 and TBX2, not
                ' EditKey; marked lines keep their place in the file.
                For row = 0 To lines.Length - 1
                    'split file
                    Dim data2() As String = lines(row).Split("|"c)
                    ' Only the column of the table named in TBX1 is marked.
                    If data2(0).Trim = TBX1.Text.Trim And data2(1).Trim = TBX2.Text.Trim Then lines(row) = Data
                Next
                'write file
                IO.File.WriteAllLines(filename, lines)
            Else
                MsgBox("The File is not Found")
            End If
        End If

    End Sub
    '============================================================================================================================================================================
    'call InsertData Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each button reloads the grid after changing the file, so the grid mirrors the file.
        InsertData()
        show_dataGridView()
    End Sub
    '============================================================================================================================================================================
    'call EditData Function
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        EditData()
        show_dataGridView()
    End Sub
    '============================================================================================================================================================================
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        ' Fires on every selection change, including the one made while the grid is refilled.
        FromDataGridView()
    End Sub
    '============================================================================================================================================================================
    'call DeleteData Function
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DeleteData()
        show_dataGridView()
    End Sub
    '============================================================================================================================================================================
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox7.Text = ""
        ' The table name comes from TBX1, and so do the column lines below: rows of other tables are
        ' skipped.
        Dim txt_Start As String = "DROP TABLE IF EXISTS " & TBX1.Text & ";" & vbNewLine & "CREATE TABLE " & TBX1.Text & " (" & vbNewLine
        ' Collects one line per matching grid row, each as column, type and two more fields
        ' separated by spaces.
        Dim txt1 As String = ""
        For i As Integer = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Rows(i).Cells(0).Value <> TBX1.Text Then Continue For
            ' Every column line ends with a comma, so the list is closed by the key clauses that
            ' follow. Example: a row items, price, DECIMAL, NOT NULL, "" gives "price     DECIMAL
            ' NOT NULL     ,".
            txt1 = txt1 + DataGridView1.Rows(i).Cells(1).Value & "     " & DataGridView1.Rows(i).Cells(2).Value & "     " & DataGridView1.Rows(i).Cells(3).Value & "     " & DataGridView1.Rows(i).Cells(4).Value & "," & vbNewLine
        Next
        Dim txt3 As String = ""
        Dim txt2 As String = ""
        ' The foreign key clause appears only when both boxes are filled, and it uses the same
        ' column name on both sides.
        If TBX7.Text <> "" And TBX8.Text <> "" Then
            txt2 = "FOREIGN KEY (" & TBX8.Text & ")" + " REFERENCES " & TBX7.Text & " (" & TBX8.Text & ")" + " On DELETE CASCADE," & vbNewLine
        End If

        ' The primary key clause is always written and closes the statement, even when TBX6 is
        ' empty.
        txt3 = "PRIMARY KEY(" + TBX6.Text + ")" + vbNewLine + ");"

        ' Order of the script: drop, create, columns, foreign key, primary key.
        TextBox7.Text = txt_Start + txt1 + txt2 + txt3
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Replaces the script box with a fixed two-line message.
        TextBox7.Text = "طريقة انشاء جدول و عمل قاعدة بيانات المخازن" + vbNewLine + "https://videos.example/create-table" + vbNewLine

    End Sub
End Class
