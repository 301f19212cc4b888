Imports System.IO

''' <summary>The code writers: each writes code text into TextBox7 from what is typed.</summary>
Public Class GeneratorTests
    ''' <summary>
    ''' Picks a task in CBX1, checks that just the listed TBX boxes are enabled, fills each enabled
    ''' text box but the kept one with its own name, and returns what Button2 writes.
    ''' </summary>
    Private Shared Function Write(form As Form, task As String, enabled As String, Optional kept As String = "") As String
        ' The task is picked before anything else because the check on enabled boxes below must
        ' see the state that this choice leaves on the form.
        Ui.Part(form, "CBX1").Text = task
        ' TBX1 to TBX8 are searched through nested containers, and numbers a form lacks are
        ' dropped, so forms with fewer boxes still pass; the order stays by number.
        Dim boxes = Enumerable.Range(1, 8).Select(Function(i) form.Controls.Find("TBX" & i, True).FirstOrDefault()).Where(Function(b) b IsNot Nothing)
        ' Substring(3) cuts the "TBX" prefix, so enabled TBX1, TBX7 and TBX8 compare as "1 7 8"
        ' against the expected list.
        Assert.Equal(enabled, String.Join(" ", boxes.Where(Function(b) b.Enabled).Select(Function(b) b.Name.Substring(3))))
        ' Each enabled text box gets its own name as its text, so an expected string such as
        ' "TBX3:TBX4" shows where each box's text lands; the kept box and any box that is not a
        ' TextBox keep what the test typed.
        For Each box In boxes.Where(Function(b) b.Enabled AndAlso TypeOf b Is TextBox AndAlso b.Name <> kept)
            box.Text = box.Name
        Next
        ' The code is read back from TextBox7 right after the click, so each call returns only
        ' what this task wrote.
        Ui.Click(Ui.Part(form, "Button2"))
        Return Ui.Part(form, "TextBox7").Text
    End Function

    ''' <summary>
    ''' vbCrLf comes first in the separators so a CRLF ending is taken whole; only lines that begin
    ''' with "Sub " are kept, which gives the macro headers in order and skips indented or Private
    ''' lines.
    ''' </summary>
    Private Shared Function Macros(code As String) As String()
        Return code.Split({vbCrLf, vbLf}, StringSplitOptions.None).Where(Function(l) l.StartsWith("Sub ")).ToArray()
    End Function

    <Fact>
    Public Sub Form2KeepsCellRowsAndWritesSavesAndLinksTheSevenMacros()
        Ui.Run(
            Sub()
                ' Started from another folder: the mapping rows are kept in the current one.
                Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "VBA.Tests")).FullName)
                ' The default form instance is used, so the rows typed here stay on the same form
                ' for every click that follows.
                Dim form = VBA.My.MyProject.Forms.Form2
                form.Show()
                ' Sheet1 is the source and Sheet2 the database; B2 and column A are the search
                ' cell and column that the expected macros use below.
                form.SheetTBX.Text = "Sheet1" : form.DatabaseTBX.Text = "Sheet2" : form.SearchCell.Text = "B2" : form.SearchColumn.Text = "A"
                ' The last row has a blank cell, so it should be refused while the three others
                ' are appended.
                For Each row In {"B2|A", "C3|B", "D4|C", " |X"}
                    form.TextBox5.Text = row.Split("|"c)(0) : form.TextBox6.Text = row.Split("|"c)(1)
                    Ui.Click(form.Button1)
                Next
                ' Only the blank-cell row is refused, so exactly one message is expected.
                Assert.Equal({"من فضلك ادخل اسم الخلية و العمود"}, Ui.Messages)
                ' Moving the current cell raises the grid's selection change, which fills TextBox5
                ' and TextBox6 from row 2, here D4 and C.
                form.DataGridView1.CurrentCell = form.DataGridView1.Rows(2).Cells(0)
                Assert.Equal("D4 C", form.TextBox5.Text & " " & form.TextBox6.Text)
                ' Button4 deletes the picked row, so the file keeps three lines with "-|-" in
                ' place of D4 and the grid then shows only B2 and C3.
                Ui.Click(form.Button4)
                Assert.Equal({"B2|A", "C3|B", "-|-"}, File.ReadAllLines("VBAForm2.yam"))
                Assert.Equal({"B2", "C3"}, Ui.Shown(form.DataGridView1, 0))

                ' The generator reads the grid, so the deleted D4 row must not reach the code, as
                ' the last check here confirms.
                Ui.Click(form.Button2)
                Dim code = form.TextBox7.Text
                Assert.Equal({"Sub CopySheet()", "Sub CopyWithoutRepeat()", "Sub SearchForRecord()", "Sub EditOneRecord()", "Sub DeleteRecord()", "Sub DeleteRecordConfirmed()", "Sub ResetSheetCells()"}, Macros(code))
                ' LastRow is found from the search column A of the database sheet, Sheet2.
                Assert.Contains("LastRow=Sheet2.Range(""A"" & Rows.Count).End(xlUp).Row", code)
                ' Row C3|B maps cell C3 of Sheet1 into column B of the new last row.
                Assert.Contains(".Range(""B"" & LastRow).Value = Sheet1.Range(""C3"").Value", code)
                Assert.Contains("Set SearchResultCell =  Sheet2.Range(""A:A"").Find(SearchCell, , xlValues, xlWhole)", code)
                ' The already-exists message sits after End With in the Else branch.
                Assert.Contains("End With" & vbNewLine & "Else" & vbNewLine & "MsgBox SearchCell & "" This Record Already Exists """, code)
                ' The reset macro clears each mapped cell, here B2.
                Assert.Contains("Sheet1.Range(""B2"") = """"", code)
                Assert.DoesNotContain("D4", code)

                Dim saved = Path.Combine(Path.GetTempPath(), "Form2Macros.bas")
                ' The file is filled first, so the exact match below proves that Button3 replaces
                ' the old text, not appends to it, and ends the code with one newline.
                File.WriteAllText(saved, "' kept" & vbLf)
                Ui.SaveDialog = form.SaveFileDialog1 : Ui.SaveName = saved
                Ui.Click(form.Button3)
                Assert.Equal(code & Environment.NewLine, File.ReadAllText(saved))
                File.Delete(saved)

                ' Button5 puts a help text into TextBox7 in place of the code.
                Ui.Click(form.Button5)
                Assert.StartsWith("شرح الترحيل المباشر من ورقة العمل", form.TextBox7.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Form3KeepsControlRowsAndWritesSavesAndLinksTheSevenMacros()
        Ui.Run(
            Sub()
                ' The file is removed so that the rows added below are the only ones, and the line
                ' counts checked after the delete are exact.
                File.Delete("VBAForm3.yam")
                Dim form = VBA.My.MyProject.Forms.Form3
                form.Show()
                ' There is no source sheet here: values come from form controls, and the search
                ' value is read from TextBox1.
                form.DatabaseTBX.Text = "Sheet2" : form.SearchCell.Text = "TextBox1" : form.SearchColumn.Text = "A"
                For Each row In {"TextBox1|A", "ComboBox1|B", "TextBox3|C", " |X"}
                    form.TextBox5.Text = row.Split("|"c)(0) : form.TextBox6.Text = row.Split("|"c)(1)
                    Ui.Click(form.Button1)
                Next
                Assert.Equal({"من فضلك ادخل اسم الخلية و العمود"}, Ui.Messages)
                form.DataGridView1.CurrentCell = form.DataGridView1.Rows(2).Cells(0)
                ' As with Form2, picking row 2 fills TextBox5 and TextBox6, here with TextBox3 and
                ' C.
                Assert.Equal("TextBox3 C", form.TextBox5.Text & " " & form.TextBox6.Text)
                Ui.Click(form.Button4)
                Assert.Equal({"TextBox1|A", "ComboBox1|B", "-|-"}, File.ReadAllLines("VBAForm3.yam"))
                Assert.Equal({"TextBox1", "ComboBox1"}, Ui.Shown(form.DataGridView1, 0))

                Ui.Click(form.Button2)
                Dim code = form.TextBox7.Text
                Assert.Equal({"Sub CopyRecord()", "Sub CopyWithoutRepeat()", "Sub SearchForRecord()", "Sub EditOneRecord()", "Sub DeleteRecord()", "Sub DeleteRecordAfterConfirmed()", "Sub ResetAllControls()"}, Macros(code))
                ' ComboBox1 is mapped to column B, so its value is written into column B of the
                ' new last row.
                Assert.Contains(".Range(""B"" & LastRow).Value = ComboBox1.Value", code)
                Assert.Contains("SearchCell = TextBox1.Value", code)
                ' On a found row each control is loaded back from its column, here ComboBox1 from
                ' column B.
                Assert.Contains("ComboBox1.Value=   Sheet2.Range(""B"" & RowNumber).Value", code)
                ' Editing writes each control back into its column of the found row, starting with
                ' the key TextBox1 into A.
                Assert.Contains("  Sheet2.Range(""A"" & RowNumber) = TextBox1.Value", code)
                ' TextBox3 was deleted, so no macro may name it.
                Assert.DoesNotContain("TextBox3", code)

                Dim saved = Path.Combine(Path.GetTempPath(), "Form3Macros.bas")
                File.WriteAllText(saved, "' kept" & vbLf)
                Ui.SaveDialog = form.SaveFileDialog1 : Ui.SaveName = saved
                Ui.Click(form.Button3)
                Assert.Equal(code & Environment.NewLine, File.ReadAllText(saved))
                File.Delete(saved)

                Ui.Click(form.Button5)
                Assert.StartsWith("شرح الترحيل من النموذج الى ورقة العمل", form.TextBox7.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Form4WritesTheFiveListBoxTasks()
        Ui.Run(
            Sub()
                ' Form4 reads VBAForm3.yam; the deleted line in the middle is skipped, so
                ' ComboBox1 gets list column 1, not 2, in the export below.
                File.WriteAllLines("VBAForm3.yam", {"TextBox1|A", "-|-", "ComboBox1|B"})
                Dim form = VBA.My.MyProject.Forms.Form4
                form.Show()
                ' TBX8 is set before the tasks that keep it, so they use "3" and not the box's
                ' name.
                form.TBX8.Text = "3"
                ' The fetch task enables boxes 1 to 6, and the list range is built from the texts
                ' of TBX3 and TBX4.
                Assert.Contains("TBX1.List = .Range(""TBX3:TBX4"" & LastRow).Value", Write(form, "جلب البيانات", "1 2 3 4 5 6"))
                Dim export = Write(form, "تصدير لصناديق النصوص", "1")
                ' The export loop starts at row 1, not 0.
                Assert.Contains("For RowNumber = 1 To TBX1.ListCount - 1" & vbCrLf, export)
                Assert.Contains("TextBox1.text = TBX1.List(RowNumber, 0)" & vbCrLf & "ComboBox1.text = TBX1.List(RowNumber, 1)" & vbCrLf & "End If", export)
                ' TBX8 is kept at "3", and the expected filter reads list column 2.
                Assert.Contains("If InStr(1, TBX1.List(i, 2), Trim(TBX7.value)) = 0 Then", Write(form, "تصفية البيانات", "1 7 8", "TBX8"))
                Assert.Contains("If TBX1.List(i, 2) = """" Then", Write(form, "اخفاء صف الخلية الفارغة", "1 8", "TBX8"))
                ' The next and previous task moves the selection by one row of TBX1.
                Assert.Contains("Me.TBX1.Selected(i + 1) = True", Write(form, "زر السابق و التالى", "1 7"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Form5WritesTheTwoLoginTasks()
        Ui.Run(
            Sub()
                Dim form = VBA.My.MyProject.Forms.Form5
                form.Show()
                ' The password kept in the code is the text of TBX4, compared with the trimmed
                ' value of TBX2.
                Assert.Contains("If Trim(TBX2.Value) <> ""TBX4"" Then", Write(form, "كلمة السر فى الكود", "1 2 3 4"))
                ' The sheet version searches the column named in TBX6 of the sheet in TBX5 for the
                ' trimmed user name in TBX1.
                Assert.Contains("Set SearchResultCell = TBX5.Range(""TBX6:TBX6"").Find(Trim(TBX1.Value), , xlValues, xlWhole)", Write(form, "كلمة السر فى ورقة العمل", "1 2 5 6"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Form6WritesTheFivePictureTasks()
        Ui.Run(
            Sub()
                Dim form = VBA.My.MyProject.Forms.Form6
                form.Show()
                ' CRLF is turned into LF so that the two-line expectation holds whichever ending
                ' the generator uses.
                Assert.Contains("TBX1.TBX4.Picture = LoadPicture(imgDestination)" & vbLf & "free_image = ""\Images\"" & TBX1.TBX2", Write(form, "ادخال الصورة الى قاعدة البيانات", "1 2 3 4").Replace(vbCrLf, vbLf))
                Assert.Contains("MyUrl =filepath & TBX3.value", Write(form, "اظهار الصوره فى النموذج", "1 3 4"))
                ' The reset task enables only TBX4 and writes a single line, so the whole output
                ' is compared.
                Assert.Equal("Set TBX4.Picture = Nothing", Write(form, "اعادة تعيين صورة", "4"))
                Assert.Contains("TBX5.Shapes.AddPicture Filename:=ThisWorkbook.Path & Application.PathSeparator & TBX3.Value", Write(form, "ترحيل الصورة الى ورقة العمل لطباعتها", "3 5"))
                Assert.Contains("For Each pics In TBX5.Pictures", Write(form, "حذف كل الصور من ورقة عمل", "5"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Form7WritesTheEightFileTasksAndRefusesAnEmptyFileType()
        Ui.Run(
            Sub()
                Dim form = VBA.My.MyProject.Forms.Form7
                form.Show()
                ' TextBox7 is set first so the next check can show that the refused task writes no
                ' dialog code into it.
                form.TextBox7.Text = "old"
                ' Write fills only text boxes, and the refusal expected next depends on TBX2 still
                ' being empty here.
                Write(form, "نافذة حوارية لاختيار ملف", "1 2")
                Assert.Equal({"يجب تحديد نوع الملف"}, Ui.Messages)
                Assert.DoesNotContain(".Show", form.TextBox7.Text)
                ' A PDF file type adds a "*.pdf" filter before the dialog is shown.
                form.TBX2.Text = "ملف PDF"
                Assert.Contains(".Filters.Add ""PDF Files"", ""*.pdf""" & vbCrLf & "If .Show <> 0 Then" & vbCrLf & "FileSourcePath = .SelectedItems(1)" & vbCrLf & "MsgBox (FileSourcePath)", Write(form, "نافذة حوارية لاختيار ملف", "1 2"))
                ' The image type gives the gif and jpg filter, and the open task follows the
                ' picked path as a hyperlink.
                form.TBX2.Text = "صورة"
                Assert.Contains("*.gif;*.jpg;*.jpeg;*.GIF;*.JPG;*.JPEG""" & vbCrLf & "If .Show <> 0 Then" & vbCrLf & "FileSourcePath = .SelectedItems(1)" & vbCrLf & "ActiveWorkbook.FollowHyperlink", Write(form, "نافذة حوارية لفتح ملف", "1 2"))
                ' The Excel task enables only TBX1 and copies A1:E20 from the first sheet of the
                ' opened book.
                Assert.Contains("Set OpenBook = Application.Workbooks.Open(FileSourcePath)" & vbCrLf & "OpenBook.Sheets(1).Range(""A1:E20"").Copy", Write(form, "نافذة حوارية لفتح ملف اكسل و نسخ نطاق", "1"))
                ' This folder is made beside the workbook, while the next task joins TBX4 and TBX3
                ' into a fixed path.
                Assert.Contains("NewFolder = ThisWorkbook.Path & Application.PathSeparator & ""TBX3""", Write(form, "انشاء مجلد فى نفس مسار كتاب العمل الحالى", "3"))
                Assert.Contains("NewFolder = ""TBX4\TBX3""", Write(form, "انشاء مجلد فى مسار محدد", "3 4"))
                Assert.Contains("FileName = Dir(""TBX4"")" & vbCrLf & "MsgBox FileName", Write(form, "الحصول على اسم الملف من المسار الخاص به", "4"))
                Assert.Contains("MsgBox ""File Doesn't Exist""", Write(form, "التأكد من وجود ملف", "4"))
                Dim folder = Write(form, "الحصول على محتويات مجلد معين", "4")
                ' The folder listing matches Excel files with any one character after ".xls".
                Assert.Contains("FileName = Dir(PathName & ""\*.xls?"")", folder)
                Assert.Contains("If (GetAttr(PathName & FileName) And vbDirectory) = vbDirectory Then", folder)
            End Sub)
    End Sub

    <Fact>
    Public Sub Form8WritesTheMsgBoxStatementAndEachReturnValueSnippet()
        Ui.Run(
            Sub()
                Dim form = VBA.My.MyProject.Forms.Form8
                form.Show()
                ' TBX2 is still empty here, and the expected buttons part is vbOKOnly.
                form.TBX1.Text = "Saved" : form.TBX3.Text = "Store"
                Ui.Click(form.Button2)
                Assert.Equal("MsgBox ""Saved"",vbOKOnly, ""Store""", form.TextBox7.Text)
                ' The button, icon and default parts are joined as they are typed, with the combo
                ' texts carrying the "+" signs.
                form.TBX2.Text = "vbYesNo" : form.ComboBox1.Text = "+vbQuestion" : form.ComboBox3.Text = "+vbDefaultButton2"
                Ui.Click(form.Button2)
                Assert.Equal("MsgBox ""Saved"",vbYesNo+vbQuestion+vbDefaultButton2, ""Store""", form.TextBox7.Text)
                ' Each entry pairs an answer with its number: "Yes 6" expects "vbYes" in TBX5, "6"
                ' in TBX4 and "If Result = vbYes Then", with no click needed.
                For Each answer In {"Ok 1", "Cancel 2", "Abort 3", "Retry 4", "Ignore 5", "Yes 6", "No 7"}
                    form.ComboBox2.Text = answer.Split(" "c)(0)
                    Assert.Equal("vb" & answer, form.TBX5.Text & " " & form.TBX4.Text)
                    Assert.Contains("If Result = vb" & answer.Split(" "c)(0) & " Then", form.TextBox7.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Form9WritesTheInputBoxForEachTypeAndTheFourSamples()
        Ui.Run(
            Sub()
                Dim form = VBA.My.MyProject.Forms.Form9
                form.Show()
                form.TBX1.Text = "Amount" : form.TBX3.Text = "Sale"
                ' Each entry holds a type, the start of its first line and its default and Type;
                ' IBNumber gives "Dim IB As Single" and Default:="0", Type:=1).
                For Each type In {"IBNumber Dim IB As Single Default:=""0"", Type:=1)", "IBString Dim IB As Variant Default:=""abc"", Type:=2)", "IBRange Dim SelectedRange As Range Default:=""A1"", Type:=8)"}
                    form.ComboBox3.Text = type.Split(" "c)(0)
                    Ui.Click(form.Button2)
                    ' The text after the first space is cut at " Default", so IBRange expects the
                    ' code to start with "Dim SelectedRange As Range".
                    Assert.StartsWith(type.Substring(type.IndexOf(" "c) + 1).Split({" Default"}, StringSplitOptions.None)(0), form.TextBox7.Text)
                    Assert.Contains("Application.InputBox(""Amount"", Title:=""Sale"", " & type.Substring(type.IndexOf("Default")), form.TextBox7.Text)
                Next
                Dim samples As New List(Of String)
                ' Every sample in ComboBox2 is written in turn, and only its first line is
                ' compared next.
                For Each sample In form.ComboBox2.Items
                    form.ComboBox2.Text = sample
                    Ui.Click(form.Button3)
                    samples.Add(form.TextBox7.Text)
                Next
                Assert.Equal({"Dim SelectedRange As Range", "Sub CountCellsByColor()", "Sub SumCellsByFontColor()", "Sub InsertRand()"}, samples.Select(Function(s) s.Split({vbNewLine}, StringSplitOptions.None)(0)))
                ' Each prompt that is cancelled is checked, and the sum keeps decimals.
                Dim cancelled = Function(name As String) "Type:=8)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If " & name & " Is Nothing Then" & vbNewLine & "MsgBox (""لم يتم ادخال الخلية "")"
                ' The two colour samples both check a cancelled cell prompt right after error
                ' handling is restored.
                Assert.Contains(cancelled("ColoredCell"), samples(1))
                Assert.Contains(cancelled("ColoredCell"), samples(2))
                Assert.Contains("Dim sumRes As Double", samples(2))
                Assert.Contains("Dim num1 As Variant" & vbNewLine & "Dim num2 As Variant", samples(3))
                ' Both number prompts in the last sample check for a Boolean, which a cancelled
                ' numeric InputBox returns.
                Assert.Contains("Type:=1)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If VarType(num1) = vbBoolean Then", samples(3))
                Assert.Contains("Type:=1)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If VarType(num2) = vbBoolean Then", samples(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub MYSQLForm2KeepsColumnRowsAndWritesCreateTable()
        Ui.Run(
            Sub()
                Dim form = VBA.My.MyProject.Forms.MYSQLForm2
                form.Show()
                ' Each row is table, column, type, null rule and extra; the items and cats tables
                ' share the column names name and old.
                For Each row In {"items|id|INTEGER|NOT NULL|AUTO_INCREMENT", "items|name|VARCHAR(100)|NULL|", "items|cat|INTEGER|NULL|", "items|old|DATE|NULL|", "cats|name|VARCHAR(100)|NULL|", "cats|old|DATE|NULL|"}
                    Dim part = row.Split("|"c)
                    form.TBX1.Text = part(0) : form.TBX2.Text = part(1) : form.TBX3.Text = part(2) : form.TBX4.Text = part(3) : form.TBX5.Text = part(4)
                    Ui.Click(form.Button1)
                Next
                ' The picked column of one table is edited, renamed too, and one is deleted: the other table's columns of the same names stay.
                form.DataGridView1.CurrentCell = form.DataGridView1.Rows(1).Cells(1)
                ' Picking row 1 fills TBX1 to TBX4 from that row's parts.
                Assert.Equal("items name VARCHAR(100) NULL", String.Join(" ", form.TBX1.Text, form.TBX2.Text, form.TBX3.Text, form.TBX4.Text))
                form.TBX2.Text = "title" : form.TBX4.Text = "NOT NULL"
                ' Button3 edits the picked row in place, renaming name to title, and leaves
                ' cats.name untouched.
                Ui.Click(form.Button3)
                form.TBX1.Text = "items" : form.TBX2.Text = "old"
                ' Deleting by table and column turns only items.old into "-|-|-|-|-", so cats.old
                ' stays.
                Ui.Click(form.Button4)
                Assert.Equal({"items|id|INTEGER|NOT NULL|AUTO_INCREMENT", "items|title|VARCHAR(100)|NOT NULL|", "items|cat|INTEGER|NULL|", "-|-|-|-|-", "cats|name|VARCHAR(100)|NULL|", "cats|old|DATE|NULL|"}, File.ReadAllLines("MYSQLForm2.yam"))

                ' TBX6 is the primary key column and TBX7 the table that a foreign key refers to.
                form.TBX6.Text = "id" : form.TBX7.Text = "cats"
                Ui.Click(form.Button2)
                ' Only items columns appear, joined by five spaces, and an empty extra still
                ' leaves "     ,"; line endings are set to CRLF on both sides, turning CR CR LF
                ' into CRLF.
                Assert.Equal("DROP TABLE IF EXISTS items;" & vbCrLf & "CREATE TABLE items (" & vbCrLf &
                             "id     INTEGER     NOT NULL     AUTO_INCREMENT," & vbCrLf & "title     VARCHAR(100)     NOT NULL     ," & vbCrLf & "cat     INTEGER     NULL     ," & vbCrLf &
                             "PRIMARY KEY(id)" & vbCrLf & ");", form.TextBox7.Text.Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf))
                ' With TBX8 set, a foreign key line goes in before the primary key, referring to
                ' the same column name in cats.
                form.TBX8.Text = "cat"
                Ui.Click(form.Button2)
                Assert.Contains("cat     INTEGER     NULL     ," & vbNewLine & "FOREIGN KEY (cat) REFERENCES cats (cat) On DELETE CASCADE," & vbNewLine & "PRIMARY KEY(id)", form.TextBox7.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MYSQLForm3WritesTheEightAlterTasks()
        Ui.Run(
            Sub()
                Dim form = VBA.My.MyProject.Forms.MYSQLForm3
                form.Show()
                ' The expected SQL keeps INTEGER and NOT NULL, so Write leaves these two boxes as
                ' they were typed.
                form.TBX3.Text = "INTEGER" : form.TBX4.Text = "NOT NULL"
                Assert.Equal("ALTER TABLE TBX1" & vbNewLine & "ADD TBX2 INTEGER NOT NULL;", Write(form, "اضافة عمود فى اخر الجدول", "1 2 3 4"))
                Assert.Equal("ALTER TABLE TBX1" & vbNewLine & "ADD TBX2 INTEGER NOT NULL" & vbNewLine & "AFTER TBX5;", Write(form, "اضافة عمود بعد عمود معين", "1 2 3 4 5"))
                Assert.Equal("ALTER TABLE TBX1" & vbNewLine & "MODIFY TBX2 INTEGER NOT NULL;", Write(form, "تغيير نوع بيانات عمود", "1 2 3 4"))
                ' The rename task puts the new name from TBX6 after the old one, then repeats the
                ' type and null rule.
                Assert.Equal("ALTER TABLE TBX1" & vbNewLine & "CHANGE TBX2 TBX6" & vbNewLine & "INTEGER NOT NULL;", Write(form, "تغيير اسم عمود", "1 2 3 4 6"))
                Assert.Equal("ALTER TABLE TBX1" & vbNewLine & "DROP TBX2;", Write(form, "حذف عمود", "1 2"))
                Assert.Equal("ALTER TABLE TBX1" & vbNewLine & "Rename TO TBX6;", Write(form, "تغيير اسم الجدول", "1 6"))
                Assert.Equal("TRUNCATE TABLE TBX1;", Write(form, "افراغ الجدول", "1"))
                Assert.Equal("DROP TABLE TBX1;", Write(form, "حذف الجدول", "1"))
            End Sub)
    End Sub
End Class
