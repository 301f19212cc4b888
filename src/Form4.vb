' Generates VBA source text in TextBox7 from the names typed into TBX1 to TBX8, with the kind of
' snippet chosen by CBX1's text. Rows read from VBAForm3.yam into DataGridView1 supply the control
' names used by the export snippet. CBX1_SelectedIndexChanged enables only the inputs the chosen
' snippet reads, and Button2 builds the snippet. Closing this form shows Form1 again.
Imports System.IO
Public Class Form4
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetIcon()
        Call show_dataGridView()
        ' Starts in the data-fetch mode so Button2 produces the list-filling sub. The text boxes'
        ' enabled state is only adjusted by CBX1_SelectedIndexChanged.
        CBX1.Text = "جلب البيانات"
    End Sub
#Region " Properties and Methods (Form and Controls) "
    Public Sub SetIcon()
        ' Uses the icon associated with the running executable's own file.
        Me.Icon = Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub
    Public Sub show_dataGridView()
        ' Clearing first keeps repeated calls from duplicating rows.
        DataGridView1.Rows.Clear()
        ' The path is relative, so it resolves against the current working directory. With no file
        ' the grid stays empty, and the export snippet then has no assignment lines.
        If Not File.Exists("VBAForm3.yam") Then Exit Sub
        Using RS As New StreamReader("VBAForm3.yam")
            While RS.Peek <> -1
                Dim ReadList As String = RS.ReadLine
                '================================================================
                Dim theData() As String = ReadList.Split("|"c)
                ' Lines whose second field is exactly "-" are left out. Grid order follows file
                ' order, and that order becomes the list column index in the export snippet.
                If theData(1) <> "-" Then
                    DataGridView1.Rows.Add(theData(0), theData(1))
                End If
            End While
        End Using
    End Sub
#End Region
    Private Sub Form4_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Re-displays Form1 whenever this form closes.
        Form1.Show()

    End Sub
    ''' <summary>
    ''' CBX1.Text is compared exactly against each option, so a value matching no branch leaves
    ''' TextBox7 unchanged apart from its alignment.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox7.TextAlign = HorizontalAlignment.Left
        '----------------------------------------------------------------------------------------------
        If CBX1.Text = "جلب البيانات" Then
            ' TBX1 is the list box, TBX2 the column count, TBX5 the With target and TBX6 the
            ' column used to find the last row. TBX3 and TBX4 bound the range, with LastRow
            ' appended to the end column. For example, "A2" and "D" give Range("A2:D" & LastRow).
            ' Column widths are always five 100s.
            TextBox7.Text = "Sub ShowInListBox()" & _
vbCrLf & TBX1.Text & ".Clear" & _
vbCrLf & TBX1.Text & ".ColumnCount = " & TBX2.Text & _
vbCrLf & TBX1.Text & ".ColumnWidths = ""100,100,100,100,100""" & vbCrLf & _
"With " & TBX5.Text & vbCrLf & _
"Dim LastRow As Long" & vbCrLf & _
"LastRow = .Cells(Rows.Count, """ & TBX6.Text & """).End(xlUp).Row" & vbCrLf & _
TBX1.Text & ".List = .Range(""" & TBX3.Text & ":" & TBX4.Text & """ & LastRow).Value" & vbCrLf & _
"End With" & vbCrLf & _
"End Sub"
        End If
        '----------------------------------------------------------------------------------------------
        If CBX1.Text = "تصدير لصناديق النصوص" Then
            TextBox7.Text = "Sub ExtractData()" & vbCrLf & _
            "Dim RowNumber As Integer" & vbCrLf & _
            "For RowNumber = 1 To " & TBX1.Text & ".ListCount - 1" & vbCrLf & _
            "If (" & TBX1.Text & ".Selected(RowNumber) = True) Then" & vbCrLf
            ' Grid row x assigns list column x to the control named in that row's first cell. For
            ' example, the third row writes ".text = LB.List(RowNumber, 2)". The generated loop
            ' starts at 1, so list row 0 is never exported.
            For x As Integer = 0 To DataGridView1.RowCount - 1
                TextBox7.Text += DataGridView1.Rows(x).Cells(0).Value & ".text = " & TBX1.Text & ".List(RowNumber, " & x & ")" & vbCrLf
            Next
            TextBox7.Text += "End If" & vbCrLf & _
            "Next RowNumber" & vbCrLf & _
            "End Sub"
        End If
        '----------------------------------------------------------------------------------------------
        If CBX1.Text = "تصفية البيانات" Then
            ' Calls ShowInListBox first, so filtering always starts from a full reload. Rows are
            ' removed from the last one backwards, so a removal never shifts indexes that are
            ' still to be visited. TBX8 is a 1-based column number: Val("3") - 1 gives 2, and
            ' non-numeric text gives -1.
            TextBox7.Text = "Call ShowInListBox" & vbCrLf & _
                "Dim i As Integer" & vbCrLf & _
                "Dim ListCount1 As Integer" & vbCrLf & _
                "ListCount1 = " & TBX1.Text & ".ListCount - 1" & vbCrLf & _
                "If Trim(" & TBX7.Text & ".value) <> """" Then" & vbCrLf & _
                "For i = ListCount1 To 1 Step -1" & vbCrLf & _
                "If InStr(1, " & TBX1.Text & ".List(i, " & Val(TBX8.Text) - 1 & ")" & ", Trim(" & TBX7.Text & ".value)) = 0 Then" & vbCrLf & _
                TBX1.Text & ".RemoveItem(i)" & vbCrLf & _
                "End If" & vbCrLf & _
                "Next i" & vbCrLf & _
                "End If"
        End If
        '----------------------------------------------------------------------------------------------
        If CBX1.Text = "اخفاء صف الخلية الفارغة" Then
            ' Uses the same backward removal, dropping rows whose cell in column TBX8 (1-based) is
            ' empty. It never reloads the list first.
            TextBox7.Text = "Dim i As Integer" & vbCrLf & _
            "Dim ListCount1 As Integer" & vbCrLf & _
            "ListCount1 = " & TBX1.Text & ".ListCount - 1" & vbCrLf & _
            "For i = ListCount1 To 1 Step -1" & vbCrLf & _
            "If " & TBX1.Text & ".List(i, " & Val(TBX8.Text) - 1 & ") = """" Then" & vbCrLf & _
             TBX1.Text & ".RemoveItem(i)" & vbCrLf & _
            "End If" & vbCrLf & _
            "Next i" & vbCrLf

        End If
        '----------------------------------------------------------------------------------------------
        If CBX1.Text = "زر السابق و التالى" Then
            ' Emits two blocks one after the other. The first moves the selection to i - 1 only
            ' when i > 1, and the second moves it to i + 1 only when i is below ListCount - 1.
            ' Both stop with a message when TBX7's value is empty.
            TextBox7.Text = "Dim i As Integer" & vbCrLf & _
            "If Me." & TBX7.Text & ".Value = """" Then" & vbCrLf & _
            "MsgBox ""You Have to Select One Row""" & vbCrLf & _
            "Exit Sub" & vbCrLf & _
            "End If" & vbCrLf & _
            "i = Me." & TBX1.Text & ".ListIndex" & vbCrLf & _
            "If i > 1 Then" & vbCrLf & _
            "Me." & TBX1.Text & ".Selected(i) = True" & vbCrLf & _
            "Me." & TBX1.Text & ".Selected(i - 1) = True" & vbCrLf & _
            "End If" & vbCrLf & vbCrLf & _
            "Dim i As Integer" & vbCrLf & _
            "If Me." & TBX7.Text & ".Value = """" Then" & vbCrLf & _
            "MsgBox ""You Have to Select One Row""" & vbCrLf & _
            "Exit Sub" & vbCrLf & _
            "End If" & vbCrLf & _
            "i = Me." & TBX1.Text & ".ListIndex" & vbCrLf & _
            "If i < (Me." & TBX1.Text & ".ListCount - 1) Then" & vbCrLf & _
            "Me." & TBX1.Text & ".Selected(i) = True" & vbCrLf & _
            "Me." & TBX1.Text & ".Selected(i + 1) = True" & vbCrLf & _
            "End If"
        End If
    End Sub

    Private Sub TBX6_TextChanged(sender As Object, e As EventArgs) Handles TBX6.TextChanged

    End Sub

    ''' <summary>
    ''' Enables exactly the inputs each template reads: fetch uses TBX1–TBX6, export uses TBX1,
    ''' filter uses TBX1, TBX7 and TBX8, hide-empty uses TBX1 and TBX8, and previous/next uses TBX1
    ''' and TBX7. Every branch clears the old output.
    ''' </summary>
    Private Sub CBX1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBX1.SelectedIndexChanged
        If CBX1.Text = "جلب البيانات" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = True
            TBX4.Enabled = True
            TBX5.Enabled = True
            TBX6.Enabled = True
            TBX7.Enabled = False
            TBX8.Enabled = False
            TextBox7.Text = ""
        End If
        If CBX1.Text = "تصدير لصناديق النصوص" Then
            TBX1.Enabled = True
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
            TBX6.Enabled = False
            TBX7.Enabled = False
            TBX8.Enabled = False
            TextBox7.Text = ""
        End If
        If CBX1.Text = "تصفية البيانات" Then
            TBX1.Enabled = True
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
            TBX6.Enabled = False
            TBX7.Enabled = True
            TBX8.Enabled = True
            TextBox7.Text = ""

        End If
        If CBX1.Text = "اخفاء صف الخلية الفارغة" Then
            TBX1.Enabled = True
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
            TBX6.Enabled = False
            TBX7.Enabled = False
            TBX8.Enabled = True
            TextBox7.Text = ""

        End If
        If CBX1.Text = "زر السابق و التالى" Then
            TBX1.Enabled = True
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
            TBX6.Enabled = False
            TBX7.Enabled = True
            TBX8.Enabled = False
            TextBox7.Text = ""

        End If
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Replaces any generated code with fixed, centered help text.
        TextBox7.TextAlign = HorizontalAlignment.Center
        TextBox7.Text = "الترحيل من النموذج فى وجود الليست بوكس" & vbCrLf & _
            "https://videos.example/listbox-transfer" & vbCrLf & _
            "تحميل ملف العمل " & vbCrLf & _
            "http://files.example/up/do.php?filename=workbook.xlsm" & vbCrLf & vbCrLf & _
            "------------------------------------------" & vbCrLf & vbCrLf
    End Sub

End Class
