Imports System.ComponentModel

Public Class MYSQLForm1
    ' Set by InsertData once the record is written, so a refused insert keeps the boxes.
    Private Inserted As Boolean

    '---------------------- الانتقال لاكواد الاكسال ----------------------'
    Private Sub كاتباكوادفيجوالبيسكToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كاتباكوادفيجوالبيسكToolStripMenuItem.Click
        ' The default instance is shown and this form is hidden, not closed, so it keeps its
        ' state.
        VBForm1.Show()
        Me.Hide()
    End Sub
    Private Sub كاتباكوادالاكسلToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كاتباكوادالاكسلToolStripMenuItem.Click
        Form1.Show()
        Me.Hide()
    End Sub

    '---------------------- تحميل النموذج ----------------------'
    Private Sub MYSQLForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loading the grid before setting the folder lets the first section selection below filter
        ' rows that are already there.
        ShowdataGridView()
        TextBox1.Text = "شروحات"
        ' Selecting the first section raises SelectedIndexChanged, which filters the grid to that
        ' section.
        ComboBox1.Text = "البداية"
    End Sub

    '---------------------- اغلاق النموذج ----------------------'
    Private Sub MYSQLForm1_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Other screens are only hidden, so closing this one ends the whole application.
        RemoveHandler Me.Closing, AddressOf MYSQLForm1_Closing ' Mono's Application.Exit raises Closing again
        Application.Exit()
    End Sub

    '---------------------- اختيار المجلد ----------------------'
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        TextBox1.Text = "شروحات"
    End Sub
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        TextBox1.Text = "قواعد البيانات"
    End Sub
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs)
        TextBox1.Text = "الجداول"
    End Sub
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs)
        TextBox1.Text = "اساسيات MYSQL"
    End Sub
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs)
        TextBox1.Text = "الداتا جريد فيو"
    End Sub
    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs)
        TextBox1.Text = "البرنامج"
    End Sub

    '---------------------- فلترة القسم حسب اختيار المجلد ----------------------'
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        ' A folder not listed here leaves the previous section items in place.
        If TextBox1.Text = "شروحات" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("البداية")
            ComboBox1.Items.Add("انواع البيانات")
        End If
        If TextBox1.Text = "قواعد البيانات" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("التعامل مع القواعد")
        End If
        If TextBox1.Text = "الجداول" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("انشاء جدول")
            ComboBox1.Items.Add("تعديل/حذف جدول")
        End If
        If TextBox1.Text = "ادراج بيانات" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("كل الاعمدة")
            ComboBox1.Items.Add("اعمدة محددة")
        End If
        If TextBox1.Text = "معاينة البيانات" Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("بيانات كل الاعمدة")
            ComboBox1.Items.Add("بيانات اعمدة محددة")
        End If
    End Sub

    '---------------------- ادراج البيانات ----------------------'
    Private Sub InsertData()
        If Not ComboBox1.Text.Trim = "" Then
            Dim MyAddress As String = "MYSQLForm1.yam"
            Dim MyWriter As New IO.StreamWriter(MyAddress, True)
            ' Each line holds five fields separated by "!": folder, section, title, code, note. A
            ' "!" in the code or note is stored as "<sep>"; one inside the other fields shifts the
            ' later fields when the line is split. Line feeds are stored as "<ss>" so each record
            ' stays on one line.
            Dim MyData As String = TextBox1.Text & "!" & ComboBox1.Text & "!" & TextBox2.Text & "!" & TextBox3.Text.Replace(ControlChars.Lf, "<ss>").Replace("!", "<sep>") & "!" & TextBox4.Text.Replace(ControlChars.Lf, "<ss>").Replace("!", "<sep>")
            MyWriter.WriteLine(MyData)
            MyWriter.Close()
            Inserted = True
        Else
            MessageBox.Show("من فضلك اختار القسم المناسب")
        End If
    End Sub

    '---------------------- التاكد من البيانات ----------------------'
    Private Sub CheckData()
        Try
            If TextBox2.Text.Trim = "" Then
                MessageBox.Show("من فضلك ادخل عنوان مناسب")
            Else
                ' An absent file is created empty, so the first record can be inserted.
                Dim MyReader As New IO.StreamReader(New IO.FileStream("MYSQLForm1.yam", IO.FileMode.OpenOrCreate))
                Dim MyLine As String = ""
                Dim MyCheck As Boolean = False
                Do
                    MyLine = MyReader.ReadLine
                    ' An empty string equals Nothing here, so a blank line ends the duplicate scan
                    ' just like the end of the file.
                    If MyLine <> Nothing Then
                        Dim MyFields() As String = MyLine.Split("!")
                        ' The title is trimmed, as edit and delete match it. A line with fewer than
                        ' three fields throws, and the Catch below shows the message.
                        If MyFields(2).Trim = TextBox2.Text.Trim Then
                            MessageBox.Show("هذا العنوان مكرر مسبقا")
                            MyCheck = True
                            Exit Do
                        End If
                    End If
                Loop Until MyLine = Nothing
                MyReader.Close()
                If MyCheck = False Then
                    InsertData()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '---------------------- تحديث البيانات ----------------------'
    Private Sub EditData()
        If Not TextBox1.Text.Trim = "" Then
            Dim MyAddress As String = "MYSQLForm1.yam"
            Dim MyData As String = TextBox1.Text & "!" & ComboBox1.Text & "!" & TextBox2.Text & "!" & TextBox3.Text.Replace(ControlChars.Lf, "<ss>").Replace("!", "<sep>") & "!" & TextBox4.Text.Replace(ControlChars.Lf, "<ss>").Replace("!", "<sep>")
            If IO.File.Exists(MyAddress) Then
                Dim MyLines() As String = IO.File.ReadAllLines(MyAddress)
                For i As Integer = 0 To MyLines.Length - 1
                    Dim MyFields() As String = MyLines(i).Split("!")
                    ' The title is the key. Every line whose trimmed title matches is replaced, so
                    ' changing the title while editing matches no line and writes nothing new.
                    If MyFields(2).Trim = TextBox2.Text.Trim Then
                        MyLines(i) = MyData
                    End If
                Next
                IO.File.WriteAllLines(MyAddress, MyLines)
            Else
                MsgBox("The File is not Found")
            End If
        End If
    End Sub

    '---------------------- مسح البيانات ----------------------'
    Private Sub DeleteData()
        If Not TextBox1.Text.Trim = "" Then
            Dim MyAddress As String = "MYSQLForm1.yam"
            ' A deleted record keeps its line with the folder only, for example "شروحات!-!-!-!-".
            ' The grid skips it because its section is "-".
            Dim MyData As String = TextBox1.Text & "!-!-!-!-"
            If IO.File.Exists(MyAddress) Then
                Dim MyLines() As String = IO.File.ReadAllLines(MyAddress)
                For i As Integer = 0 To MyLines.Length - 1
                    Dim MyFields() As String = MyLines(i).Split("!")
                    ' Deletion also matches on the trimmed title, so all records sharing that
                    ' title are marked deleted.
                    If MyFields(2).Trim = TextBox2.Text.Trim Then
                        MyLines(i) = MyData
                    End If
                Next
                IO.File.WriteAllLines(MyAddress, MyLines)
            Else
                MsgBox("The File is not Found")
            End If
        End If
    End Sub

    '---------------------- لعرض البيانات في الجدول ----------------------'
    Sub ShowdataGridView()
        DataGridView1.Rows.Clear()
        If Not IO.File.Exists("MYSQLForm1.yam") Then Exit Sub
        Using MyReader As New IO.StreamReader("MYSQLForm1.yam")
            While Not MyReader.Peek = -1
                Dim MyLine As String = MyReader.ReadLine
                Dim MyFields() As String = MyLine.Split("!")
                ' Every line needs at least five fields, or indexing MyFields throws. A blank line
                ' splits into a single field.
                If MyFields(1) <> "-" Then
                    DataGridView1.Rows.Add(MyFields(0), MyFields(1), MyFields(2), MyFields(3), MyFields(4))
                End If
            End While
        End Using
    End Sub

    '---------------------- لاختيار البيانات ----------------------'
    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        Dim MyIndex As Integer
        For i As Integer = 0 To DataGridView1.SelectedCells.Count - 1
            MyIndex = DataGridView1.SelectedCells(i).RowIndex
            If DataGridView1.Rows(MyIndex).Cells(3).Value Is Nothing Then Continue For ' Mono selects a new row before its values are set
            ' Setting the folder rebuilds ComboBox1's items, so the section has to be set after
            ' it. Setting the section can raise SelectedIndexChanged, which clears the title, code
            ' and note boxes, so those three are filled last. When several cells are selected, the
            ' last one's row wins.
            TextBox1.Text = DataGridView1.Rows(MyIndex).Cells(0).Value
            ComboBox1.Text = DataGridView1.Rows(MyIndex).Cells(1).Value
            TextBox2.Text = DataGridView1.Rows(MyIndex).Cells(2).Value
            ' Restores the line feeds and "!" that were stored as "<ss>" and "<sep>".
            TextBox3.Text = DataGridView1.Rows(MyIndex).Cells(3).Value.Replace("<ss>", ControlChars.Lf).Replace("<sep>", "!")
            TextBox4.Text = DataGridView1.Rows(MyIndex).Cells(4).Value.Replace("<ss>", ControlChars.Lf).Replace("<sep>", "!")
        Next
    End Sub

    '---------------------- الفلتر للكومبوبواكس الثاني ----------------------'
    Private Sub FilterForComboBox1()
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        If ComboBox1.Text = "" Then
            For i As Integer = 0 To DataGridView1.RowCount - 1
                DataGridView1.Rows(i).Visible = True
            Next
        Else
            Dim MySection As String = ComboBox1.Text
            For i As Integer = 0 To DataGridView1.RowCount - 1
                ' Rows whose section differs are hidden, not removed, so an empty section shows
                ' them all again.
                DataGridView1.Rows(i).Visible = (DataGridView1.Rows(i).Cells(1).Value = MySection)
            Next
        End If
    End Sub

    '---------------------- لكي يعرف القارئ كيف يتم كتابة الجمل المتقدمة ----------------------'
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs)
        VBForm2.Show()
    End Sub

    '---------------------- لكي يعرف القارئ كيف يتم كتابة الجمل المتقدمة ----------------------'
    Private Sub TextBox3_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles TextBox3.LinkClicked
        ' The link text is passed to the shell, which opens it with its default handler.
        Process.Start(e.LinkText)
    End Sub

    '---------------------- لنسخ الكود المحدد ----------------------'
    Private Sub Button6_Click(sender As Object, e As EventArgs)
        If TextBox3.SelectedText <> "" Then
            ' Clipboard.SetText throws on an empty string, so an empty selection is skipped.
            Clipboard.SetText(TextBox3.SelectedText)
        End If
    End Sub

    '---------------------- لنسخ كل الكود ----------------------'
    Private Sub Button7_Click(sender As Object, e As EventArgs)
        Clipboard.SetText(TextBox3.Text)
    End Sub

    '---------------------- لكي يعرف القارئ كيف يتم كتابة الجمل المتقدمة ----------------------'
    Private Sub TextBox4_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles TextBox4.LinkClicked
        Process.Start(e.LinkText)
    End Sub

    '---------------------- من اليمين لليسار ----------------------'
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        TextBox3.RightToLeft = RightToLeft.Yes
        ' Alignment applies to the current selection or caret paragraph, not necessarily the whole
        ' text.
        TextBox3.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    '---------------------- من اليسار لليمين ----------------------'
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        TextBox3.RightToLeft = RightToLeft.No
        TextBox3.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    '---------------------- لنسخ كل الكود ----------------------'
    Private Sub Button7_MouseHover(sender As Object, e As EventArgs) Handles Button7.MouseHover
        ToolTip1.SetToolTip(Button7, "نسخ الكل")
    End Sub

    '---------------------- لنسخ الكود المحدد ----------------------'
    Private Sub Button6_MouseHover(sender As Object, e As EventArgs) Handles Button6.MouseHover
        ToolTip1.SetToolTip(Button6, "نسخ المحدد")
    End Sub

    '---------------------- من اليمين لليسار ----------------------'
    Private Sub Button8_MouseHover(sender As Object, e As EventArgs) Handles Button8.MouseHover
        ToolTip1.SetToolTip(Button8, "اليمين لليسار")
    End Sub

    '---------------------- من اليسار لليمين ----------------------'
    Private Sub Button9_MouseHover(sender As Object, e As EventArgs) Handles Button9.MouseHover
        ToolTip1.SetToolTip(Button9, "اليسار لليمين")
    End Sub

    '---------------------- لنسخ كل الكود ----------------------'
    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        ' Clipboard.SetText rejects an empty string, so an empty box is skipped.
        If TextBox3.Text <> "" Then Clipboard.SetText(TextBox3.Text)
    End Sub

    '---------------------- لنسخ الكود المحدد ----------------------'
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        If TextBox3.SelectedText <> "" Then
            Clipboard.SetText(TextBox3.SelectedText)
        End If
    End Sub

    '---------------------- انشاء الجداول ----------------------'
    Private Sub ToolStripButton3_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        TextBox1.Text = "الجداول"
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' These two sections open their own screens instead of listing snippets; this form is only
        ' hidden.
        If ComboBox1.Text = "انشاء جدول" Then
            Me.Hide()
            MYSQLForm2.Show()
        End If
        If ComboBox1.Text = "تعديل/حذف جدول" Then
            Me.Hide()
            MYSQLForm3.Show()
        End If
        FilterForComboBox1()
    End Sub

    '---------------------- ادراج البيانات ----------------------'
    Private Sub ToolStripButton5_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        TextBox1.Text = "ادراج بيانات"
    End Sub

    '---------------------- معاينة البيانات ----------------------'
    Private Sub ToolStripButton6_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        TextBox1.Text = "معاينة البيانات"
    End Sub

    '---------------------- زرار الاضافة ----------------------'
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Reloading the grid clears and re-adds rows, which raises SelectionChanged and overwrites
        ' the folder and section boxes. They are saved first and restored afterwards, folder
        ' before section, because setting the folder clears ComboBox1's items. A refused insert
        ' changes nothing and keeps the boxes.
        Inserted = False
        CheckData()
        If Not Inserted Then Exit Sub
        Dim MyFolder As String = TextBox1.Text
        Dim MySection As String = ComboBox1.Text
        ShowdataGridView()
        TextBox1.Text = MyFolder
        ' With a DropDownList, the text only takes effect if it matches an item of the current
        ' folder. Matching "انشاء جدول" or "تعديل/حذف جدول" hides this form.
        ComboBox1.Text = MySection
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        FilterForComboBox1()
    End Sub

    '---------------------- زرار التعديل ----------------------'
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        EditData()
        Dim MyFolder As String = TextBox1.Text
        Dim MySection As String = ComboBox1.Text
        ShowdataGridView()
        TextBox1.Text = MyFolder
        ComboBox1.Text = MySection
        FilterForComboBox1()
    End Sub

    '---------------------- زرار المسح ----------------------'
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        DeleteData()
        Dim MyFolder As String = TextBox1.Text
        Dim MySection As String = ComboBox1.Text
        ShowdataGridView()
        TextBox1.Text = MyFolder
        ComboBox1.Text = MySection
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        FilterForComboBox1()
    End Sub

    '---------------------- زرار الجديد ----------------------'
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
    End Sub

    '---------------------- لعمل لينك ----------------------'
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("https://www.youtube.com/@SampleTutorials")
    End Sub

End Class
