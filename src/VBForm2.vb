Imports System.IO
''' <summary>
''' Writes VB.NET code that keeps a form's records in a text file, one record a line with the
''' controls' texts joined by "|", as VBForm1 keeps its own records. The controls are kept in
''' VBForm2.yam, one name a line, in field order; the first one is the key.
''' </summary>
Public Class VBForm2

    Private Sub VBForm2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetIcon()
        show_dataGridView()
        FileTBX.Focus()
    End Sub

    Sub SetIcon()
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub

    ''' <summary>
    ''' Appends one control name to VBForm2.yam.
    ''' </summary>
    Private Sub InsertData()
        If TextBox5.Text.Trim = "" Then
            MessageBox.Show("من فضلك ادخل اسم الاداة")
            Exit Sub
        End If
        Dim WT As New StreamWriter("VBForm2.yam", True)
        WT.WriteLine(TextBox5.Text)
        WT.Close()
        TextBox5.Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the file; with no file, the grid stays empty.
    ''' </summary>
    Public Sub show_dataGridView()
        DataGridView1.Rows.Clear()
        If Not File.Exists("VBForm2.yam") Then Exit Sub
        Using SR As New StreamReader("VBForm2.yam")
            Do While SR.Peek <> -1
                Dim data As String = SR.ReadLine
                ' A line of "-" is a control deleted by DeleteData; it stays in the file unseen.
                If data <> "-" Then DataGridView1.Rows.Add(data)
            Loop
        End Using
    End Sub

    Private Sub FromDataGridView()
        For i = 0 To DataGridView1.SelectedCells.Count - 1
            TextBox5.Text = CStr(DataGridView1.Rows(DataGridView1.SelectedCells(i).RowIndex).Cells(0).Value)
        Next
    End Sub

    ''' <summary>
    ''' Overwrites every line whose trimmed name matches with "-", so the file never shrinks.
    ''' </summary>
    Private Sub DeleteData()
        If TextBox5.Text.Trim <> "" Then
            Dim path As String = "VBForm2.yam"
            If File.Exists(path) Then
                Dim lines() As String = File.ReadAllLines(path)
                For i As Integer = 0 To lines.Length - 1
                    If lines(i).Trim = TextBox5.Text.Trim Then lines(i) = "-"
                Next
                File.WriteAllLines(path, lines)
            Else
                MsgBox("The File is not Found")
            End If
        End If
    End Sub

    Private Sub VBForm2_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        VBForm1.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        InsertData()
        show_dataGridView()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DeleteData()
        show_dataGridView()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        FromDataGridView()
    End Sub

    ''' <summary>
    ''' Writes InsertData, ShowdataGridView, FromDataGridView, EditData and DeleteData for the file
    ''' named in FileTBX, the grid named in GridTBX and the controls in the grid. For example, the
    ''' controls TextBox1 and TextBox2 give the record TextBox1.Text &amp; "|" &amp; TextBox2.Text,
    ''' matched on TextBox1 and deleted as "-|-".
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim path As String = """" & FileTBX.Text & """"
        Dim grid As String = GridTBX.Text
        Dim names = DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
        Dim key As String = If(names.Count > 0, names(0) & ".Text", """""")
        Dim record As String = String.Join(" & ""|"" & ", names.Select(Function(n) n & ".Text"))
        Dim mark As String = """" & String.Join("|", names.Select(Function(n) "-")) & """"
        Dim code As New List(Of String) From {
            "Imports System.IO", "",
            "'Insert Data",
            "Private Sub InsertData()",
            "    If File.Exists(" & path & ") Then",
            "        Using myReader As New StreamReader(" & path & ")",
            "            Do While myReader.Peek <> -1",
            "                If myReader.ReadLine().Split(""|"")(0) = " & key & " Then",
            "                    MessageBox.Show(""هذه البيانات مكررة مسبقا"")",
            "                    Exit Sub",
            "                End If",
            "            Loop",
            "        End Using",
            "    End If",
            "    Dim myWriter As New StreamWriter(" & path & ", True)",
            "    myWriter.WriteLine(" & record & ")",
            "    myWriter.Close()",
            "End Sub", "",
            "'Show Data",
            "Private Sub ShowdataGridView()",
            "    " & grid & ".Rows.Clear()",
            "    If Not File.Exists(" & path & ") Then Exit Sub",
            "    Using myReader As New StreamReader(" & path & ")",
            "        Do While myReader.Peek <> -1",
            "            Dim mySplit() As String = myReader.ReadLine().Split(""|"")",
            "            If mySplit(0) <> ""-"" Then",
            "                " & grid & ".Rows.Add(" & String.Join(", ", names.Select(Function(n, i) "mySplit(" & i & ")")) & ")",
            "            End If",
            "        Loop",
            "    End Using",
            "End Sub", "",
            "'From DataGridView",
            "Private Sub FromDataGridView()",
            "    For k As Integer = 0 To " & grid & ".SelectedCells.Count - 1",
            "        Dim i As Integer = " & grid & ".SelectedCells(k).RowIndex"}
        code.AddRange(names.Select(Function(n, i) "        " & n & ".Text = " & grid & ".Rows(i).Cells(" & i & ").Value"))
        code.AddRange({"    Next", "End Sub", ""})
        ' EditData and DeleteData differ only in what a matching line becomes.
        Dim rewrite = Function(title As String, name As String, line As String) New String() {
            "'" & title,
            "Private Sub " & name & "()",
            "    Dim readText() As String = File.ReadAllLines(" & path & ")",
            "    For k As Integer = 0 To readText.Length - 1",
            "        If readText(k).Split(""|"")(0).Trim = " & key & ".Trim Then",
            "            readText(k) = " & line,
            "        End If",
            "    Next",
            "    File.WriteAllLines(" & path & ", readText)",
            "End Sub", ""}
        code.AddRange(rewrite("Edit Data", "EditData", record))
        code.AddRange(rewrite("Delete Data", "DeleteData", mark))
        TextBox7.Text = String.Join(vbNewLine, code)
    End Sub
End Class
