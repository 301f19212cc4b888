' Builds Visual Basic MsgBox code snippets from what the user picks and types, and shows them in
' TextBox7. Choosing a button name in ComboBox2 fills TBX5 and TBX4 with a result constant and its
' number, and writes a template that checks the result. Button2 assembles a MsgBox call from TBX1,
' TBX2, ComboBox1, ComboBox3 and TBX3. Button3 replaces the output with a fixed help message. All
' three handlers overwrite TextBox7, and each one sets its own alignment.
Imports System.ComponentModel
Imports System.Reflection

Public Class Form8
    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetIcon()
    End Sub

    Public Sub SetIcon()
        ' Takes the icon associated with the running executable's file, so this form shows the
        ' same icon as the program.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(Assembly.GetExecutingAssembly().Location)
    End Sub

    Private Sub Form8_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closing is raised before the form goes away, so Form1 (its default instance) becomes
        ' visible again as this form closes.
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Each branch needs an exact text match, so any other text leaves all three boxes unchanged.
    ''' For example, "Retry" gives vbRetry and 4, matching the MsgBoxResult values Ok=1 through
    ''' No=7.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If (Me.ComboBox2.Text = "Ok") Then
            Me.TBX5.Text = "vbOk"
            Me.TBX4.Text = "1"
            Me.TextBox7.Text = "Dim Result As String" & vbNewLine & "Result = MsgBox() 'COMPLETE HERE" & vbNewLine & "If Result = vbOk Then" & vbNewLine & "'COMPLETE HERE" & vbNewLine & "END IF"
        End If

        If (Me.ComboBox2.Text = "Cancel") Then
            Me.TBX5.Text = "vbCancel"
            Me.TBX4.Text = "2"
            Me.TextBox7.Text = "Dim Result As String" & vbNewLine & "Result = MsgBox() 'COMPLETE HERE" & vbNewLine & "If Result = vbCancel Then" & vbNewLine & "'COMPLETE HERE" & vbNewLine & "END IF"
        End If

        If (Me.ComboBox2.Text = "Abort") Then
            Me.TBX5.Text = "vbAbort"
            Me.TBX4.Text = "3"
            Me.TextBox7.Text = "Dim Result As String" & vbNewLine & "Result = MsgBox() 'COMPLETE HERE" & vbNewLine & "If Result = vbAbort Then" & vbNewLine & "'COMPLETE HERE" & vbNewLine & "END IF"
        End If

        If (Me.ComboBox2.Text = "Retry") Then
            Me.TBX5.Text = "vbRetry"
            Me.TBX4.Text = "4"
            Me.TextBox7.Text = "Dim Result As String" & vbNewLine & "Result = MsgBox() 'COMPLETE HERE" & vbNewLine & "If Result = vbRetry Then" & vbNewLine & "'COMPLETE HERE" & vbNewLine & "END IF"
        End If

        If (Me.ComboBox2.Text = "Ignore") Then
            Me.TBX5.Text = "vbIgnore"
            Me.TBX4.Text = "5"
            Me.TextBox7.Text = "Dim Result As String" & vbNewLine & "Result = MsgBox() 'COMPLETE HERE" & vbNewLine & "If Result = vbIgnore Then" & vbNewLine & "'COMPLETE HERE" & vbNewLine & "END IF"
        End If

        If (Me.ComboBox2.Text = "Yes") Then
            Me.TBX5.Text = "vbYes"
            Me.TBX4.Text = "6"
            Me.TextBox7.Text = "Dim Result As String" & vbNewLine & "Result = MsgBox() 'COMPLETE HERE" & vbNewLine & "If Result = vbYes Then" & vbNewLine & "'COMPLETE HERE" & vbNewLine & "END IF"
        End If

        If (Me.ComboBox2.Text = "No") Then
            Me.TBX5.Text = "vbNo"
            Me.TBX4.Text = "7"
            Me.TextBox7.Text = "Dim Result As String" & vbNewLine & "Result = MsgBox() 'COMPLETE HERE" & vbNewLine & "If Result = vbNo Then" & vbNewLine & "'COMPLETE HERE" & vbNewLine & "END IF"
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox7.TextAlign = HorizontalAlignment.Left
        TextBox7.Text = "MsgBox " & ControlChars.Quote & TBX1.Text & ControlChars.Quote
        ' When TBX2 is empty, vbOKOnly is used as the default; otherwise TBX2's text is inserted
        ' as it is, after a comma.
        If TBX2.Text = "" Then
            TextBox7.Text = TextBox7.Text & ",vbOKOnly"
        Else
            TextBox7.Text = TextBox7.Text & "," & TBX2.Text
        End If


        ' The ComboBox1 and ComboBox3 texts are appended with no separator, so any joining symbol
        ' must come from the selected text itself. For example, TBX1 "Hi", TBX2 empty, both combos
        ' empty and TBX3 "T" give MsgBox "Hi",vbOKOnly, "T".
        If ComboBox1.Text = "" Then
            TextBox7.Text = TextBox7.Text
        Else
            TextBox7.Text = TextBox7.Text & ComboBox1.Text
        End If

        If ComboBox3.Text = "" Then
            TextBox7.Text = TextBox7.Text
        Else
            TextBox7.Text = TextBox7.Text & ComboBox3.Text
        End If

        TextBox7.Text = TextBox7.Text & ", " & ControlChars.Quote & TBX3.Text & ControlChars.Quote
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The help text is centred, and Button2 sets the alignment back to left for generated
        ' code.
        TextBox7.TextAlign = HorizontalAlignment.Center
        TextBox7.Text = "لمشاهدة الشرح و طريقة الاستخدام من هنا" & vbNewLine & "https://videos.example/msgbox-tutorial"
    End Sub
End Class
