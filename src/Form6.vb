''' <summary>
''' Turns a chosen menu option and up to five name fields into a snippet of Excel VBA code, shown in
''' TextBox7 for the user to copy. The combo box handler enables only the fields that option's
''' template uses. Button2 then splices the raw field text into the matching template. TBX1 names
''' the form or object that owns the controls, and TBX4 names an image control on it. TBX2 and TBX3
''' name value-holding controls, and TBX5 names a worksheet.
''' </summary>
Public Class Form6
    ''' <summary>
    ''' Each option sets all five fields at once. Text that matches no option leaves the previous
    ''' enabled states as they were.
    ''' </summary>
    Private Sub CBX1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBX1.SelectedIndexChanged
        If CBX1.Text = "ادخال الصورة الى قاعدة البيانات" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = True
            TBX4.Enabled = True
            TBX5.Enabled = False
        End If
        If CBX1.Text = "اظهار الصوره فى النموذج" Then
            TBX1.Enabled = True
            TBX2.Enabled = False
            TBX3.Enabled = True
            TBX4.Enabled = True
            TBX5.Enabled = False
        End If
        If CBX1.Text = "اعادة تعيين صورة" Then
            TBX1.Enabled = False
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = True
            TBX5.Enabled = False
        End If
        If CBX1.Text = "ترحيل الصورة الى ورقة العمل لطباعتها" Then
            TBX1.Enabled = False
            TBX2.Enabled = False
            TBX3.Enabled = True
            TBX4.Enabled = False
            TBX5.Enabled = True
        End If
        If CBX1.Text = "حذف كل الصور من ورقة عمل" Then
            TBX1.Enabled = False
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = True
        End If
    End Sub

    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetIcon()
        ' Preselects the first option, so Button2 has a matching template even before the user
        ' picks one.
        CBX1.Text = "ادخال الصورة الى قاعدة البيانات"
    End Sub
    Public Sub SetIcon()
        ' Uses the icon embedded in the running executable's own file.
        Icon = Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub
    ''' <summary>
    ''' Field text goes into the templates without escaping, so the generated VBA is only valid if
    ''' the fields hold valid VBA identifiers. An option that matches no template leaves TextBox7
    ''' unchanged.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox7.TextAlign = HorizontalAlignment.Left
        If CBX1.Text = "ادخال الصورة الى قاعدة البيانات" Then
            ' With TBX1 = UserForm1, TBX2 = TextBox1 holding "Ali", and a picked file "a.jpg", the
            ' macro copies the file to Images\Ali.jpg beside the workbook. It then loads the copy
            ' into the image control and stores "\Images\Ali.jpg" in the TBX3 control.
            TextBox7.Text = "Sub InsertPictureToDatabase()
On Error resume next
If " & TBX2.Text & " <> """" Then
Dim imgSourcePath As String
Dim imgDestination As String
Dim free_image As String
Dim GetImagePath As String
Dim strFolder As String
With Application.FileDialog(msoFileDialogFilePicker)
.AllowMultiSelect = False
.Filters.Add ""Images"", ""*.gif;*.jpg;*.jpeg;*.GIF;*.JPG;*.JPEG""
If.Show <> 0 Then
GetImagePath = .SelectedItems(1)
End If
End With
imgSourcePath = Trim(GetImagePath)
strFolder = ThisWorkbook.Path & Application.PathSeparator & ""Images""
If Dir(strFolder, vbDirectory) = """" Then
MkDir strFolder
End If
imgDestination = ThisWorkbook.Path & ""\Images\"" & " & TBX1.Text & "." & TBX2.Text & " & ""."" & Split(imgSourcePath, ""."")(UBound(Split(imgSourcePath, ""."")))
FileCopy imgSourcePath, imgDestination
" & TBX1.Text & "." & TBX4.Text & ".PictureSizeMode = fmPictureSizeModeStretch
" & TBX1.Text & "." & TBX4.Text & ".Picture = LoadPicture(imgDestination)
free_image = ""\Images\"" & " & TBX1.Text & "." & TBX2.Text & " & ""."" & Split(imgSourcePath, ""."")(UBound(Split(imgSourcePath, ""."")))
Me." & TBX3.Text & " = free_image
Else
MsgBox (""you must enter the name first"")
End If
End Sub"
        End If
        If CBX1.Text = "اظهار الصوره فى النموذج" Then
            ' Rebuilds the full path by prepending the workbook folder to the relative path saved
            ' by the insert macro, which already begins with a backslash.
            TextBox7.Text = "Sub ShowPictureInImageFrame()
On Error Resume Next
Dim MyUrl As String
Dim filepath As String
filepath = ActiveWorkbook.Path
MyUrl =filepath & " & TBX3.Text & ".value
" & TBX1.Text & "." & TBX4.Text & ".Picture = LoadPicture(MyUrl)
End Sub"
        End If
        If CBX1.Text = "اعادة تعيين صورة" Then
            ' Emits a single statement rather than a complete Sub.
            TextBox7.Text = "Set " & TBX4.Text & ".Picture = Nothing"
        End If
        If CBX1.Text = "ترحيل الصورة الى ورقة العمل لطباعتها" Then
            ' The picture is embedded rather than linked, at a fixed position of 500, 200 with a
            ' 100 by 100 size.
            TextBox7.Text = "Sub showImageInWorksheet()
" & TBX5.Text & ".Activate
" & TBX5.Text & ".Shapes.AddPicture Filename:=ThisWorkbook.Path & Application.PathSeparator & " & TBX3.Text & ".Value, linktofile:=msoFalse, savewithdocument:=msoCTrue, Left:=500, Top:=200, Width:=100, Height:=100
End Sub"
        End If
        If CBX1.Text = "حذف كل الصور من ورقة عمل" Then
            ' Only the loop is emitted, so the user must paste it inside a procedure.
            TextBox7.Text = "Dim pics As Object
For Each pics In " & TBX5.Text & ".Pictures
pics.Delete
Next pics"
        End If
    End Sub

    Private Sub Form6_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closing this form brings Form1 back into view.
        Form1.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Centered for the help text, whereas Button2 left-aligns its generated code.
        TextBox7.TextAlign = HorizontalAlignment.Center
        TextBox7.Text = "ادخال صورة الموظف او المنتج الى النموذج و قاعدة البيانات
https://youtu.be/example-video
تحميل ملف العمل
http://files.example/up/do.php?filename=16754188890391.xlsm

------------------------------------------

"
    End Sub
End Class
