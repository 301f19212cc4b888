''' <summary>
''' Turns choices on this form into ready-to-paste Excel VBA snippets shown in TextBox7. Picking an
''' entry in CBX1 enables only the input boxes (TBX1 to TBX4) that the matching snippet reads.
''' Button2 then builds the snippet for the current CBX1 text by splicing those box values into
''' fixed VBA lines. Button3 swaps in fixed centered text instead. Closing the form brings Form1
''' back into view.
''' </summary>
Public Class Form7

    ''' <summary>
    ''' Every branch sets all five boxes, so no enable state is left over from an earlier choice.
    ''' Matching is by exact CBX1 text: if the text matches no branch, the boxes keep their current
    ''' states. TBX5 is disabled in every branch.
    ''' </summary>
    Private Sub CBX1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBX1.SelectedIndexChanged
        If CBX1.Text = "نافذة حوارية لاختيار ملف" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
        End If
        If CBX1.Text = "نافذة حوارية لفتح ملف" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
        End If
        If CBX1.Text = "نافذة حوارية لفتح ملف اكسل و نسخ نطاق" Then
            TBX1.Enabled = True
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
        End If
        If CBX1.Text = "انشاء مجلد فى نفس مسار كتاب العمل الحالى" Then
            TBX1.Enabled = False
            TBX2.Enabled = False
            TBX3.Enabled = True
            TBX4.Enabled = False
            TBX5.Enabled = False
        End If
        If CBX1.Text = "انشاء مجلد فى مسار محدد" Then
            TBX1.Enabled = False
            TBX2.Enabled = False
            TBX3.Enabled = True
            TBX4.Enabled = True
            TBX5.Enabled = False
        End If
        If CBX1.Text = "الحصول على اسم الملف من المسار الخاص به" Then
            TBX1.Enabled = False
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = True
            TBX5.Enabled = False
        End If
        If CBX1.Text = "التأكد من وجود ملف" Then
            TBX1.Enabled = False
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = True
            TBX5.Enabled = False
        End If
        If CBX1.Text = "الحصول على محتويات مجلد معين" Then
            TBX1.Enabled = False
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = True
            TBX5.Enabled = False
        End If
    End Sub
  
    ''' <summary>
    ''' ExtractAssociatedIcon reads the icon from the running executable's file, so this form shows
    ''' the same icon as the program file.
    ''' </summary>
    Public Sub SetIcon()
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Sub
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetIcon()
        ' This default text matches the first branch of CBX1_SelectedIndexChanged and the first
        ' snippet in Button2_Click, so the form opens with the file-picker option.
        CBX1.Text = "نافذة حوارية لاختيار ملف"
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Generated code is left-aligned; Button3_Click switches the same box to centered text.
        TextBox7.TextAlign = HorizontalAlignment.Left
        If CBX1.Text = "نافذة حوارية لاختيار ملف" Then
            TextBox7.Text = "Dim FileSourcePath As String" & vbNewLine _
         & "With Application.FileDialog(msoFileDialogFilePicker)" & vbNewLine _
         & ".AllowMultiSelect = False" & vbNewLine _
         & ".Title = """ & TBX1.Text & """" & vbNewLine
            ' An empty file type shows a message and exits, but TextBox7 already holds the header
            ' lines written above. A type that matches none of the four cases adds no filter line
            ' and still gets the rest of the snippet.
            Select Case TBX2.Text
                Case ""
                    MsgBox("يجب تحديد نوع الملف")
                    Exit Sub
                Case "صورة"
                    TextBox7.Text = TextBox7.Text & ".Filters.Add ""Images"", ""*.gif;*.jpg;*.jpeg;*.GIF;*.JPG;*.JPEG""" & vbNewLine
                Case "ملف اكسل"
                    TextBox7.Text = TextBox7.Text & ".Filters.Add ""Excel Files"", ""*.xls;*.xlsm;*.xlsx""" & vbNewLine
                Case "ملف نصى"
                    TextBox7.Text = TextBox7.Text & ".Filters.Add ""Text Files"", ""*.txt""" & vbNewLine
                Case "ملف PDF"
                    TextBox7.Text = TextBox7.Text & ".Filters.Add ""PDF Files"", ""*.pdf""" & vbNewLine
            End Select
            ' In VBA, FileDialog.Show returns a nonzero value when the user picks a file.
            ' SelectedItems is 1-based, so item 1 is the only pick, because multi-select is off.
            TextBox7.Text = TextBox7.Text & "If .Show <> 0 Then" & vbNewLine _
           & "FileSourcePath = .SelectedItems(1)" & vbNewLine _
           & "MsgBox (FileSourcePath)" & vbNewLine _
           & "Else" & vbNewLine _
           & "MsgBox (""No File Detected "")" & vbNewLine _
           & "Exit Sub" & vbNewLine _
           & "End If" & vbNewLine _
           & "End With"
        End If
        ' This snippet matches the one above except that the chosen file is opened through
        ' FollowHyperlink instead of being shown in a message box.
        If CBX1.Text = "نافذة حوارية لفتح ملف" Then
            TextBox7.Text = "Dim FileSourcePath As String" & vbNewLine _
         & "With Application.FileDialog(msoFileDialogFilePicker)" & vbNewLine _
         & ".AllowMultiSelect = False" & vbNewLine _
         & ".Title = """ & TBX1.Text & """" & vbNewLine
            Select Case TBX2.Text
                Case ""
                    MsgBox("يجب تحديد نوع الملف")
                    Exit Sub
                Case "صورة"
                    TextBox7.Text = TextBox7.Text & ".Filters.Add ""Images"", ""*.gif;*.jpg;*.jpeg;*.GIF;*.JPG;*.JPEG""" & vbNewLine
                Case "ملف اكسل"
                    TextBox7.Text = TextBox7.Text & ".Filters.Add ""Excel Files"", ""*.xls;*.xlsm;*.xlsx""" & vbNewLine
                Case "ملف نصى"
                    TextBox7.Text = TextBox7.Text & ".Filters.Add ""Text Files"", ""*.txt""" & vbNewLine
                Case "ملف PDF"
                    TextBox7.Text = TextBox7.Text & ".Filters.Add ""PDF Files"", ""*.pdf""" & vbNewLine
            End Select
            TextBox7.Text = TextBox7.Text & "If .Show <> 0 Then" & vbNewLine _
           & "FileSourcePath = .SelectedItems(1)" & vbNewLine _
           & "ActiveWorkbook.FollowHyperlink FileSourcePath" & vbNewLine _
           & "Else" & vbNewLine _
           & "MsgBox (""No File Detected "")" & vbNewLine _
           & "Exit Sub" & vbNewLine _
           & "End If" & vbNewLine _
           & "End With"
        End If
        ' TBX2 is not read here, because the Excel filter is fixed. The snippet copies A1:E20 of
        ' the opened book's first sheet and pastes values only, starting at A10 of Sheet1. It then
        ' closes the book with False, so that book is not saved.
        If CBX1.Text = "نافذة حوارية لفتح ملف اكسل و نسخ نطاق" Then
            TextBox7.Text = "Dim FileSourcePath As String" & vbNewLine _
         & "Dim OpenBook as Workbook" & vbNewLine _
         & "With Application.FileDialog(msoFileDialogFilePicker)" & vbNewLine _
         & ".AllowMultiSelect = False" & vbNewLine _
         & ".Title = """ & TBX1.Text & """" & vbNewLine
            TextBox7.Text = TextBox7.Text & ".Filters.Add ""Excel Files"", ""*.xls;*.xlsm;*.xlsx""" & vbNewLine
            TextBox7.Text = TextBox7.Text & "If .Show <> 0 Then" & vbNewLine _
           & "FileSourcePath = .SelectedItems(1)" & vbNewLine _
           & "Set OpenBook = Application.Workbooks.Open(FileSourcePath)" & vbNewLine _
           & "OpenBook.Sheets(1).Range(""A1:E20"").Copy" & vbNewLine _
           & "Sheet1.Range(""A10"").PasteSpecial xlPasteValues" & vbNewLine _
           & "OpenBook.Close False" & vbNewLine _
           & "Else" & vbNewLine _
           & "MsgBox (""No File Detected "")" & vbNewLine _
           & "Exit Sub" & vbNewLine _
           & "End If" & vbNewLine _
           & "End With"
        End If
        ' Dir with vbDirectory returns an empty string when the folder is absent, so MkDir runs
        ' only for a new folder. For example, a workbook in C:\Data with TBX3 set to Reports gives
        ' C:\Data\Reports.
        If CBX1.Text = "انشاء مجلد فى نفس مسار كتاب العمل الحالى" Then
            TextBox7.Text = "Dim NewFolder As String" & vbNewLine _
            & "NewFolder = ThisWorkbook.Path & Application.PathSeparator & """ & TBX3.Text & """" & vbNewLine _
            & "If Dir(NewFolder, vbDirectory) = """" Then" & vbNewLine _
            & "MkDir NewFolder" & vbNewLine _
            & "End If"
        End If
        ' The path is TBX4, then a backslash, then TBX3. For example, D:\Work and Out give
        ' D:\Work\Out. If TBX4 already ends in a backslash, the result holds two in a row.
        If CBX1.Text = "انشاء مجلد فى مسار محدد" Then
            TextBox7.Text = "Dim NewFolder As String" & vbNewLine _
            & "NewFolder = """ & TBX4.Text & "\" & TBX3.Text & """" & vbNewLine _
            & "If Dir(NewFolder, vbDirectory) = """" Then" & vbNewLine _
            & "MkDir NewFolder" & vbNewLine _
            & "End If"
        End If
        ' Given a full file path, Dir returns just the file name part when the file exists and an
        ' empty string when it does not.
        If CBX1.Text = "الحصول على اسم الملف من المسار الخاص به" Then
            TextBox7.Text = "Dim FileName As String" & vbNewLine _
            & "FileName = Dir(""" & TBX4.Text & """)" & vbNewLine _
           & "MsgBox FileName" & vbNewLine
        End If
        ' This uses the same Dir call as above; its empty result selects the not-found message.
        If CBX1.Text = "التأكد من وجود ملف" Then
            TextBox7.Text = "Dim FileName As String" & vbNewLine _
            & "FileName = Dir(""" & TBX4.Text & """)" & vbNewLine _
           & "If FileName <> """" Then" & vbNewLine _
           & "MsgBox FileName" & vbNewLine _
           & "Else" & vbNewLine _
           & "MsgBox ""File Doesn't Exist""" & vbNewLine _
           & "End IF"
        End If
        ' Four snippets are emitted, each under an Arabic heading line. In each loop, the first
        ' Dir call takes the path and later Dir() calls without arguments return the next match,
        ' until an empty string ends the loop. Chr(34) & Chr(34) yields the same pair of quotes
        ' that """"" yields in the later loops.
        If CBX1.Text = "الحصول على محتويات مجلد معين" Then
            TextBox7.Text = "الحصول على اسماء كل الملفات و المجلدات بداخل مجلد معين" & vbNewLine _
          & "Dim FileName As String" & vbNewLine _
          & "FileName = Dir(""" & TBX4.Text & """, vbDirectory)" & vbNewLine _
          & "Do While FileName <> " _
          & Chr(34) & Chr(34) & vbNewLine _
          & "Debug.Print FileName" & vbNewLine _
         & "FileName = Dir()" & vbNewLine _
         & "Loop" & vbNewLine & vbNewLine _
            & "الحصول على اسماء كل الملفات بداخل مجلد معين" & vbNewLine _
           & "Dim FileName As String" & vbNewLine _
           & "FileName = Dir(""" & TBX4.Text & """)" & vbNewLine _
          & "Do While FileName <> " _
          & Chr(34) & Chr(34) & vbNewLine _
           & "Debug.Print FileName" & vbNewLine _
          & "FileName = Dir()" & vbNewLine _
          & "Loop" & vbNewLine & vbNewLine _
            & "الحصول على اسماء كل المجلدات بداخل مجلد معين" & vbNewLine _
            & "Dim FileName As String" & vbNewLine _
             & "Dim PathName As String" & vbNewLine _
             & "PathName = """ & TBX4.Text & """" & vbNewLine _
             & "FileName = Dir(PathName, vbDirectory)" & vbNewLine _
             & "Do While FileName <> """"" & vbNewLine _
             & "If (GetAttr(PathName & FileName) And vbDirectory) = vbDirectory Then" & vbNewLine _
              & "Debug.Print FileName" & vbNewLine _
              & "End If" & vbNewLine _
              & "FileName = Dir()" & vbNewLine _
              & "Loop" & vbNewLine & vbNewLine _
              & "الحصول على اسماء كل ملفات الاكسل بداخل مجلد معين" & vbNewLine _
              & "Dim FileName As String" & vbNewLine _
              & "Dim PathName As String" & vbNewLine _
              & "PathName = """ & TBX4.Text & """" & vbNewLine _
              & "FileName = Dir(PathName & ""\" & "*.xls?" & Chr(34) & ")" & vbNewLine _
              & "Do While FileName <> """"" & vbNewLine _
              & "Debug.Print FileName" & vbNewLine _
              & "FileName = Dir()" & vbNewLine _
              & "Loop"
        End If
        
    End Sub

    ''' <summary>
    ''' This replaces the whole TextBox7 content with fixed centered text and ignores CBX1 and all
    ''' the input boxes.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TextBox7.TextAlign = HorizontalAlignment.Center

        TextBox7.Text = "ادخال صورة الموظف او المنتج الى النموذج و قاعدة البيانات" & vbNewLine _
        & "https://youtu.be/AbCdEfGhIjK" & vbNewLine _
        & "تحميل ملف العمل" & vbNewLine _
      & "http://downloads.example/up/do.php?filename=16754188890391.xlsm" & vbNewLine & vbNewLine _
        & "------------------------------------------" & vbNewLine & vbNewLine

    End Sub

    ''' <summary>
    ''' This handles the older Closing event and shows Form1 again whenever this form closes.
    ''' </summary>
    Private Sub Form7_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Form1.Show()

    End Sub
End Class
