Imports System.IO
Imports System.ComponentModel
''' <summary>
''' Writes VB.NET code that keeps a form's records in a MySQL table through
''' MySql.Data.MySqlClient. The fields are kept in VBForm3.yam, one "control|column" pair a line;
''' the first pair is the key.
''' </summary>
Public Class VBForm3

    Private Sub VBForm3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetIcon()
        Call show_dataGridView()
        Call ConnectionTBX.Focus()
    End Sub

    Public Sub SetIcon()
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub

    ''' <summary>
    ''' Appends one "TextBox5|TextBox6" line. Only the control is required.
    ''' </summary>
    Private Sub InsertData()
        If TextBox5.Text.Trim = "" Then
            MessageBox.Show("من فضلك ادخل اسم الاداة و العمود")
            Exit Sub
        End If
        Dim writer As New IO.StreamWriter("VBForm3.yam", True)
        writer.WriteLine(Me.TextBox5.Text + "|" + Me.TextBox6.Text)
        writer.Close()
        Me.TextBox5.Text = ""
        Me.TextBox6.Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the file; with no file, the grid stays empty.
    ''' </summary>
    Public Sub show_dataGridView()
        Me.DataGridView1.Rows.Clear()
        If Not File.Exists("VBForm3.yam") Then Exit Sub
        Using reader As StreamReader = New StreamReader("VBForm3.yam")
            While reader.Peek <> -1
                Dim word() As String = reader.ReadLine().Split("|"c)
                ' "-|-" is a pair deleted by DeleteData; it stays in the file unseen.
                If (word(1) <> "-") Then
                    Me.DataGridView1.Rows.Add(word(0), word(1))
                End If
            End While
        End Using
    End Sub

    Private Sub FromDataGridView()
        Dim row As Integer
        For i = 0 To DataGridView1.SelectedCells.Count - 1
            row = DataGridView1.SelectedCells(i).RowIndex
            TextBox5.Text = DataGridView1.Rows(row).Cells(0).Value
            TextBox6.Text = DataGridView1.Rows(row).Cells(1).Value
        Next
    End Sub

    ''' <summary>
    ''' Overwrites every line whose trimmed control matches with "-|-", so the file never shrinks.
    ''' </summary>
    Private Sub DeleteData()
        If TextBox5.Text.Trim.Equals("") Then
            Exit Sub
        End If
        Dim path = "VBForm3.yam"
        If (File.Exists(path)) Then
            Dim data() As String = System.IO.File.ReadAllLines(path)
            For s = 0 To data.Length - 1
                If (data(s).Split("|"c)(0).Trim() = TextBox5.Text.Trim()) Then
                    data(s) = "-|-"
                End If
            Next
            File.WriteAllLines(path, data)
        Else
            MsgBox("The File is not Found")
        End If
    End Sub

    Private Sub VBForm3_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        VBForm1.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call InsertData()
        Call show_dataGridView()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Call DeleteData()
        Call show_dataGridView()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        Call FromDataGridView()
    End Sub

    ''' <summary>
    ''' Writes the connection, InsertData, ShowdataGridView, FromDataGridView, EditData and
    ''' DeleteData for the table in TableTBX and the grid in GridTBX. Every value goes in as a
    ''' parameter: the pairs (TextBox1, id) and (TextBox2, name) give
    ''' "UPDATE t SET name = @name WHERE id = @id" with AddWithValue("@name", TextBox2.Text).
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim table As String = TableTBX.Text
        Dim grid As String = GridTBX.Text
        Dim pairs = DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) New With {.Control = CStr(r.Cells(0).Value), .Column = CStr(r.Cells(1).Value)}).ToList()
        Dim key = If(pairs.Count > 0, pairs(0), New With {.Control = "", .Column = ""})
        Dim values = pairs.Select(Function(p) "    command.Parameters.AddWithValue(""@" & p.Column & """, " & p.Control & ".Text)").ToList()
        Dim run As String() = {"    connection.Open()", "    command.ExecuteNonQuery()", "    connection.Close()", "End Sub", ""}
        Dim code As New List(Of String) From {
            "Imports MySql.Data.MySqlClient", "",
            "Dim connection As New MySqlConnection(""" & ConnectionTBX.Text & """)", "",
            "'Insert Data",
            "Private Sub InsertData()",
            "    Dim command As New MySqlCommand(""INSERT INTO " & table & " (" & String.Join(", ", pairs.Select(Function(p) p.Column)) & ") VALUES (" & String.Join(", ", pairs.Select(Function(p) "@" & p.Column)) & ")"", connection)"}
        code.AddRange(values)
        code.AddRange(run)
        code.AddRange({
            "'Show Data",
            "Private Sub ShowdataGridView()",
            "    Dim adapter As New MySqlDataAdapter(""SELECT * FROM " & table & """, connection)",
            "    Dim table As New DataTable",
            "    adapter.Fill(table)",
            "    " & grid & ".DataSource = table",
            "End Sub", "",
            "'From DataGridView",
            "Private Sub FromDataGridView()",
            "    For k As Integer = 0 To " & grid & ".SelectedCells.Count - 1",
            "        Dim i As Integer = " & grid & ".SelectedCells(k).RowIndex"})
        code.AddRange(pairs.Select(Function(p) "        " & p.Control & ".Text = " & grid & ".Rows(i).Cells(""" & p.Column & """).Value.ToString()"))
        code.AddRange({"    Next", "End Sub", "",
            "'Edit Data",
            "Private Sub EditData()",
            "    Dim command As New MySqlCommand(""UPDATE " & table & " SET " & String.Join(", ", pairs.Skip(1).Select(Function(p) p.Column & " = @" & p.Column)) & " WHERE " & key.Column & " = @" & key.Column & """, connection)"})
        code.AddRange(values)
        code.AddRange(run)
        code.AddRange({
            "'Delete Data",
            "Private Sub DeleteData()",
            "    Dim command As New MySqlCommand(""DELETE FROM " & table & " WHERE " & key.Column & " = @" & key.Column & """, connection)",
            "    command.Parameters.AddWithValue(""@" & key.Column & """, " & key.Control & ".Text)"})
        code.AddRange(run)
        Me.TextBox7.Text = String.Join(vbNewLine, code)
    End Sub

End Class
