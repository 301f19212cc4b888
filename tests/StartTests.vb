Imports System.IO
Imports System.Reflection

Public Class StartTests
    <Fact>
    Public Sub StartOpensForm1FilteredFromItsFileAndEndsWhenItCloses()
        ' paid starts True so the final assertion fails if the tick never reaches the point where
        ' the toolbar is read.
        Dim seen As String() = Nothing, label As String = "", paid As Boolean = True, answered As Boolean
        Ui.Run(
            Sub()
                ' The test expects only the first row's title to be shown, so the loaded grid must
                ' filter these two rows rather than list both.
                File.WriteAllLines("VBAForm1.yam", {"شروحات|شروحات الاساسيات|اول|a<ss>b|n", "شروحات|شروحات النماذج|ثان|c|n"})
                ' The timer runs on the same UI thread, so it ticks only while Main pumps messages
                ' and can read Form1 after its load has ended.
                Dim look As New Windows.Forms.Timer With {.Interval = 300}
                AddHandler look.Tick,
                    Sub()
                        Dim main = Ui.OpenForm(Of VBA.Form1)()
                        ' Acts on the tick after the expiry notice was answered, once the load has ended.
                        If main Is Nothing OrElse Not answered Then answered = Ui.Messages.Count > 0 : Return
                        look.Stop()
                        seen = Ui.Shown(main.DataGridView1)
                        label = main.LinkLabel1.Text
                        paid = main.ToolStrip1.Items("ToolStripButton5").Enabled Or main.ToolStrip1.Items("ToolStripButton7").Enabled
                        main.Close()
                    End Sub
                look.Start()
                ' Main is found by reflection whatever its visibility and is called with no
                ' arguments; it returns only once the program ends, which the tick brings about by
                ' closing Form1.
                GetType(VBA.My.MyApplication).GetMethod("Main", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static).Invoke(Nothing, {New String() {}})
            End Sub)
        ' Messages(0) is the text of the first box that Ui answered.
        Assert.Contains("تم اصدار نسخة احدث", Ui.Messages(0))
        Assert.Equal({"اول"}, seen)
        Assert.Equal("النسخة الحالية : مجانية", label)
        Assert.False(paid)
    End Sub
End Class
