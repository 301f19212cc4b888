<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MYSQLForm3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MYSQLForm3))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TBX6 = New System.Windows.Forms.TextBox()
        Me.CBX1 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TBX2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TBX5 = New System.Windows.Forms.TextBox()
        Me.TBX1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TBX3 = New System.Windows.Forms.ComboBox()
        Me.TBX4 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Yellow
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(126, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(346, 21)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "لمعرفة كيفية الاستخدام اضغط زر الشروحات بالاسفل "
        '
        'TBX6
        '
        Me.TBX6.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX6.Location = New System.Drawing.Point(609, 236)
        Me.TBX6.Name = "TBX6"
        Me.TBX6.Size = New System.Drawing.Size(178, 29)
        Me.TBX6.TabIndex = 105
        Me.TBX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBX1
        '
        Me.CBX1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBX1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBX1.FormattingEnabled = True
        Me.CBX1.Items.AddRange(New Object() {"اضافة عمود فى اخر الجدول", "اضافة عمود بعد عمود معين", "تغيير نوع بيانات عمود", "تغيير اسم عمود", "حذف عمود", "تغيير اسم الجدول", "افراغ الجدول", "حذف الجدول"})
        Me.CBX1.Location = New System.Drawing.Point(609, 35)
        Me.CBX1.Name = "CBX1"
        Me.CBX1.Size = New System.Drawing.Size(371, 29)
        Me.CBX1.TabIndex = 104
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(756, 281)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 38)
        Me.Button2.TabIndex = 103
        Me.Button2.UseVisualStyleBackColor = False
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(0, 35)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox7.Size = New System.Drawing.Size(603, 562)
        Me.TextBox7.TabIndex = 102
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(657, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 21)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "اسم العمود"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(851, 213)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 21)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "عمود معين"
        '
        'TBX2
        '
        Me.TBX2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX2.Location = New System.Drawing.Point(609, 101)
        Me.TBX2.Name = "TBX2"
        Me.TBX2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TBX2.Size = New System.Drawing.Size(178, 29)
        Me.TBX2.TabIndex = 97
        Me.TBX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(857, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 21)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "اسم الجدول"
        '
        'TBX5
        '
        Me.TBX5.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX5.Location = New System.Drawing.Point(802, 237)
        Me.TBX5.Name = "TBX5"
        Me.TBX5.Size = New System.Drawing.Size(178, 29)
        Me.TBX5.TabIndex = 96
        Me.TBX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBX1
        '
        Me.TBX1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX1.Location = New System.Drawing.Point(802, 101)
        Me.TBX1.Name = "TBX1"
        Me.TBX1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TBX1.Size = New System.Drawing.Size(178, 29)
        Me.TBX1.TabIndex = 92
        Me.TBX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(660, 213)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 21)
        Me.Label8.TabIndex = 106
        Me.Label8.Text = "اسم جديد"
        '
        'TBX3
        '
        Me.TBX3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TBX3.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX3.FormattingEnabled = True
        Me.TBX3.Items.AddRange(New Object() {"INTEGER", "CHAR(size)", "VARCHAR(100)", "ENUM(val1, val2)", "FLOAT", "DOUBLE", "DATE", "DATETIME", "TIMESTAMP", "TIME"})
        Me.TBX3.Location = New System.Drawing.Point(802, 169)
        Me.TBX3.Name = "TBX3"
        Me.TBX3.Size = New System.Drawing.Size(178, 28)
        Me.TBX3.TabIndex = 111
        '
        'TBX4
        '
        Me.TBX4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TBX4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX4.FormattingEnabled = True
        Me.TBX4.Items.AddRange(New Object() {"NULL", "NOT NULL"})
        Me.TBX4.Location = New System.Drawing.Point(609, 169)
        Me.TBX4.Name = "TBX4"
        Me.TBX4.Size = New System.Drawing.Size(178, 28)
        Me.TBX4.TabIndex = 110
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(654, 145)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 21)
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "عمود فارغ"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(851, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 21)
        Me.Label9.TabIndex = 108
        Me.Label9.Text = "نوع البيانات"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(609, 325)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(380, 272)
        Me.TextBox1.TabIndex = 112
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(609, 279)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(141, 38)
        Me.Button5.TabIndex = 113
        Me.Button5.Text = "الشروحات"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'MYSQLForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(987, 597)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TBX3)
        Me.Controls.Add(Me.TBX4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TBX6)
        Me.Controls.Add(Me.CBX1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TBX2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TBX5)
        Me.Controls.Add(Me.TBX1)
        Me.Controls.Add(Me.Label8)
        Me.Name = "MYSQLForm3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعديل جدول"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TBX6 As System.Windows.Forms.TextBox
    Friend WithEvents CBX1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TBX2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TBX5 As System.Windows.Forms.TextBox
    Friend WithEvents TBX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TBX3 As Windows.Forms.ComboBox
    Friend WithEvents TBX4 As Windows.Forms.ComboBox
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label9 As Windows.Forms.Label
    Friend WithEvents TextBox1 As Windows.Forms.TextBox
    Friend WithEvents Button5 As Windows.Forms.Button
End Class
