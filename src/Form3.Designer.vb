<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
Me.Button2 = New System.Windows.Forms.Button()
Me.Button4 = New System.Windows.Forms.Button()
Me.Button1 = New System.Windows.Forms.Button()
Me.Label7 = New System.Windows.Forms.Label()
Me.TextBox7 = New System.Windows.Forms.TextBox()
Me.DataGridView1 = New System.Windows.Forms.DataGridView()
Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.Label6 = New System.Windows.Forms.Label()
Me.Label4 = New System.Windows.Forms.Label()
Me.Label2 = New System.Windows.Forms.Label()
Me.TextBox6 = New System.Windows.Forms.TextBox()
Me.Label5 = New System.Windows.Forms.Label()
Me.SearchColumn = New System.Windows.Forms.TextBox()
Me.Label3 = New System.Windows.Forms.Label()
Me.TextBox5 = New System.Windows.Forms.TextBox()
Me.DatabaseTBX = New System.Windows.Forms.TextBox()
Me.SearchCell = New System.Windows.Forms.TextBox()
Me.Label1 = New System.Windows.Forms.Label()
Me.SheetTBX = New System.Windows.Forms.TextBox()
Me.Button3 = New System.Windows.Forms.Button()
Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.Button5 = New System.Windows.Forms.Button()
CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'Button2
'
Me.Button2.BackColor = System.Drawing.SystemColors.Control
Me.Button2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
Me.Button2.Location = New System.Drawing.Point(822, 213)
Me.Button2.Name = "Button2"
Me.Button2.Size = New System.Drawing.Size(47, 38)
Me.Button2.TabIndex = 43
Me.ToolTip1.SetToolTip(Me.Button2, "أظهار الكود")
Me.Button2.UseVisualStyleBackColor = False
'
'Button4
'
Me.Button4.BackColor = System.Drawing.SystemColors.Control
Me.Button4.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
Me.Button4.Location = New System.Drawing.Point(875, 213)
Me.Button4.Name = "Button4"
Me.Button4.Size = New System.Drawing.Size(47, 38)
Me.Button4.TabIndex = 42
Me.ToolTip1.SetToolTip(Me.Button4, "حذف خلية و عمود")
Me.Button4.UseVisualStyleBackColor = False
'
'Button1
'
Me.Button1.BackColor = System.Drawing.SystemColors.Control
Me.Button1.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
Me.Button1.Location = New System.Drawing.Point(928, 213)
Me.Button1.Name = "Button1"
Me.Button1.Size = New System.Drawing.Size(47, 38)
Me.Button1.TabIndex = 41
Me.ToolTip1.SetToolTip(Me.Button1, "أضافة خلية و عمود")
Me.Button1.UseVisualStyleBackColor = False
'
'Label7
'
Me.Label7.AutoSize = True
Me.Label7.BackColor = System.Drawing.Color.Yellow
Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label7.ForeColor = System.Drawing.Color.Red
Me.Label7.Location = New System.Drawing.Point(81, 5)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(369, 21)
Me.Label7.TabIndex = 40
Me.Label7.Text = "لمعرفة كيفية استخدام  الترحيل انقر زر الشروحات بالاسفل"
'
'TextBox7
'
Me.TextBox7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TextBox7.Location = New System.Drawing.Point(3, 29)
Me.TextBox7.Multiline = True
Me.TextBox7.Name = "TextBox7"
Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Both
Me.TextBox7.Size = New System.Drawing.Size(603, 562)
Me.TextBox7.TabIndex = 39
'
'DataGridView1
'
Me.DataGridView1.AllowUserToAddRows = False
Me.DataGridView1.AllowUserToDeleteRows = False
DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
Me.DataGridView1.ColumnHeadersHeight = 40
Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
Me.DataGridView1.Location = New System.Drawing.Point(612, 257)
Me.DataGridView1.Name = "DataGridView1"
Me.DataGridView1.ReadOnly = True
Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
Me.DataGridView1.RowHeadersVisible = False
Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DataGridView1.RowTemplate.Height = 30
Me.DataGridView1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
Me.DataGridView1.Size = New System.Drawing.Size(371, 334)
Me.DataGridView1.TabIndex = 38
'
'Column1
'
Me.Column1.HeaderText = "الخلية"
Me.Column1.Name = "Column1"
Me.Column1.ReadOnly = True
Me.Column1.Width = 185
'
'Column2
'
Me.Column2.HeaderText = "العمود"
Me.Column2.Name = "Column2"
Me.Column2.ReadOnly = True
Me.Column2.Width = 185
'
'Label6
'
Me.Label6.AutoSize = True
Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label6.Location = New System.Drawing.Point(675, 139)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(53, 21)
Me.Label6.TabIndex = 36
Me.Label6.Text = "العمود"
'
'Label4
'
Me.Label4.AutoSize = True
Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label4.Location = New System.Drawing.Point(657, 71)
Me.Label4.Name = "Label4"
Me.Label4.Size = New System.Drawing.Size(86, 21)
Me.Label4.TabIndex = 37
Me.Label4.Text = "عمود البحث"
'
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label2.Location = New System.Drawing.Point(612, 5)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(183, 21)
Me.Label2.TabIndex = 35
Me.Label2.Text = "اسم قاعدة البيانات البرمجى"
'
'TextBox6
'
Me.TextBox6.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TextBox6.Location = New System.Drawing.Point(612, 163)
Me.TextBox6.Name = "TextBox6"
Me.TextBox6.Size = New System.Drawing.Size(178, 29)
Me.TextBox6.TabIndex = 34
Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'Label5
'
Me.Label5.AutoSize = True
Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label5.Location = New System.Drawing.Point(836, 139)
Me.Label5.Name = "Label5"
Me.Label5.Size = New System.Drawing.Size(122, 21)
Me.Label5.TabIndex = 30
Me.Label5.Text = "صندوق النصوص"
'
'SearchColumn
'
Me.SearchColumn.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SearchColumn.Location = New System.Drawing.Point(612, 95)
Me.SearchColumn.Name = "SearchColumn"
Me.SearchColumn.Size = New System.Drawing.Size(178, 29)
Me.SearchColumn.TabIndex = 33
Me.SearchColumn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label3.Location = New System.Drawing.Point(848, 71)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(101, 21)
Me.Label3.TabIndex = 29
Me.Label3.Text = "صندوق البحث"
'
'TextBox5
'
Me.TextBox5.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TextBox5.Location = New System.Drawing.Point(805, 163)
Me.TextBox5.Name = "TextBox5"
Me.TextBox5.Size = New System.Drawing.Size(178, 29)
Me.TextBox5.TabIndex = 28
Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'DatabaseTBX
'
Me.DatabaseTBX.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.DatabaseTBX.Location = New System.Drawing.Point(612, 29)
Me.DatabaseTBX.Name = "DatabaseTBX"
Me.DatabaseTBX.Size = New System.Drawing.Size(178, 29)
Me.DatabaseTBX.TabIndex = 32
Me.DatabaseTBX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'SearchCell
'
Me.SearchCell.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SearchCell.Location = New System.Drawing.Point(805, 95)
Me.SearchCell.Name = "SearchCell"
Me.SearchCell.Size = New System.Drawing.Size(178, 29)
Me.SearchCell.TabIndex = 27
Me.SearchCell.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.Location = New System.Drawing.Point(853, 5)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(88, 21)
Me.Label1.TabIndex = 31
Me.Label1.Text = "اسم النموذج"
'
'SheetTBX
'
Me.SheetTBX.Enabled = False
Me.SheetTBX.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.SheetTBX.Location = New System.Drawing.Point(805, 29)
Me.SheetTBX.Name = "SheetTBX"
Me.SheetTBX.Size = New System.Drawing.Size(178, 29)
Me.SheetTBX.TabIndex = 26
Me.SheetTBX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
'
'Button3
'
Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
Me.Button3.Location = New System.Drawing.Point(769, 213)
Me.Button3.Name = "Button3"
Me.Button3.Size = New System.Drawing.Size(47, 38)
Me.Button3.TabIndex = 44
Me.ToolTip1.SetToolTip(Me.Button3, "تحميل الكود")
Me.Button3.UseVisualStyleBackColor = True
'
'Button5
'
Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.Button5.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button5.Location = New System.Drawing.Point(612, 212)
Me.Button5.Name = "Button5"
Me.Button5.Size = New System.Drawing.Size(141, 38)
Me.Button5.TabIndex = 61
Me.Button5.Text = "الشروحات"
Me.Button5.UseVisualStyleBackColor = False
'
'Form3
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.ClientSize = New System.Drawing.Size(987, 597)
Me.Controls.Add(Me.Button5)
Me.Controls.Add(Me.Button3)
Me.Controls.Add(Me.Button2)
Me.Controls.Add(Me.Button4)
Me.Controls.Add(Me.Button1)
Me.Controls.Add(Me.Label7)
Me.Controls.Add(Me.TextBox7)
Me.Controls.Add(Me.DataGridView1)
Me.Controls.Add(Me.Label6)
Me.Controls.Add(Me.Label4)
Me.Controls.Add(Me.Label2)
Me.Controls.Add(Me.TextBox6)
Me.Controls.Add(Me.Label5)
Me.Controls.Add(Me.SearchColumn)
Me.Controls.Add(Me.Label3)
Me.Controls.Add(Me.TextBox5)
Me.Controls.Add(Me.DatabaseTBX)
Me.Controls.Add(Me.SearchCell)
Me.Controls.Add(Me.Label1)
Me.Controls.Add(Me.SheetTBX)
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.MaximizeBox = False
Me.Name = "Form3"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "الترحيل من النموذج لورقة العمل"
CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SearchColumn As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DatabaseTBX As System.Windows.Forms.TextBox
    Friend WithEvents SearchCell As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SheetTBX As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
