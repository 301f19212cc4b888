Imports System.IO

''' <summary>VBForm1's paid writers: VBForm2 (text file) and VBForm3 (MySQL table).</summary>
Public Class VBWriterTests
    ''' <summary>Opens a writer from VBForm1's toolbar button, as the program does.</summary>
    Private Shared Function OpenFromVBForm1(Of T As Form)(button As String) As T
        ' Shows VBForm1, clicks the named toolbar button, checks that VBForm1 hid, and returns the
        ' first visible form of T, or Nothing if none opened.
        Dim library = VBA.My.MyProject.Forms.VBForm1
        library.Show()
        Ui.Click(Ui.Part(library, button))
        Assert.False(library.Visible)
        Return Ui.OpenForm(Of T)()
    End Function

    <Fact>
    Public Sub VBForm2KeepsControlsAndWritesTextFileCodeForThem()
        Ui.Run(
            Sub()
                Dim form = OpenFromVBForm1(Of VBA.VBForm2)("ToolStripButton5")
                ' The last name is a single space; the one message expected below shows that only
                ' the blank name is refused and the other three are kept.
                For Each name In {"TextBox1", "ComboBox1", "TextBox3", " "}
                    form.TextBox5.Text = name
                    Ui.Click(form.Button1)
                Next
                Assert.Equal({"من فضلك ادخل اسم الاداة"}, Ui.Messages)
                ' Selecting the third row fills TextBox5 with that row's name, as the next
                ' assertion checks, so Button4 then removes TextBox3.
                form.DataGridView1.CurrentCell = form.DataGridView1.Rows(2).Cells(0)
                Assert.Equal("TextBox3", form.TextBox5.Text)
                Ui.Click(form.Button4)
                ' The removed control stays in the file as a "-" line, so the file still has three
                ' lines while the grid shows two names.
                Assert.Equal({"TextBox1", "ComboBox1", "-"}, File.ReadAllLines("VBForm2.yam"))
                Assert.Equal({"TextBox1", "ComboBox1"}, Ui.Shown(form.DataGridView1, 0))

                ' These file and grid names are expected inside the generated code, as in the
                ' File.Exists line below.
                form.FileTBX.Text = "Data.txt" : form.GridTBX.Text = "DataGridView1"
                Ui.Click(form.Button2)
                Dim code = form.TextBox7.Text
                For Each line In {"    If File.Exists(""Data.txt"") Then",
                                  "                If myReader.ReadLine().Split(""|"")(0) = TextBox1.Text Then",
                                  "    myWriter.WriteLine(TextBox1.Text & ""|"" & ComboBox1.Text)",
                                  "                DataGridView1.Rows.Add(mySplit(0), mySplit(1))",
                                  "        ComboBox1.Text = DataGridView1.Rows(i).Cells(1).Value",
                                  "Private Sub EditData()",
                                  "            readText(k) = TextBox1.Text & ""|"" & ComboBox1.Text",
                                  "Private Sub DeleteData()",
                                  "            readText(k) = ""-|-"""}
                    ' The code is split on vbNewLine, so each expected line must match a whole
                    ' line, indentation included.
                    Assert.Contains(line, code.Split({vbNewLine}, StringSplitOptions.None))
                Next
                ' Exactly two copies of this key-matching line are required, not merely one.
                Assert.Equal(2, code.Split({vbNewLine}, StringSplitOptions.None).Count(Function(l) l = "        If readText(k).Split(""|"")(0).Trim = TextBox1.Text.Trim Then"))
                ' The removed control must not reach the generated code at all.
                Assert.DoesNotContain("TextBox3", code)

                form.Close()
                ' Closing the writer is expected to bring VBForm1 back into view.
                Assert.True(VBA.My.MyProject.Forms.VBForm1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub VBForm3KeepsPairsAndWritesParameterisedMySqlCodeForThem()
        Ui.Run(
            Sub()
                Dim form = OpenFromVBForm1(Of VBA.VBForm3)("ToolStripButton7")
                ' Each pair is split on "|" into a control name and a column name; the last has a
                ' blank control, which must be the only one refused.
                For Each pair In {"TextBox1|id", "TextBox2|name", "TextBox3|price", " |x"}
                    form.TextBox5.Text = pair.Split("|"c)(0) : form.TextBox6.Text = pair.Split("|"c)(1)
                    Ui.Click(form.Button1)
                Next
                Assert.Equal({"من فضلك ادخل اسم الاداة و العمود"}, Ui.Messages)
                form.DataGridView1.CurrentCell = form.DataGridView1.Rows(2).Cells(0)
                Assert.Equal("TextBox3 price", form.TextBox5.Text & " " & form.TextBox6.Text)
                Ui.Click(form.Button4)
                ' A removed pair is written in place as "-|-", so the file keeps three lines.
                Assert.Equal({"TextBox1|id", "TextBox2|name", "-|-"}, File.ReadAllLines("VBForm3.yam"))
                Assert.Equal({"TextBox1", "TextBox2"}, Ui.Shown(form.DataGridView1, 0))

                ' The connection string, table and grid names are expected verbatim in the
                ' generated statements checked below.
                form.ConnectionTBX.Text = "server=localhost;database=shop" : form.TableTBX.Text = "items" : form.GridTBX.Text = "DataGridView1"
                Ui.Click(form.Button2)
                Dim code = form.TextBox7.Text.Split({vbNewLine}, StringSplitOptions.None)
                For Each line In {"Imports MySql.Data.MySqlClient",
                                  "Dim connection As New MySqlConnection(""server=localhost;database=shop"")",
                                  "    Dim command As New MySqlCommand(""INSERT INTO items (id, name) VALUES (@id, @name)"", connection)",
                                  "    Dim adapter As New MySqlDataAdapter(""SELECT * FROM items"", connection)",
                                  "    DataGridView1.DataSource = table",
                                  "        TextBox2.Text = DataGridView1.Rows(i).Cells(""name"").Value.ToString()",
                                  "    Dim command As New MySqlCommand(""UPDATE items SET name = @name WHERE id = @id"", connection)",
                                  "    Dim command As New MySqlCommand(""DELETE FROM items WHERE id = @id"", connection)"}
                    Assert.Contains(line, code)
                Next
                ' The counts follow from the three commands: INSERT and UPDATE each bind @name
                ' (2), INSERT, UPDATE and DELETE each bind @id (3), and each of the three commands
                ' runs ExecuteNonQuery once (3).
                Assert.Equal(2, code.Count(Function(l) l = "    command.Parameters.AddWithValue(""@name"", TextBox2.Text)"))
                Assert.Equal(3, code.Count(Function(l) l = "    command.Parameters.AddWithValue(""@id"", TextBox1.Text)"))
                Assert.Equal(3, code.Count(Function(l) l = "    command.ExecuteNonQuery()"))
                ' No generated line may mention the removed price column.
                Assert.DoesNotContain(code, Function(l) l.Contains("price"))

                form.Close()
                Assert.True(VBA.My.MyProject.Forms.VBForm1.Visible)
            End Sub)
    End Sub
End Class
