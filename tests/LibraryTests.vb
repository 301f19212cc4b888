Imports System.IO

''' <summary>The three snippet libraries, Form1, VBForm1 and MYSQLForm1, each on records of its own file.</summary>
Public Class LibraryTests
    ''' <summary>
    ''' Holds one library form with its file, its field separator and the folder and section used to
    ''' filter it; Line joins folder, section, title, code and note with Sep.
    ''' </summary>
    Private Class Library
        Public Form As Form, File As String, Sep As String, Folder As String, Section As String

        Public Function Part(name As String) As Object
            Return Ui.Part(Form, name)
        End Function

        Public Function Line(section As String, title As String, code As String, note As String) As String
            Return String.Join(Sep, {Folder, section, title, code, note})
        End Function
    End Class

    ''' <summary>
    ''' Opens a library on three records (one in the section, one in another section, one deleted),
    ''' or on no file,
    ''' then picks the folder with the toolbar's second button and the section in the list.
    ''' </summary>
    Private Shared Function Open(name As String, Optional withFile As Boolean = True) As Library
        Dim library As Library
        Select Case name
            Case "Form1"
                ' Form1 separates fields with "|", while the two others use "!".
                library = New Library With {.Form = VBA.My.MyProject.Forms.Form1, .File = "VBAForm1.yam", .Sep = "|", .Folder = "اوراق العمل", .Section = "اضافة ورقة العمل"}
            Case "VBForm1"
                library = New Library With {.Form = VBA.My.MyProject.Forms.VBForm1, .File = "VBForm1.yam", .Sep = "!", .Folder = "ادوات التحكم", .Section = "اداة التحكم TextBox"}
            Case Else
                library = New Library With {.Form = VBA.My.MyProject.Forms.MYSQLForm1, .File = "MYSQLForm1.yam", .Sep = "!", .Folder = "قواعد البيانات", .Section = "التعامل مع القواعد"}
        End Select
        ' The file is removed first so that withFile:=False starts with no file at all.
        File.Delete(library.File)
        ' The three records are t1 in the section, t2 in another section and one deleted line of
        ' "-"; t1 holds the "<ss>" and "<sep>" markers.
        If withFile Then File.WriteAllLines(library.File, {library.Line(library.Section, "t1", "a<ss>b<sep>c", "n<ss>m"), library.Line("قسم اخر", "t2", "c", "d"), library.Line("-", "-", "-", "-")})
        library.Form.Show()
        ' The toolbar's second button picks the folder, which TextBox1 then shows, and the section
        ' set next filters the grid.
        Ui.Click(library.Part("ToolStripButton2"))
        library.Part("ComboBox1").Text = library.Section
        Return library
    End Function

    <Theory>
    <InlineData("Form1")>
    <InlineData("VBForm1")>
    <InlineData("MYSQLForm1")>
    Public Sub BrowseShowsTheSectionAndFillsTheBoxesFromARow(name As String)
        Ui.Run(
            Sub()
                Dim library = Open(name)
                Dim part As Func(Of String, Object) = AddressOf library.Part
                Assert.Equal(library.Folder, part("TextBox1").Text)
                Assert.Contains(library.Section, DirectCast(part("ComboBox1").Items, ComboBox.ObjectCollection).Cast(Of String)())
                ' Only t1 is shown, since t2 is in another section and the "-" line is deleted.
                Assert.Equal({"t1"}, Ui.Shown(part("DataGridView1")))
                ' Clearing the current cell first makes the next line a real change, so the boxes
                ' are filled even if row 0 was already current.
                part("DataGridView1").CurrentCell = Nothing
                part("DataGridView1").CurrentCell = part("DataGridView1").Rows(0).Cells(2)
                Assert.Equal("t1", part("TextBox2").Text)
                ' "<ss>" is shown as a line feed and "<sep>" as the separator: "a<ss>b<sep>c"
                ' becomes "a", LF, "b|c" on Form1.
                Assert.Equal("a" & vbLf & "b" & library.Sep & "c", part("TextBox3").Text)
                Assert.Equal("n" & vbLf & "m", part("TextBox4").Text)
            End Sub)
    End Sub

    <Theory>
    <InlineData("Form1")>
    <InlineData("VBForm1")>
    <InlineData("MYSQLForm1")>
    Public Sub AddEditDeleteAndClearKeepTheFile(name As String)
        Ui.Run(
            Sub()
                Dim library = Open(name)
                Dim part As Func(Of String, Object) = AddressOf library.Part
                part("TextBox2").Text = "t3"
                part("TextBox3").Text = "x" & vbLf & "y" & library.Sep
                part("TextBox4").Text = "z"
                Ui.Click(part("Button1"))
                ' On saving, the line feed and the separator in the code turn back into "<ss>" and
                ' "<sep>".
                Assert.Equal(library.Line(library.Section, "t3", "x<ss>y<sep>", "z"), File.ReadAllLines(library.File).Last())
                Assert.Equal({"t1", "t3"}, Ui.Shown(part("DataGridView1")))

                part("TextBox2").Text = "t3"
                part("TextBox3").Text = "w"
                Ui.Click(part("Button2"))
                ' The edit finds t3 by title; its note is empty, since TextBox4 was not set again
                ' after the add.
                Assert.Equal(library.Line(library.Section, "t3", "w", ""), File.ReadAllLines(library.File).Last())

                part("TextBox2").Text = "t3"
                Ui.Click(part("Button4"))
                ' Deleting keeps the folder and puts "-" in every other field of the line.
                Assert.Equal(library.Folder & library.Sep & "-" & library.Sep & "-" & library.Sep & "-" & library.Sep & "-", File.ReadAllLines(library.File).Last())
                Assert.Equal({"t1"}, Ui.Shown(part("DataGridView1")))

                part("TextBox2").Text = "t1" : part("TextBox3").Text = "c" : part("TextBox4").Text = "n"
                Ui.Click(part("Button5"))
                ' Button5 clears the title, code and note boxes.
                Assert.Equal("", part("TextBox2").Text & part("TextBox3").Text & part("TextBox4").Text)
                ' Form1 may show one earlier message; the other libraries must show none.
                Assert.Empty(Ui.Messages.Skip(If(name = "Form1", 1, 0)))
            End Sub)
    End Sub

    <Theory>
    <InlineData("Form1", True)>
    <InlineData("VBForm1", True)>
    <InlineData("MYSQLForm1", False)>
    Public Sub AddRefusesEmptyTitleDuplicateTitleAndEmptySection(name As String, emptyFilterWarns As Boolean)
        Ui.Run(
            Sub()
                Dim library = Open(name)
                Dim part As Func(Of String, Object) = AddressOf library.Part
                ' The file is saved first so that the last check can prove all three refusals
                ' leave it unchanged.
                Dim before = File.ReadAllText(library.File)
                Ui.Messages.Clear()
                part("TextBox2").Text = " "
                Ui.Click(part("Button1"))
                Assert.Contains("من فضلك ادخل عنوان مناسب", Ui.Messages)
                part("TextBox2").Text = "t1" : part("TextBox3").Text = "code"
                Ui.Click(part("Button1"))
                Assert.Contains("هذا العنوان مكرر مسبقا", Ui.Messages)
                ' A duplicate title is refused without clearing the boxes.
                Assert.Equal("t1 code", part("TextBox2").Text & " " & part("TextBox3").Text)

                Ui.Messages.Clear()
                part("ComboBox1").SelectedIndex = -1
                ' Clearing the section warns only on Form1 and VBForm1.
                Assert.Equal(emptyFilterWarns, Ui.Messages.Contains("من فضلك ادخل المجلد و القسم ثم اعد تكرار التصفية"))
                part("TextBox2").Text = "t9"
                Ui.Click(part("Button1"))
                Assert.Contains("من فضلك اختار القسم المناسب", Ui.Messages)
                ' Adding with no section is refused, and the title stays in its box.
                Assert.Equal("t9", part("TextBox2").Text)
                Assert.Equal(before, File.ReadAllText(library.File))
            End Sub)
    End Sub

    <Theory>
    <InlineData("Form1")>
    <InlineData("VBForm1")>
    <InlineData("MYSQLForm1")>
    Public Sub FirstStartWithNoFileShowsAnEmptyGridAndTheFirstAddWritesIt(name As String)
        Ui.Run(
            Sub()
                Dim library = Open(name, withFile:=False)
                Dim part As Func(Of String, Object) = AddressOf library.Part
                ' With no file the grid is empty, and the first add creates the file with one line
                ' and an empty note.
                Assert.Empty(Ui.Shown(part("DataGridView1")))
                part("TextBox2").Text = "t1" : part("TextBox3").Text = "c"
                Ui.Click(part("Button1"))
                Assert.Equal({library.Line(library.Section, "t1", "c", "")}, File.ReadAllLines(library.File))
                Assert.Equal({"t1"}, Ui.Shown(part("DataGridView1")))
            End Sub)
    End Sub

    <Theory>
    <InlineData("Form1")>
    <InlineData("VBForm1")>
    <InlineData("MYSQLForm1")>
    Public Sub CodeBoxCopiesAndTurnsDirection(name As String)
        Ui.Run(
            Sub()
                Dim part As Func(Of String, Object) = AddressOf Open(name).Part
                part("TextBox3").Text = "abc def"
                ' Button6 copies only the selection, "abc", while Button7 copies the whole box.
                part("TextBox3").Select(0, 3)
                Ui.Click(part("Button6"))
                Assert.Equal("abc", Clipboard.GetText())
                Ui.Click(part("Button7"))
                Assert.Equal("abc def", Clipboard.GetText())
                part("TextBox3").Text = ""
                ' With an empty box Button7 leaves the clipboard as it was.
                Ui.Click(part("Button7"))
                Assert.Equal("abc def", Clipboard.GetText())
                Ui.Click(part("Button8"))
                ' Button8 turns the code box right to left and right-aligned; Button9 turns it
                ' back.
                Assert.Equal(RightToLeft.Yes, part("TextBox3").RightToLeft)
                Assert.Equal(HorizontalAlignment.Right, part("TextBox3").SelectionAlignment)
                Ui.Click(part("Button9"))
                Assert.Equal(RightToLeft.No, part("TextBox3").RightToLeft)
                Assert.Equal(HorizontalAlignment.Left, part("TextBox3").SelectionAlignment)
            End Sub)
    End Sub

    <Theory>
    <InlineData("Form1", "ToolStripButton10", "صندوق الرسائل", "Form8", "صندوق المدخلات", "Form9")>
    <InlineData("MYSQLForm1", "ToolStripButton3", "انشاء جدول", "MYSQLForm2", "تعديل/حذف جدول", "MYSQLForm3")>
    Public Sub SectionsOpenTheirFormsAndClosingThemShowsTheLibraryAgain(name As String, button As String, first As String, firstForm As String, second As String, secondForm As String)
        Ui.Run(
            Sub()
                Dim library = Open(name), form = library.Form
                ' The toolbar button opens the section list, and choosing a section opens its form
                ' and hides the library.
                Ui.Click(library.Part(button))
                For Each pair In {New String() {first, firstForm}, New String() {second, secondForm}}
                    library.Part("ComboBox1").Text = pair(0)
                    Dim opened = Ui.Showing(pair(1))
                    Assert.True(opened.Visible)
                    Assert.False(form.Visible)
                    ' Closing the opened form shows the library again.
                    opened.Close()
                    Assert.True(form.Visible)
                Next
            End Sub)
    End Sub

End Class
