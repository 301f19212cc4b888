Imports System.IO

Public Class VBForm1

    ' Set by InsertData once the record is written, so a refused insert keeps the boxes.

    Private Inserted As Boolean

    Private Sub VBForm1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Call this Function to Load Data

        ShowdataGridView()

        ' Display This words first When Open program

        TextBox1.Text = "المقدمة"

        ' If this selects an item, SelectedIndexChanged fires and filters the grid. That is why
        ' the grid is loaded before this point.
        ComboBox1.Text = "البداية"


        ' This Part of Code for the unregistered version

        If My.Resources.ResourceManager.GetString("String1") = "Free" Then

            ToolStripButton5.Enabled = False

            ToolStripButton7.Enabled = False

        End If


        ' This Part of Code for the registered version

        If My.Resources.ResourceManager.GetString("String1") = "Paid" Then

            ToolStripButton5.Enabled = True

            ToolStripButton7.Enabled = True

        End If

    End Sub

    Private Sub VBForm1_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' لغلق البرنامج بشكل نهائى

        RemoveHandler MyBase.Closing, AddressOf VBForm1_Closing ' Mono's Application.Exit raises Closing again
        Application.Exit()

    End Sub

    Private Sub كاتباكوادالاكسلToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles كاتباكوادالاكسلToolStripMenuItem.Click

        ' show Form1 and Hide this Form

        Form1.Show()

        Me.Hide()

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        ' وضع قيمة مناسبة للعنوان و القسم الخاص بأمر المقدمة فى البدايه

        TextBox1.Text = "المقدمة"

        ComboBox1.Text = "البداية"

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click

        ' وضع قيمة مناسبة للعنوان و القسم الخاص بأدوات التحكم فى البدايه

        TextBox1.Text = "ادوات التحكم"

        ComboBox1.Text = "خواص عامة"

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click

        ' وضع قيمة مناسبة للعنوان و القسم الخاص بالنماذج فى البدايه

        TextBox1.Text = "النماذج"

        ComboBox1.Text = "التعامل مع النماذج"

    End Sub

    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click

        ' وضع قيمة مناسبة للعنوان و القسم الخاص بالصناديق الحوارية فى البدايه

        TextBox1.Text = "الصناديق الحوارية"

        ComboBox1.Text = "صندوق الالوان"

    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click

        ' وضع قيمة مناسبة للعنوان و القسم الخاص بقواعد البيانات فى البدايه

        TextBox1.Text = "قواعد البيانات"

        ComboBox1.Text = "قاعدة بيانات داخلية"

    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click

        ' وضع قيمة مناسبة للعنوان و القسم الخاص بالداتا جريد فيو فى البدايه

        TextBox1.Text = "الداتا جريد فيو"

        ComboBox1.Text = "التعامل مع الاعمدة"

    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click

        ' وضع قيمة مناسبة للعنوان و القسم الخاص بالبرنامج فى البدايه

        TextBox1.Text = "البرنامج"

        ComboBox1.Text = "مسار مجلد البرنامج"

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        ' عند تغير المجلد فى العناوين 

        ' Clear ComboBox Items

        If TextBox1.Text = "المقدمة" Then

            ComboBox1.Items.Clear()

            ' وضع اقسام المجلد

            ComboBox1.Items.Add("البداية")

            ComboBox1.Items.Add("انواع البيانات")

            ComboBox1.Items.Add("التعامل مع المتغيرات")

            ComboBox1.Items.Add("الدالة الشرطية IF")

            ComboBox1.Items.Add("الحلقات التكرارية")

            ComboBox1.Items.Add("التعامل مع المصفوفات")


        End If

        ' Clear ComboBox Items

        If TextBox1.Text = "ادوات التحكم" Then

            ComboBox1.Items.Clear()

            ' وضع اقسام المجلد

            ComboBox1.Items.Add("خواص عامة")

            ComboBox1.Items.Add("اداة التحكم TextBox")

            ComboBox1.Items.Add("اداة التحكم RichTextBox")

            ComboBox1.Items.Add(" اداة التحكم ComboBox")

            ComboBox1.Items.Add("اداة التحكم RadioButton ")

            ComboBox1.Items.Add("اداة التحكم PictureBox ")

            ComboBox1.Items.Add("اداة التحكم DateTimePicker")

            ComboBox1.Items.Add("اداة التحكم  Timer")

            ComboBox1.Items.Add("اداة التحكم LinkLabel")

        End If

        ' Clear ComboBox Items

        If TextBox1.Text = "النماذج" Then

            ComboBox1.Items.Clear()

            ' وضع اقسام المجلد

            ComboBox1.Items.Add("التعامل مع النماذج")

            ComboBox1.Items.Add("النماذج و البانل")

            ComboBox1.Items.Add("صناديق الرسائل")

            ComboBox1.Items.Add("نموذج الدخول")

            ComboBox1.Items.Add("الاحداث فى النماذج")

        End If

        ' Clear ComboBox Items

        If TextBox1.Text = "الصناديق الحوارية" Then

            ComboBox1.Items.Clear()

            ' وضع اقسام المجلد

            ComboBox1.Items.Add("صندوق الالوان")

            ComboBox1.Items.Add("صندوق تنسيق الخطوط")

            ComboBox1.Items.Add("صندوق حوارى للمجلدات")

            ComboBox1.Items.Add("صندوق حوارى لفتح الملفات")

            ComboBox1.Items.Add("صندوق حوارى لحفظ الملفات")

        End If

        ' Clear ComboBox Items

        If TextBox1.Text = "قواعد البيانات" Then

            ComboBox1.Items.Clear()

            ' وضع اقسام المجلد

            ComboBox1.Items.Add("قاعدة بيانات داخلية")

            ComboBox1.Items.Add("قاعدة بيانات SQLite")

        End If

        ' Clear ComboBox Items

        If TextBox1.Text = "الداتا جريد فيو" Then

            ComboBox1.Items.Clear()

            ' وضع اقسام المجلد

            ComboBox1.Items.Add("التعامل مع الاعمدة")

            ComboBox1.Items.Add("التعامل مع الصفوف")

            ComboBox1.Items.Add("العمليات الحسابية")

            ComboBox1.Items.Add("طباعة الداتا جريد فيو")

            ComboBox1.Items.Add("عمود زر الحذف")

            ComboBox1.Items.Add("التعامل مع عمود التاريخ")

            ComboBox1.Items.Add("نقل البيانات الى الاكسل")

            ComboBox1.Items.Add("نقل البيانات من الاكسل")

        End If

        ' Clear ComboBox Items

        If TextBox1.Text = "البرنامج" Then

            ComboBox1.Items.Clear()

            ' وضع اقسام المجلد

            ComboBox1.Items.Add("مسار مجلد البرنامج")

            ComboBox1.Items.Add("اغلاق البرنامج")

        End If

    End Sub

    Private Sub InsertData()

        ' لاضافة بيانات جديدة

        ' check ComboBox1 not is Null

        If ComboBox1.Text.Trim = "" Then

            MessageBox.Show("من فضلك اختار القسم المناسب")

        Else

            ' To Write Data

            Dim myWriter As New StreamWriter("VBForm1.yam", True)

            ' Set Data First

            ' A "!" in the code or note is stored as "<sep>", so it does not split the record.

            Dim myLine As String = TextBox1.Text & "!" _
                & ComboBox1.Text & "!" & TextBox2.Text & "!" _
                & TextBox3.Text.Replace(vbLf, "<ss>").Replace("!", "<sep>") & "!" _
                & TextBox4.Text.Replace(vbLf, "<ss>").Replace("!", "<sep>")


            'Write Data and Add New Line

            myWriter.WriteLine(myLine)

            'Save Data to File

            myWriter.Close()

            Inserted = True


        End If

    End Sub

    Private Sub CheckData()

        Try

            ' Search the file for a row with the same title; add the data only if none is found

            If TextBox2.Text.Trim = "" Then

                MessageBox.Show("من فضلك ادخل عنوان مناسب")

            Else


                Dim myReader As StreamReader


                ' Open the File; an absent file is created empty, so the first record can be added

                myReader = New StreamReader(New FileStream("VBForm1.yam", FileMode.OpenOrCreate))


                Dim myString As String = ""

                Dim myflag As Boolean = False

                Do

                    myString = myReader.ReadLine

                    ' VB treats an empty string as equal to Nothing, so a blank line skips this
                    ' check and also ends the loop below as if the file had ended.
                    If myString <> Nothing Then

                        Dim mySplit() As String = myString.Split("!")

                        ' Titles are trimmed, as edit and delete match them. Any read or split
                        ' error goes to the Catch below, and then nothing is inserted.
                        If mySplit(2).Trim = TextBox2.Text.Trim Then

                            MessageBox.Show("هذا العنوان مكرر مسبقا")

                            myflag = True

                            Exit Do

                        End If

                    End If

                Loop Until myString = Nothing

                ' Close The File

                myReader.Close()

                '  Place to Add Data 

                If myflag = False Then

                    InsertData()

                End If


            End If


        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    Private Sub EditData()

        ' لتعديل البيانات

        If TextBox1.Text.Trim <> "" Then

            ' restorage final file path to save the file

            Dim filePath As String = "VBForm1.yam"

            ' Set Data First

            Dim myLine As String = TextBox1.Text & "!" _
                & ComboBox1.Text & "!" & TextBox2.Text & "!" _
                & TextBox3.Text.Replace(vbLf, "<ss>").Replace("!", "<sep>") & "!" _
                & TextBox4.Text.Replace(vbLf, "<ss>").Replace("!", "<sep>")

            ' check the File 

            If System.IO.File.Exists(filePath) = True Then

                ' Start ReadAllline into array

                Dim readText() As String = System.IO.File.ReadAllLines(filePath)

                For k As Integer = 0 To readText.Length - 1

                    ' change the line to allow to searchline

                    Dim mySplit() As String = readText(k).Split("!")

                    ' Every line whose trimmed title matches is replaced, so duplicate titles are
                    ' all overwritten with the same record.
                    If mySplit(2).Trim = TextBox2.Text.Trim Then


                        readText(k) = myLine

                    End If


                Next


                ' The whole file is rewritten from the array, including lines already marked as
                ' deleted.
                System.IO.File.WriteAllLines(filePath, readText)


            Else

                MsgBox("The File is not Found")


            End If


        End If


    End Sub


    Private Sub DeleteData()

        ' لحذف البيانات

        If TextBox1.Text.Trim <> "" Then

            ' restorage final file path to save the file

            Dim filePath As String = "VBForm1.yam"

            ' Set Data First

            Dim myLine As String = TextBox1.Text & "!-!-!-!-"

            ' check the File 

            If System.IO.File.Exists(filePath) = True Then

                ' Start ReadAllline into array

                Dim readText() As String = System.IO.File.ReadAllLines(filePath)

                For k As Integer = 0 To readText.Length - 1

                    ' change the line to allow to searchline

                    Dim mySplit() As String = readText(k).Split("!")

                    If mySplit(2).Trim = TextBox2.Text.Trim Then


                        readText(k) = myLine

                    End If


                Next


                System.IO.File.WriteAllLines(filePath, readText)


            Else

                MsgBox("The File is not Found")


            End If


        End If


    End Sub

    Public Sub ShowdataGridView()

        ' To Clear DataGridView1 first

        DataGridView1.Rows.Clear()

        If Not File.Exists("VBForm1.yam") Then Exit Sub

        ' تحميل البيانات التى تم تخزينها قبل ذلك 

        Using myReader As StreamReader = New StreamReader("VBForm1.yam")

            While myReader.Peek <> -1

                Dim mystring As String = myReader.ReadLine

                Dim mySplit() As String = mystring.Split("!")

                ' A section of "-" marks a deleted record, so those lines stay in the file but
                ' never reach the grid.
                If mySplit(1) <> "-" Then

                    ' Each record needs exactly five "!"-separated fields: folder, section, title,
                    ' code, note. A folder, section or title that contains "!" would shift the later
                    ' fields, and a line with fewer than five fields throws here.
                    DataGridView1.Rows.Add(mySplit(0), mySplit(1), mySplit(2), mySplit(3), mySplit(4))

                End If

            End While

        End Using


    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged

        ' to Restorage data in First Three TextBox 
        Dim i As Integer

        ' When several cells are selected, the last one processed decides what the boxes show.
        For k As Integer = 0 To DataGridView1.SelectedCells.Count - 1 Step +1
            i = DataGridView1.SelectedCells(k).RowIndex
            If DataGridView1.Rows(i).Cells(3).Value Is Nothing Then Continue For ' Mono selects a new row before its values are set
            TextBox2.Text = DataGridView1.Rows(i).Cells(2).Value
            ' Turns "<ss>" back into line breaks and "<sep>" into "!", the reverse of the
            ' replacements made on save.
            TextBox3.Text = DataGridView1.Rows(i).Cells(3).Value.Replace("<ss>", ControlChars.Lf).Replace("<sep>", "!")
            TextBox4.Text = DataGridView1.Rows(i).Cells(4).Value.Replace("<ss>", ControlChars.Lf).Replace("<sep>", "!")

        Next


    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click

        VBForm2.Show()

        Me.Hide()

    End Sub

    Private Sub TextBox3_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles TextBox3.LinkClicked

        ' فتح اللينك الموجود فى النص على المتصفح

        Call Process.Start(e.LinkText)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)

        ' لنسخ المحدد

        If TextBox3.SelectedText <> "" Then

            ' to copy selected text

            Clipboard.SetText(TextBox3.SelectedText)

        End If


    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)

        ' لنسخ الكل

        Clipboard.SetText(TextBox3.Text)


    End Sub

    Private Sub TextBox4_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles TextBox4.LinkClicked

        ' فتح اللينك الموجود فى النص على المتصفح

        Call Process.Start(e.LinkText)

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        ' لتحويل الكتابة من اليسار لليمين

        TextBox3.RightToLeft = RightToLeft.Yes

        ' SelectionAlignment applies only to the current paragraph or selection, not to the whole
        ' text.
        TextBox3.SelectionAlignment = HorizontalAlignment.Right

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        ' لتحويل الكتابة من اليمين لليسار

        TextBox3.RightToLeft = RightToLeft.No

        TextBox3.SelectionAlignment = HorizontalAlignment.Left

    End Sub

    Private Sub Button7_MouseHover(sender As Object, e As EventArgs) Handles Button7.MouseHover

        ' for ToolTip

        ToolTip1.SetToolTip(Button7, "نسخ الكل")

    End Sub

    Private Sub Button6_MouseHover(sender As Object, e As EventArgs) Handles Button6.MouseHover

        ' for ToolTip

        ToolTip1.SetToolTip(Button6, "نسخ المحدد")

    End Sub

    Private Sub Button8_MouseHover(sender As Object, e As EventArgs) Handles Button8.MouseHover

        ' for ToolTip

        ToolTip1.SetToolTip(Button8, "اليمين لليسار")

    End Sub

    Private Sub Button9_MouseHover(sender As Object, e As EventArgs) Handles Button9.MouseHover

        ' for ToolTip

        ToolTip1.SetToolTip(Button9, "اليسار لليمين")

    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click

        ' لنسخ الكل

        ' Clipboard.SetText rejects an empty string, so an empty box is skipped.

        If TextBox3.Text <> "" Then Clipboard.SetText(TextBox3.Text)

    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click

        ' لنسخ المحدد

        If TextBox3.SelectedText <> "" Then

            ' to copy selected text

            Clipboard.SetText(TextBox3.SelectedText)

        End If

    End Sub

    Private Sub قواعدبياناتMySqlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles قواعدبياناتMySqlToolStripMenuItem.Click

        ' show MYSQLForm1 and Hide this Form

        MYSQLForm1.Show()

        Me.Hide()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' to filter DataGridView by Group

        FilterForComboBox1()


    End Sub

    Private Sub FilterForComboBox1()

        ' To Clear data

        Dim search As String

        ' Both folder and section must be non-empty. Otherwise the grid is left unfiltered and an
        ' error box is shown.
        If TextBox1.Text <> "" And ComboBox1.Text <> "" Then

            ' The detail boxes are cleared before filtering so they do not keep showing a row that
            ' may now be hidden.
            TextBox2.Text = ""

            TextBox3.Text = ""

            TextBox4.Text = ""

            If ComboBox1.Text = "" Then

                For k As Integer = 0 To DataGridView1.RowCount - 1 Step +1

                    DataGridView1.Rows(k).Visible = True

                Next

            Else

                search = ComboBox1.Text

                For k As Integer = 0 To DataGridView1.RowCount - 1 Step +1

                    ' Only the section column is compared, so two folders that use the same
                    ' section name would show together.
                    DataGridView1.Rows(k).Visible = (DataGridView1.Rows(k).Cells(1).Value = search)

                Next

            End If

        Else

            MessageBox.Show("من فضلك ادخل المجلد و القسم ثم اعد تكرار التصفية", "ادخال البيانات غير مكتمل", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click

        ' show VBForm3 and Hide this Form

        VBForm3.Show()

        Me.Hide()

    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click

        ' لمسح البيانات 

        TextBox2.Text = ""

        TextBox3.Text = ""

        TextBox4.Text = ""

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click

        ' لحذف البيانات

        DeleteData()

        ' To Restorage value in TextBox1 and ComboBox1

        Dim MyTextBox1 As String = TextBox1.Text

        Dim MyComboBox1 As String = ComboBox1.Text

        ' To Reload DataGridView1

        ShowdataGridView()

        ' To Restorage value in TextBox1 and ComboBox1

        TextBox1.Text = MyTextBox1

        ComboBox1.Text = MyComboBox1

        ' To Clear data

        TextBox2.Text = ""

        TextBox3.Text = ""

        TextBox4.Text = ""

        ' To filter DataGridView by Group

        FilterForComboBox1()

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click

        ' لتعديل البيانات

        EditData()

        ' To Restorage value in TextBox1 and ComboBox1

        Dim MyTextBox1 As String = TextBox1.Text

        Dim MyComboBox1 As String = ComboBox1.Text

        ' To Reload DataGridView1

        ShowdataGridView()

        ' To Restorage value in TextBox1 and ComboBox1

        TextBox1.Text = MyTextBox1

        ComboBox1.Text = MyComboBox1


        ' To filter DataGridView by Group

        FilterForComboBox1()

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click

        ' لاضافة او مراجعة البيانات

        ' أولا سوف نقوم باعداد دالة للمراجعة هل سيتم اضافة بيانات جديدة أم يوجد بيانات مكررة

        Inserted = False

        CheckData()

        If Not Inserted Then Exit Sub

        ' To Restorage value in TextBox1 and ComboBox1

        Dim MyTextBox1 As String = TextBox1.Text

        Dim MyComboBox1 As String = ComboBox1.Text

        ' To Reload DataGridView1

        ShowdataGridView()

        ' To Restorage value in TextBox1 and ComboBox1

        TextBox1.Text = MyTextBox1

        ComboBox1.Text = MyComboBox1

        ' To Clear data

        TextBox2.Text = ""

        TextBox3.Text = ""

        TextBox4.Text = ""

        ' To filter DataGridView by Group

        FilterForComboBox1()

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)

        ' لفتح اليوتيوب الخاص بى

        Process.Start("https://www.youtube.com/@TalvaviaLorlario")

    End Sub

End Class
