' Builds Excel VBA snippets around Application.InputBox and shows them in TextBox7 for the user to
' copy. ComboBox3 picks one of three InputBox kinds (number, range, string). Its selection handler
' pre-fills a matching default in TextBox1, and Button2 splices the prompt, title and default text
' into the snippet. ComboBox2 picks one of four fixed macros that Button3 writes out whole.
' Button1 swaps the output for a centered help message, and closing this form shows Form1 again.
Imports System.ComponentModel

Public Class Form9
   
    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetIcon()
    End Sub

    Sub SetIcon()
        ' ExtractAssociatedIcon reads the icon embedded in the running executable's file, so this
        ' form shows the same icon as the program file.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub

    Private Sub Form9_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Closing is not cancelled, so this form still closes while the main form is shown again.
        Form1.Show()

    End Sub

    ''' <summary>
    ''' Each If compares the combo text exactly, so text that matches none of the three options
    ''' leaves TextBox7 unchanged. The text of TBX1, TBX3 and TextBox1 goes in verbatim between the
    ''' doubled quotes, which become single quotes in the VBA literal.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Resets the alignment because Button1 centers the same box.
        TextBox7.TextAlign = HorizontalAlignment.Left

        If ComboBox3.Text = "IBNumber" Then
            ' With Type:=1 Excel accepts only a number, and the generated code stores it in a
            ' Single.
            TextBox7.Text = "Dim IB As Single" & vbNewLine & "On Error Resume Next" & vbNewLine & "IB = Application.InputBox(""" & TBX1.Text & """, Title:=""" & TBX3.Text & """, Default:=""" & TextBox1.Text & """, Type:=1)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "MsgBox(IB)"
        End If

        If ComboBox3.Text = "IBRange" Then
            ' With Type:=8 the InputBox returns a Range, so the snippet needs Set. When the user
            ' cancels, that assignment fails under Resume Next and leaves SelectedRange as
            ' Nothing, which the following If catches.
            TextBox7.Text = "Dim SelectedRange As Range" & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "Set SelectedRange = Application.InputBox(""" & TBX1.Text & """, Title:=""" & TBX3.Text & """, Default:=""" & TextBox1.Text & """, Type:=8)" & vbNewLine & "On Error GoTo 0" & vbNewLine & vbNewLine & "If SelectedRange Is Nothing Then" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "MsgBox(SelectedRange.Address)"
        End If

        If ComboBox3.Text = "IBString" Then
            ' The snippet stores the Type:=2 result in a Variant so it can hold either the text or
            ' the Boolean False that a cancelled InputBox returns. It exits on an empty answer and
            ' on False before showing the result.
            TextBox7.Text = "Dim IB As Variant" & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "IB = Application.InputBox(""" & TBX1.Text & """, Title:=""" & TBX3.Text & """, Default:=""" & TextBox1.Text & """, Type:=2)" & vbNewLine & "On Error GoTo 0" & vbNewLine & vbNewLine & "If IB = """" Then" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "If IB = False Then" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "MsgBox(IB)"
        End If

    End Sub

    ''' <summary>
    ''' Keeps the default value valid for the chosen InputBox type. For example, picking IBRange
    ''' puts A1 in TextBox1, so Button2 emits Default:="A1" with Type:=8.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text = "IBNumber" Then
            TextBox1.Text = "0"
        End If

        If ComboBox3.Text = "IBString" Then
            TextBox1.Text = "abc"
        End If

        If ComboBox3.Text = "IBRange" Then
            TextBox1.Text = "A1"
        End If
    End Sub

    ''' <summary>
    ''' The four options are matched by their exact visible labels, so changing a ComboBox2 item
    ''' requires changing the matching string here.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TextBox7.TextAlign = HorizontalAlignment.Left

        If ComboBox2.Text = "الحصول على نطاق و ورقة العمل الخاصة به" Then
            ' The snippet joins the sheet name and address of the chosen range. For example, cells
            ' A1:B2 on Sheet1 give Sheet1!$A$1:$B$2.
            TextBox7.Text = "Dim SelectedRange As Range" & vbNewLine & "Dim myRef As String" & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "Set SelectedRange = Application.InputBox(""Please enter Range"", Title:=""Required Range"", Type:=8)" & vbNewLine & "On Error GoTo 0" & vbNewLine & vbNewLine & "If SelectedRange Is Nothing Then" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "With SelectedRange" & vbNewLine & "    myRef = .Worksheet.Name & ""!"" & .Address" & vbNewLine & "End With" & vbNewLine & vbNewLine & "MsgBox (myRef)"
        End If

        If ComboBox2.Text = "عدد الخلايا ذات الخلفية الملونة بلون محدد" Then
            ' The macro asks for a range and then a reference cell. It counts the cells whose
            ' Interior.Color equals the first reference cell's color and writes the count into the
            ' current Selection. For example, 3 matching cells out of 10 put 3 there.
            TextBox7.Text = "Sub CountCellsByColor()" & vbNewLine & "'عدد الخلايا ذات الخلفية المحددة" & vbNewLine & "Dim ColoredCell As Range" & vbNewLine & "Dim SelectedRange As Range" & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "Set SelectedRange = Application.InputBox(""من فضلك ادخل النطاق"", Title:=""النطاق المطلوب"", Type:=8)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If SelectedRange Is Nothing Then" & vbNewLine & "MsgBox (""لم يتم ادخال نطاق "")" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "Set ColoredCell = Application.InputBox(""من فضلك ادخل الخلية الملونة"", Title:=""الخلية الملونة"", Type:=8)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If ColoredCell Is Nothing Then" & vbNewLine & "MsgBox (""لم يتم ادخال الخلية "")" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "  Dim cellCurrent As Range" & vbNewLine & "  Dim cntRes As Long" & vbNewLine & " Application.Volatile" & vbNewLine & "  cntRes = 0" & vbNewLine & "  " & vbNewLine & "  For Each cellCurrent In SelectedRange" & vbNewLine & "    If ColoredCell.Cells(1, 1).Interior.Color = cellCurrent.Interior.Color Then" & vbNewLine & "      cntRes = cntRes + 1" & vbNewLine & "    End If" & vbNewLine & "  Next cellCurrent" & vbNewLine & "  " & vbNewLine & " Selection.Value = cntRes" & vbNewLine & "End Sub"
        End If

        If ComboBox2.Text = "مجموع الخلايا ذات النص الملون بلون محدد" Then
            ' Same flow as the count macro, but it compares Font.Color. It accumulates by calling
            ' WorksheetFunction.Sum(cellCurrent, sumRes), which adds the cell to the running total
            ' on each match.
            TextBox7.Text = "Sub SumCellsByFontColor()" & vbNewLine & "'مجموع الخلايا ذات اللون المحدد للخط" & vbNewLine & vbNewLine & "Dim ColoredCell As Range" & vbNewLine & "Dim SelectedRange As Range" & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "Set SelectedRange = Application.InputBox(""من فضلك ادخل النطاق"", Title:=""النطاق المطلوب"", Type:=8)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If SelectedRange Is Nothing Then" & vbNewLine & "MsgBox (""لم يتم ادخال نطاق "")" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "Set ColoredCell = Application.InputBox(""من فضلك ادخل الخلية الملونة"", Title:=""الخلية الملونة"", Type:=8)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If ColoredCell Is Nothing Then" & vbNewLine & "MsgBox (""لم يتم ادخال الخلية "")" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "  Dim cellCurrent As Range" & vbNewLine & "  Dim sumRes As Double" & vbNewLine & " Application.Volatile" & vbNewLine & "  sumRes = 0" & vbNewLine & "  " & vbNewLine & "  For Each cellCurrent In SelectedRange" & vbNewLine & "    If ColoredCell.Cells(1, 1).Font.Color = cellCurrent.Font.Color Then" & vbNewLine & "      sumRes = WorksheetFunction.Sum(cellCurrent, sumRes)" & vbNewLine & "    End If" & vbNewLine & "  Next cellCurrent" & vbNewLine & "  " & vbNewLine & " Selection.Value = sumRes" & vbNewLine & "End Sub"
        End If

        If ComboBox2.Text = "ادخال رقم عشوائى فى النطاق المحدد" Then
            ' The macro asks for a range, then a minimum and a maximum with Type:=1. A cancelled
            ' number box returns a Boolean, which the VarType check uses to stop. Each cell then
            ' gets RandBetween(num1, num2); for example, 1 and 6 fill the cells with whole numbers
            ' from 1 to 6.
            TextBox7.Text = "Sub InsertRand()" & vbNewLine & "' ادخال رقم عشوائى لنطاق محدد" & vbNewLine & vbNewLine & "Dim num1 As Variant" & vbNewLine & "Dim num2 As Variant" & vbNewLine & "Dim SelectedRange As Range" & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "Set SelectedRange = Application.InputBox(""من فضلك ادخل النطاق"", Title:=""النطاق المطلوب"", Type:=8)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If SelectedRange Is Nothing Then" & vbNewLine & "MsgBox (""لم يتم ادخال نطاق "")" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "num1 = Application.InputBox(""من فضلك ادخل الحد الادنى"", Title:=""الحد الادنى"", Type:=1)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If VarType(num1) = vbBoolean Then" & vbNewLine & "MsgBox (""لم يتم ادخال الحد الادنى "")" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & vbNewLine & "On Error Resume Next" & vbNewLine & "num2 = Application.InputBox(""من فضلك ادخل الحد الاقصى"", Title:=""الحد الاقصى"", Type:=1)" & vbNewLine & "On Error GoTo 0" & vbNewLine & "If VarType(num2) = vbBoolean Then" & vbNewLine & "MsgBox (""لم يتم ادخال الحد الاقصى "")" & vbNewLine & "Exit Sub" & vbNewLine & "End If" & vbNewLine & vbNewLine & "  Dim cellCurrent As Range" & vbNewLine & " Application.Volatile" & vbNewLine & vbNewLine & "  For Each cellCurrent In SelectedRange" & vbNewLine & "      cellCurrent.Value = WorksheetFunction.RandBetween(num1, num2)" & vbNewLine & "  Next cellCurrent" & vbNewLine & "  " & vbNewLine & vbNewLine & "End Sub"
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Centers the box so the two-line help message reads as a notice rather than code; the
        ' generator buttons set it back to left.
        TextBox7.TextAlign = HorizontalAlignment.Center
        TextBox7.Text = "لمشاهدة الشرح و طريقة الاستخدام من هنا" & vbNewLine & "https://tutorials.example/inputbox"
    End Sub
End Class
