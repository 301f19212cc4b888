''' <summary>The moves between the forms: Form1's toolbar, the three libraries' menus, and closing.</summary>
Public Class NavigationTests
    <Fact>
    Public Sub Form1ToolbarOpensItsWritersAndClosingOneShowsForm1Again()
        Ui.Run(
            Sub()
                ' Form1 stays the same object across the loop, so each button is looked up and
                ' clicked on the form that must reappear.
                Dim main = VBA.My.MyProject.Forms.Form1
                main.Show()
                ' Each entry is split on its space into the toolbar item's designer name and the
                ' class of the form it should show; for example, "ToolStripButton7 Form3" clicks
                ' ToolStripButton7 and expects one visible Form3.
                For Each move In {"ToolStripButton5 Form2", "ToolStripButton7 Form3", "ToolStripButton6 Form4", "ToolStripButton11 Form5", "ToolStripButton12 Form6", "ToolStripButton8 Form7"}
                    Ui.Click(Ui.Part(main, move.Split(" "c)(0)))
                    ' Showing uses Single, so the test also fails if two visible forms of that
                    ' class are open.
                    Dim opened = Ui.Showing(move.Split(" "c)(1))
                    Assert.False(main.Visible)
                    opened.Close()
                    Assert.True(main.Visible)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub MenusMoveBetweenTheLibrariesAndClosingVBForm1OrMYSQLForm1EndsTheProgram()
        Ui.Run(
            Sub()
                Dim current As Form = VBA.My.MyProject.Forms.Form1
                current.Show()
                ' Each entry holds a menu item's name and the form it should open, looked up on
                ' the form shown at that moment; the six moves go Form1, VBForm1, Form1,
                ' MYSQLForm1, VBForm1, MYSQLForm1 and back to Form1, covering every ordered pair
                ' of the three.
                For Each move In {"كاتباكوادفيجوالبيسكToolStripMenuItem VBForm1", "كاتباكوادالاكسلToolStripMenuItem Form1", "قواعدبياناتMySqlToolStripMenuItem MYSQLForm1",
                                  "كاتباكوادفيجوالبيسكToolStripMenuItem VBForm1", "قواعدبياناتMySqlToolStripMenuItem MYSQLForm1", "كاتباكوادالاكسلToolStripMenuItem Form1"}
                    ' The form being left is kept, because current is replaced before the check
                    ' that it was hidden.
                    Dim before = current
                    Ui.Click(Ui.Part(current, move.Split(" "c)(0)))
                    current = Ui.Showing(move.Split(" "c)(1))
                    Assert.False(before.Visible)
                Next
                ' Functions delay reading the default instance until each pass, after the previous
                ' pass's closes, instead of fetching it when the array is built.
                For Each library In {Function() As Form
                                         Return VBA.My.MyProject.Forms.VBForm1
                                     End Function,
                                     Function() As Form
                                         Return VBA.My.MyProject.Forms.MYSQLForm1
                                     End Function}
                    ' Showing Form1 first means the empty OpenForms check proves that closing the
                    ' library also ended Form1, not just the library itself.
                    VBA.My.MyProject.Forms.Form1.Show()
                    library().Show()
                    library().Close()
                    Assert.Empty(Application.OpenForms)
                Next
            End Sub)
    End Sub
End Class
