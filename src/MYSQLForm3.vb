' Builds MySQL statement text for altering, emptying or dropping a table from the chosen operation
' and the field values, but never runs it. The CBX1 handler enables only the text boxes that the
' chosen operation's statement reads. Button2 then joins those values into TextBox7. Closing the
' form shows MYSQLForm1 again.
Imports System.ComponentModel

Public Class MYSQLForm3
    Private Sub MYSQLForm3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetIcon()
        ' Puts a hint in TextBox1 with the column clause for an automatic current timestamp, ready
        ' to paste into the type or attribute fields.
        TextBox1.Text = "فى حالة استخدام الوقت و التاريخ الحالى استخدم الكود التالى" & vbNewLine & vbNewLine & "TIMESTAMP DEFAULT CURRENT_TIMESTAMP ON UPDATE CURRENT_TIMESTAMP,"

    End Sub
    Public Sub SetIcon()
        ' Uses the icon tied to the running executable, so the form shows the same icon as the
        ' program file.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub

    Private Sub MYSQLForm3_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        ' Shows MYSQLForm1 without cancelling the close, so this form still closes.
        MYSQLForm1.Show()
    End Sub

    ''' <summary>
    ''' Enables the fields each operation's statement reads: TBX1 (table) always, TBX2 (column),
    ''' TBX3 and TBX4 (type and attributes), TBX5 (column to follow) and TBX6 (new name). The text
    ''' must match exactly; any other text leaves every field as it was.
    ''' </summary>
    Private Sub CBX1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBX1.SelectedIndexChanged
        If CBX1.Text = "اضافة عمود فى اخر الجدول" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = True
            TBX4.Enabled = True
            TBX5.Enabled = False
            TBX6.Enabled = False

        End If
        If CBX1.Text = "اضافة عمود بعد عمود معين" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = True
            TBX4.Enabled = True
            TBX5.Enabled = True
            TBX6.Enabled = False

        End If
        If CBX1.Text = "تغيير نوع بيانات عمود" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = True
            TBX4.Enabled = True
            TBX5.Enabled = False
            TBX6.Enabled = False

        End If
        If CBX1.Text = "تغيير اسم عمود" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = True
            TBX4.Enabled = True
            TBX5.Enabled = False
            TBX6.Enabled = True

        End If
        If CBX1.Text = "حذف عمود" Then
            TBX1.Enabled = True
            TBX2.Enabled = True
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
            TBX6.Enabled = False

        End If
        If CBX1.Text = "تغيير اسم الجدول" Then
            TBX1.Enabled = True
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
            TBX6.Enabled = True

        End If
        If CBX1.Text = "افراغ الجدول" Then
            TBX1.Enabled = True
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
            TBX6.Enabled = False

        End If
        If CBX1.Text = "حذف الجدول" Then
            TBX1.Enabled = True
            TBX2.Enabled = False
            TBX3.Enabled = False
            TBX4.Enabled = False
            TBX5.Enabled = False
            TBX6.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Each If matches CBX1's exact text, and no match leaves TextBox7 unchanged. For example,
    ''' table items, column price, type DECIMAL(10,2) and attributes NOT NULL give "ALTER TABLE
    ''' items", a line break, then "ADD price DECIMAL(10,2) NOT NULL;".
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If CBX1.Text = "اضافة عمود فى اخر الجدول" Then

            TextBox7.Text = "ALTER TABLE " & TBX1.Text & vbNewLine & "ADD " & TBX2.Text & " " & TBX3.Text & " " & TBX4.Text & ";"
        End If

        If CBX1.Text = "اضافة عمود بعد عمود معين" Then
            TextBox7.Text = "ALTER TABLE " & TBX1.Text & vbNewLine & "ADD " & TBX2.Text & " " & TBX3.Text & " " & TBX4.Text & vbNewLine & "AFTER " & TBX5.Text & ";"

        End If

        If CBX1.Text = "تغيير نوع بيانات عمود" Then
            TextBox7.Text = "ALTER TABLE " & TBX1.Text & vbNewLine & "MODIFY " & TBX2.Text & " " & TBX3.Text & " " & TBX4.Text & ";"

        End If
        If CBX1.Text = "تغيير اسم عمود" Then
            ' CHANGE needs the old name, then the new name, then the full column definition, so a
            ' rename also needs TBX3 and TBX4.
            TextBox7.Text = "ALTER TABLE " & TBX1.Text & vbNewLine & "CHANGE " & TBX2.Text & " " & TBX6.Text & vbNewLine & TBX3.Text & " " & TBX4.Text & ";"

        End If
        If CBX1.Text = "حذف عمود" Then
            TextBox7.Text = "ALTER TABLE " & TBX1.Text & vbNewLine & "DROP " & TBX2.Text & ";"

        End If
        If CBX1.Text = "تغيير اسم الجدول" Then
            TextBox7.Text = "ALTER TABLE " & TBX1.Text & vbNewLine & "Rename TO " & TBX6.Text & ";"

        End If
        If CBX1.Text = "افراغ الجدول" Then
            TextBox7.Text = "TRUNCATE TABLE " & TBX1.Text & ";"
        End If
        If CBX1.Text = "حذف الجدول" Then
            TextBox7.Text = "DROP TABLE " & TBX1.Text & ";"

        End If
    End Sub
    ''' <summary>
    ''' Replaces any generated statement in TextBox7 with a fixed help text.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TextBox7.Text = "طريقة انشاء جدول و عمل قاعدة بيانات المخازن" & vbNewLine & "https://youtu.be/AbCdEfGhIjK" & vbNewLine

    End Sub
End Class
