' Keeps a library of code snippets as records in the text file VBAForm1.yam and shows them in a
' grid that is filtered by section. The toolbar buttons put a folder name into TextBox1. Its
' TextChanged handler refills ComboBox1 with that folder's sections, and picking a section hides
' every grid row from other sections. Insert runs Button1 → CheckData → InsertData, and the
' Inserted field reports whether a record was written. Edit and delete rewrite the whole file,
' matching records by trimmed title. Each button then reloads the grid with ShowdataGridView and
' reapplies the filter with FilterForComboBox1, which keeps the view and the file in step.
Imports System.IO
Public Class Form1
    ' Set by InsertData once the record is written, so a refused insert keeps the boxes.
    Private Inserted As Boolean

    'ORDER
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' TextBox1 is set first so that TextBox1_TextChanged fills ComboBox1's list for this
        ' folder before the section text is set. Each folder button follows this order.
        TextBox1.Text = "النطاقات"
        ComboBox1.Text = "تحديد النطاقات"
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        TextBox1.Text = "اوراق العمل"
        ComboBox1.Text = "تنشيط ورقة العمل"

    End Sub


    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        TextBox1.Text = "كتب العمل"
        ComboBox1.Text = "فتح كتاب العمل"
    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        TextBox1.Text = "النماذج"
        ComboBox1.Text = "ادوات التحكم"
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        TextBox1.Text = "الملفات"
        ' This folder's section list is emptied by TextBox1_TextChanged before the other form is
        ' shown.
        Form7.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        TextBox1.Text = "دوال مدمجة"
    End Sub

    Private Sub ToolStripButton6_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        Form4.Show()
        Me.Hide()
    End Sub

    Private Sub ToolStripButton5_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        'الترحيل
        Form2.Show()
        Me.Hide()
    End Sub


    'COMBOBOX1
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' The checks are separate Ifs, but the texts differ, so only one can match. A folder text
        ' that matches none leaves the previous section list in place.
        If TextBox1.Text = "النطاقات" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("تحديد النطاقات")
            ComboBox1.Items.Add("ازاحة النطاقات")
            ComboBox1.Items.Add("الصفوف و الاعمدة")
            ComboBox1.Items.Add("اخر صف و عمود")
            ComboBox1.Items.Add("طباعة النطاقات")
            ComboBox1.Items.Add("النسخ و اللصق")
            ComboBox1.Items.Add("التصفية التلقائية")
            ComboBox1.Items.Add("التصفية المتقدمة")
            ComboBox1.Items.Add("الجداول")
        End If
        If TextBox1.Text = "اوراق العمل" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("تنشيط ورقة العمل")
            ComboBox1.Items.Add("اضافة ورقة العمل")
            ComboBox1.Items.Add("نسخ ورقة العمل")
            ComboBox1.Items.Add("حذف ورقة العمل")
            ComboBox1.Items.Add("اظهار و اخفاء")
            ComboBox1.Items.Add("حماية و فك الحماية")
            ComboBox1.Items.Add("دوال الشيت العادية")
            ComboBox1.Items.Add("شاشة دخول")
            ComboBox1.Items.Add("ادوات التحكم فى الورقة")
        End If
        If TextBox1.Text = "كتب العمل" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("فتح كتاب العمل")
            ComboBox1.Items.Add("تنشيط كتاب العمل")
            ComboBox1.Items.Add("اسم كتاب العمل")
            ComboBox1.Items.Add("مسار كتاب العمل")
            ComboBox1.Items.Add("انشاء كتاب عمل")
            ComboBox1.Items.Add("حفظ كتاب عمل")
            ComboBox1.Items.Add("اغلاق كتاب العمل")
        End If

        If TextBox1.Text = "النماذج" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("ادوات التحكم")
            ComboBox1.Items.Add("التعامل مع الكومبوبوكس")
            ComboBox1.Items.Add("زر الاختيار option button")
            ComboBox1.Items.Add("الليست بوكس")
        End If
        If TextBox1.Text = "الملفات" Then
            ComboBox1.Items.Clear()
        End If
        If TextBox1.Text = "الترحيل" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("الترحيل من ورقة العمل")
            ComboBox1.Items.Add("الترحيل من النموذج")
        End If
        If TextBox1.Text = "شروحات" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("شروحات الاساسيات")
            ComboBox1.Items.Add("شروحات النماذج")
            ComboBox1.Items.Add("التعامل مع المتغيرات")
            ComboBox1.Items.Add("الدالة الشرطية IF")
            ComboBox1.Items.Add("الحلقات التكرارية")
            ComboBox1.Items.Add("التعامل مع المصفوفات")
        End If
        If TextBox1.Text = "دوال مدمجة" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("صندوق الرسائل")
            ComboBox1.Items.Add("صندوق المدخلات")
            ComboBox1.Items.Add("الدوال النصية")
        End If

    End Sub
    'BUTTON INSERT
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' InsertData only ever sets the flag to True, so it is reset here. Otherwise an earlier
        ' success would let a refused insert clear the boxes.
        Inserted = False
        CheckData()
        If Not Inserted Then Exit Sub
        Dim tx As String = TextBox1.Text
        Dim com As String = ComboBox1.Text

        ShowdataGridView()
        TextBox1.Text = tx
        ComboBox1.Text = com

        ' Reloading the grid can change its selection, and SelectionChanged then refills
        ' TextBox2–4 from a row. Clearing them after the reload leaves them empty for the next
        ' entry.
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        FilterForComboBox1()
    End Sub

    Private Sub InsertData()
        ' InsertData is reached only from CheckData, once the title has been checked against every
        ' line. An empty section is refused here, and Inserted stays False.
        If ComboBox1.Text.Trim = "" Then
            MessageBox.Show("من فضلك اختار القسم المناسب")
        Else

            Dim val As String
            ' The append flag adds the record to the end of the file and creates the file if it is
            ' absent.
            Dim writer As New StreamWriter("VBAForm1.yam", True)
            ' Each record is one line: folder|section|title|code|note. Line feeds in the code and
            ' note are stored as "<ss>" so that a record stays on one line, and a "|" in them as
            ' "<sep>". A "|" inside the other fields would shift every field after it.
            val = TextBox1.Text & "|" & ComboBox1.Text & "|" & TextBox2.Text & "|" & TextBox3.Text.Replace(vbLf, "<ss>").Replace("|", "<sep>") & "|" & TextBox4.Text.Replace(vbLf, "<ss>").Replace("|", "<sep>")
            writer.WriteLine(val)
            writer.Close()
            Inserted = True
        End If

    End Sub
    Private Sub CheckData()

        Try
            ' A title is required before the file is read at all, because titles are the key that
            ' edit and delete match on.
            If TextBox2.Text.Trim = "" Then
                MessageBox.Show("من فضلك ادخل عنوان مناسب")

            Else
                ' An absent file is created empty, so the first record can be inserted.
                Dim sr As New StreamReader(New FileStream("VBAForm1.yam", FileMode.OpenOrCreate))
                Dim LINE As String = ""
                Dim Flag As Boolean = False
                Do
                    LINE = sr.ReadLine()
                    If LINE <> Nothing Then
                        ' parts(2) needs at least three fields. A shorter line throws, and the
                        ' Catch below shows the message without inserting.
                        Dim parts() As String = LINE.Split("|")
                        ' Titles are trimmed, as edit and delete match them. Deleted records carry
                        ' "-" as their title, so the title "-" counts as taken once anything has
                        ' been deleted.
                        If parts(2).Trim = TextBox2.Text.Trim Then
                            MessageBox.Show("هذا العنوان مكرر مسبقا")
                            Flag = True
                            Exit Do
                        End If

                    End If
                Loop Until LINE = Nothing
                sr.Close()
                ' Flag stays False only when no line's title matched, and only then is the record
                ' written.
                If Flag = False Then
                    InsertData()

                End If
            End If

        Catch ex As Exception
            ' After any read or split error, nothing is inserted and Inserted stays False.
            ' Button1_Click then leaves the boxes as they are.
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    'BUTTON EDIT
    Private Sub EditData()
        ' The record to change is found by its title, so editing cannot rename it. For example, if
        ' TextBox2 is changed to a title no line has, no line matches and the file is written back
        ' unchanged.
        If TextBox1.Text.Trim <> "" Then
            Dim path As String = "VBAForm1.yam"
            Dim val As String = TextBox1.Text & "|" & ComboBox1.Text & "|" & TextBox2.Text & "|" & TextBox3.Text.Replace(vbLf, "<ss>").Replace("|", "<sep>") & "|" & TextBox4.Text.Replace(vbLf, "<ss>").Replace("|", "<sep>")
            If File.Exists(path) Then
                ' The whole file is read into memory, changed line by line and written back in one
                ' call. The line count and order stay the same.
                Dim lines As String() = File.ReadAllLines(path)
                For i As Integer = 0 To lines.Length - 1
                    Dim parts() As String = lines(i).Split("|")
                    If parts(2).Trim = TextBox2.Text.Trim Then
                        ' Every line with a matching title is replaced, so duplicate titles would
                        ' all receive the same new record.
                        lines(i) = val
                    End If
                Next
                File.WriteAllLines(path, lines)
            Else
                MsgBox("The File is not Found")
            End If

        End If
        ' This runs before Button2_Click reloads the grid, so it filters the old rows. The caller
        ' filters again after the reload.
        FilterForComboBox1()

    End Sub
    'BUTTON DELETE
    Private Sub DeleteData()
        If TextBox1.Text.Trim <> "" Then
            Dim path As String = "VBAForm1.yam"
            ' The line is overwritten in place rather than removed, and only its folder survives.
            ' No method here ever removes a line from the file.
            Dim val As String = TextBox1.Text & "|-|-|-|-"
            If File.Exists(path) Then
                Dim lines As String() = File.ReadAllLines(path)
                For i As Integer = 0 To lines.Length - 1
                    Dim parts() As String = lines(i).Split("|")
                    If parts(2).Trim = TextBox2.Text.Trim Then
                        lines(i) = val
                    End If
                Next
                ' As with edit, the rewrite keeps every other line as it was, including earlier
                ' deleted placeholders.
                File.WriteAllLines(path, lines)
            Else
                MsgBox("The File is not Found")
            End If

        End If

    End Sub
    'SHOW DATA
    Public Sub ShowdataGridView()

        ' The grid is cleared first so that a reload never duplicates rows. A missing file leaves
        ' the grid empty instead of failing.
        DataGridView1.Rows.Clear()
        If Not File.Exists("VBAForm1.yam") Then Exit Sub

        Using SR As New StreamReader("VBAForm1.yam")
            ' Peek returns -1 once the stream has no more characters, so the last line is read
            ' before the loop ends.
            Do Until SR.Peek = -1
                Dim read As String = SR.ReadLine()
                Dim parts() As String = read.Split("|")
                ' Deleted records stay in the file as "folder|-|-|-|-" and are skipped here by
                ' their "-" section. Every line needs at least five fields, or parts(4) throws.
                If parts(1) <> "-" Then
                    ' The columns are folder, section, title, code and note. FilterForComboBox1
                    ' reads column 1, and SelectionChanged reads columns 2–4. Code and note stay
                    ' encoded in the grid.
                    DataGridView1.Rows.Add(parts(0), parts(1), parts(2), parts(3), parts(4))
                End If
            Loop
        End Using
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged

        Dim index As Integer
        ' With several cells selected, the row of the last one fills the boxes. "<ss>" is turned
        ' back into line feeds for display, and "<sep>" into "|".
        For i As Integer = 0 To DataGridView1.SelectedCells.Count - 1

            ' Clearing the grid also raises this event. With no selected cells, the loop body
            ' never runs.
            index = DataGridView1.SelectedCells(i).RowIndex
            If DataGridView1.Rows(index).Cells(3).Value Is Nothing Then Continue For ' Mono selects a new row before its values are set

            TextBox2.Text = DataGridView1.Rows(index).Cells(2).Value

            TextBox3.Text = DataGridView1.Rows(index).Cells(3).Value.Replace("<ss>", ControlChars.Lf).Replace("<sep>", "|")
            TextBox4.Text = DataGridView1.Rows(index).Cells(4).Value.Replace("<ss>", ControlChars.Lf).Replace("<sep>", "|")

        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        EditData()
        Dim tx As String = TextBox1.Text
        Dim com As String = ComboBox1.Text
        ' The grid is reloaded from the rewritten file, so it shows the edited record.
        ShowdataGridView()
        TextBox1.Text = tx
        ComboBox1.Text = com
        FilterForComboBox1()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowdataGridView()
        ' Before the fixed cutoff this branch does nothing. On or after it, the grid, toolbar,
        ' menu and four buttons are disabled and a message is shown, while the grid still loads
        ' and the defaults below are still set.
        If Today < CDate("20 May 2024") Then
        Else
            DataGridView1.Enabled = False
            ToolStrip1.Enabled = False
            MenuStrip1.Enabled = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button4.Enabled = False
            Button5.Enabled = False
            MessageBox.Show("تم اصدار نسخة احدث يجب تحميلها من الموقع الرسمى" & vbCrLf & "tutorials.example")

        End If
        ' Starting on this folder fills its section list, and setting the section text then shows
        ' that section.
        TextBox1.Text = "شروحات"
        ComboBox1.Text = "شروحات الاساسيات"

        ' The resource value chooses between two modes. "Free" disables the buttons that open
        ' Form3 and Form2, and "Paid" enables them. Any other value leaves them as the designer
        ' set them.
        If My.Resources.ResourceManager.GetString("String1") = "Free" Then
            LinkLabel1.BackColor = Color.FromArgb(255, 192, 192)
            LinkLabel1.Text = "النسخة الحالية : مجانية"
            ToolStripButton7.Enabled = False
            ToolStripButton5.Enabled = False
        End If
        If My.Resources.ResourceManager.GetString("String1") = "Paid" Then
            LinkLabel1.BackColor = Color.FromArgb(192, 255, 192)
            LinkLabel1.Text = "Sample Author"
            ToolStripButton7.Enabled = True
            ToolStripButton5.Enabled = True
        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' DeleteData matches on TextBox2, so the boxes are cleared only after it has run.
        DeleteData()
        Dim tx As String = TextBox1.Text
        Dim com As String = ComboBox1.Text
        ShowdataGridView()
        TextBox1.Text = tx
        ComboBox1.Text = com

        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        FilterForComboBox1()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        'CLEAR BUTTON
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        Form3.Show()
        Me.Hide()

    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        TextBox1.Text = "شروحات"
    End Sub


    Private Sub كاتباكوادفيجوالبيسكToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كاتباكوادفيجوالبيسكToolStripMenuItem.Click
        VBForm1.Show()
        Me.Hide()
    End Sub

    Private Sub TextBox3_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles TextBox3.LinkClicked
        ' The clicked link text is passed to the shell, which opens it with its default handler.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Only the highlighted part of the code box is copied. With nothing selected, the
        ' clipboard keeps its contents.
        If TextBox3.SelectedText <> "" Then
            Clipboard.SetText(TextBox3.SelectedText)
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        ' Clipboard.SetText rejects an empty string, so an empty box is skipped.
        If TextBox3.Text <> "" Then Clipboard.SetText(TextBox3.Text)

    End Sub
    Private Sub TextBox4_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles TextBox4.LinkClicked
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' SelectionAlignment applies to the current paragraph or selection, not to the whole text.
        ' Reading direction and alignment are switched together.
        TextBox3.RightToLeft = RightToLeft.Yes
        TextBox3.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        TextBox3.RightToLeft = RightToLeft.No
        TextBox3.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub قواعدبياناتMySqlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles قواعدبياناتMySqlToolStripMenuItem.Click
        MYSQLForm1.Show()
        Me.Hide()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' The filter runs for every section change, before the check for the two sections that
        ' open a separate form.
        FilterForComboBox1()
        If ComboBox1.Text = "صندوق الرسائل" Then
            Form8.Show()
            Me.Hide()
        End If
        If ComboBox1.Text = "صندوق المدخلات" Then
            Form9.Show()
            Me.Hide()
        End If

    End Sub

    Private Sub FilterForComboBox1()
        ' Filtering needs both a folder and a section. Otherwise the error box appears and row
        ' visibility is left as it was.
        If TextBox1.Text <> "" And ComboBox1.Text <> "" Then
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""

            If ComboBox1.Text = "" Then
                For i As Integer = 0 To DataGridView1.RowCount - 1
                    DataGridView1.Rows(i).Visible = True
                Next
            Else

                Dim filter As String = ComboBox1.Text
                For i As Integer = 0 To DataGridView1.RowCount - 1
                    ' A row stays visible only when its section cell exactly equals the combo
                    ' text. The folder column is not compared, so a section name shared by two
                    ' folders shows rows from both.
                    DataGridView1.Rows(i).Visible = (DataGridView1.Rows(i).Cells(1).Value = filter)
                Next
            End If
        Else
            MessageBox.Show("من فضلك ادخل المجلد و القسم ثم اعد تكرار التصفية", "ادخال البيانات غير مكتمل", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        ' This one and the following handler show another form and hide this one. Hiding keeps
        ' this form's grid and boxes as they were.
        Form5.Show()
        Me.Hide()

    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        Form6.Show()
        Me.Hide()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://www.youtube.com/@SampleAuthor")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub
End Class
