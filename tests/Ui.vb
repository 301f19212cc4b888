Imports System.IO
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a job of the program the way a user would under Mono: each job on its own UI thread (so
''' the forms' default instances are new), with the data files next to the program, which is also
''' the current folder, and with every modal box answered and its text kept.
''' </summary>
Public Module Ui
    Public ReadOnly DataFiles As String() = {"VBAForm1.yam", "VBAForm3.yam", "MYSQLForm1.yam", "MYSQLForm2.yam", "VBForm1.yam"}
    Public ReadOnly Messages As New List(Of String)
    Public SaveDialog As FileDialog
    Public SaveName As String

    Public Sub Run(job As Action)
        Dim failure As Exception = Nothing
        Messages.Clear()
        SaveDialog = Nothing
        Dim worker As New Thread(
            Sub()
                Dim answer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler answer.Tick, AddressOf AnswerDialogs
                Try
                    Directory.SetCurrentDirectory(Application.StartupPath)
                    ClearData()
                    For Each name In DataFiles
                        File.WriteAllText(name, "")
                    Next
                    answer.Start()
                    job()
                Catch ex As Exception
                    failure = ex
                Finally
                    answer.Stop()
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                    ClearData()
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    Private Sub ClearData()
        For Each name In Directory.GetFiles(".", "*.yam").Concat(Directory.GetFiles(Application.StartupPath, "*.yam"))
            File.Delete(name)
        Next
    End Sub

    ''' <summary>Answers each open message box (Yes where it asks), keeping its text, and fills in a save dialog.</summary>
    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim field = Function(name As String) f.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                Messages.Add(CStr(field("msgbox_text")))
                Dim choices = DirectCast(field("buttons"), Button()).Where(Function(b) b IsNot Nothing).ToList()
                If choices.Count = 0 Then Continue For
                choices.OrderBy(Function(b) b.DialogResult <> DialogResult.Yes).First().PerformClick()
            ElseIf f.GetType().Name = "DialogForm" AndAlso SaveDialog IsNot Nothing Then
                Dim dialog = SaveDialog
                SaveDialog = Nothing
                Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                DirectCast(field("fileNameComboBox"), ComboBox).Text = SaveName
                ' Clicked after this tick, so that a box the click opens is answered by the next ones.
                f.BeginInvoke(New Action(Sub() Click(field("openSaveButton"))))
            End If
        Next
    End Sub

    ''' <summary>Calls an item's Click handlers as a user's click does, whether or not the item is enabled.</summary>
    Public Sub Click(item As ComponentModel.Component)
        Dim owner = If(TypeOf item Is Control, GetType(Control), GetType(ToolStripItem))
        Dim key = owner.GetField("ClickEvent", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim handlers = DirectCast(GetType(ComponentModel.Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(item), ComponentModel.EventHandlerList)
        DirectCast(handlers(key), EventHandler).Invoke(item, EventArgs.Empty)
    End Sub

    ''' <summary>The titles (third column) of the grid rows that are shown.</summary>
    Public Function Shown(grid As DataGridView, Optional column As Integer = 2) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible).Select(Function(r) CStr(r.Cells(column).Value)).ToArray()
    End Function

    ''' <summary>A control or toolbar item of a form, by its designer name.</summary>
    Public Function Part(form As Form, name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>The one shown form of the named class.</summary>
    Public Function Showing(name As String) As Form
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = name AndAlso f.Visible)
    End Function

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function
End Module
