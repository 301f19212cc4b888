Public Class Form5
    ''' <summary>
    ''' Enables only the text boxes the chosen mode's generated code reads: the first option uses
    ''' TBX3 and TBX4 as fixed expected values, and the second uses TBX5 and TBX6 to find a
    ''' worksheet and column. Any other text leaves the enabled states as they were.
    ''' </summary>
    Private Sub CBX1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBX1.SelectedIndexChanged
        If CBX1.Text = "كلمة السر فى الكود" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = True
            TBX4.Enabled = True
            TBX5.Enabled = False
            TBX6.Enabled = False
        End If


        If CBX1.Text = "كلمة السر فى ورقة العمل" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = True
            TBX6.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Shows Form1 again whenever this form closes.
    ''' </summary>
    Private Sub Form5_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Builds Excel VBA login-check source text from the field values and puts it in TextBox7. If
    ''' CBX1 matches neither option, TextBox7 keeps its previous text. Field text is inserted
    ''' verbatim, so TBX1 and TBX2 must name VBA objects that have a Value property.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Left alignment suits the generated code, while Button3 switches the box to centred text.
        TextBox7.TextAlign = HorizontalAlignment.Left

        If CBX1.Text = "كلمة السر فى الكود" Then

            ' TBX3 and TBX4 are placed inside VBA double quotes as literals, so a double quote
            ' typed into either would end the VBA string early.
            TextBox7.Text = "If Trim(" & TBX1.Text & ".Value) <> """ & TBX3.Text & """ Then" & vbNewLine &
            "MsgBox (""Wrong UserName"")" & vbNewLine &
            "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine &
            "If Trim(" & TBX2.Text & ".Value) <> """ & TBX4.Text & """ Then" & vbNewLine &
            "MsgBox (""Wrong PassWord"")" & vbNewLine &
            "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine &
            "MsgBox (""Logeed in Successfully"")"

        End If

        If CBX1.Text = "كلمة السر فى ورقة العمل" Then

            TextBox7.Text = "If Trim(" & TBX1.Text & ".Value) = """" Then" & vbNewLine &
                            "MsgBox (""UserName Box Can not be empty"")" & vbNewLine &
                            "Exit Sub" & vbNewLine & "End If" & vbNewLine &
                            vbNewLine &
                            "If Trim(" & TBX2.Text & ".Value) = """" Then" & vbNewLine &
                            "MsgBox (""Password Box Can not be empty"")" & vbNewLine &
                            "Exit Sub" & vbNewLine & "End If" & vbNewLine &
                            vbNewLine &
                            "Dim SearchResultCell As Range" & vbNewLine &
                            "Set SearchResultCell = " & TBX5.Text & ".Range(""" & TBX6.Text & ":" & TBX6.Text & """).Find(Trim(" & TBX1.Text & ".Value), , xlValues, xlWhole)" & vbNewLine &
                            vbNewLine &
                            vbNewLine &
                             "If SearchResultCell Is Nothing Then" & vbNewLine &
                            "MsgBox (""Wrong UserName"")" & vbNewLine &
                            "Exit Sub" & vbNewLine &
                            "End If" & vbNewLine &
                            vbNewLine &
                            "If Trim(SearchResultCell.Offset(0, 1).Value) <> Trim(" & TBX2.Text & ".Value) Then" & vbNewLine &
                            "MsgBox (""Wrong Password"")" & vbNewLine &
                            "Exit Sub" & vbNewLine &
                            "End If" & vbNewLine &
                            vbNewLine &
                            vbNewLine &
                            "MsgBox (""Logged in Successfully"")" & vbNewLine

        End If

    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetIcon()

        ' Presets the first mode, so Button2 produces the fixed-value code without the user
        ' choosing a mode.
        CBX1.Text = "كلمة السر فى الكود"
    End Sub

    Sub SetIcon()
        ' Uses the icon associated with the running executable file as the form icon.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' Switches to centred text and replaces any generated code with tutorial and workbook
        ' download references for both modes.
        TextBox7.TextAlign = HorizontalAlignment.Center
        TextBox7.Text = "شرح عمل نموذج دخول كلمة السر فى الكود" & vbNewLine &
        "https://tutorials.example/videos/code-login" & vbNewLine &
        "تحميل ملف العمل" & vbNewLine &
        "http://tutorials.example/files/code-login.xlsm" & vbNewLine & vbNewLine &
        "------------------------------------------" & vbNewLine & vbNewLine &
        "شرح عمل نموذج دخول كلمة السر فى الشيت" & vbNewLine &
        "http://tutorials.example/videos/sheet-login.mp4" & vbNewLine &
        "تحميل ملف العمل " & vbNewLine &
        "http://tutorials.example/files/sheet-login.xlsm" & vbNewLine & vbNewLine &
        "------------------------------------------" & vbNewLine & vbNewLine

    End Sub
End Class
