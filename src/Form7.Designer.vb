<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CBX1 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TBX4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TBX3 = New System.Windows.Forms.TextBox()
        Me.TBX5 = New System.Windows.Forms.TextBox()
        Me.TBX1 = New System.Windows.Forms.TextBox()
        Me.TBX2 = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(607, 282)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(141, 38)
        Me.Button3.TabIndex = 123
        Me.Button3.Text = "الشروحات"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Yellow
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(102, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(346, 21)
        Me.Label7.TabIndex = 122
        Me.Label7.Text = "لمعرفة كيفية الاستخدام اضغط زر الشروحات بالاسفل "
        '
        'CBX1
        '
        Me.CBX1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBX1.FormattingEnabled = True
        Me.CBX1.Items.AddRange(New Object() {"نافذة حوارية لاختيار ملف", "نافذة حوارية لفتح ملف", "نافذة حوارية لفتح ملف اكسل و نسخ نطاق", "انشاء مجلد فى نفس مسار كتاب العمل الحالى", "انشاء مجلد فى مسار محدد", "الحصول على اسم الملف من المسار الخاص به", "التأكد من وجود ملف", "الحصول على محتويات مجلد معين"})
        Me.CBX1.Location = New System.Drawing.Point(612, 29)
        Me.CBX1.Name = "CBX1"
        Me.CBX1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CBX1.Size = New System.Drawing.Size(371, 29)
        Me.CBX1.TabIndex = 121
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(754, 282)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(47, 38)
        Me.Button2.TabIndex = 120
        Me.Button2.UseVisualStyleBackColor = False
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
        Me.TextBox7.TabIndex = 119
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(649, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 21)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "المسار المحدد"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(657, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 21)
        Me.Label4.TabIndex = 118
        Me.Label4.Text = "نوع الملف"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(868, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 21)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "ورقة العمل"
        Me.Label2.Visible = False
        '
        'TBX4
        '
        Me.TBX4.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX4.Location = New System.Drawing.Point(612, 163)
        Me.TBX4.Name = "TBX4"
        Me.TBX4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TBX4.Size = New System.Drawing.Size(178, 29)
        Me.TBX4.TabIndex = 115
        Me.TBX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(858, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 21)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "اسم المجلد"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(821, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 21)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "عنوان النافذة الحوارية"
        '
        'TBX3
        '
        Me.TBX3.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX3.Location = New System.Drawing.Point(805, 163)
        Me.TBX3.Name = "TBX3"
        Me.TBX3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TBX3.Size = New System.Drawing.Size(178, 29)
        Me.TBX3.TabIndex = 110
        Me.TBX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBX5
        '
        Me.TBX5.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX5.Location = New System.Drawing.Point(805, 231)
        Me.TBX5.Name = "TBX5"
        Me.TBX5.Size = New System.Drawing.Size(178, 29)
        Me.TBX5.TabIndex = 113
        Me.TBX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBX5.Visible = False
        '
        'TBX1
        '
        Me.TBX1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX1.Location = New System.Drawing.Point(805, 95)
        Me.TBX1.Name = "TBX1"
        Me.TBX1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TBX1.Size = New System.Drawing.Size(178, 29)
        Me.TBX1.TabIndex = 109
        Me.TBX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBX2
        '
        Me.TBX2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TBX2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBX2.FormattingEnabled = True
        Me.TBX2.Items.AddRange(New Object() {"صورة", "ملف اكسل", "ملف نصى", "ملف PDF"})
        Me.TBX2.Location = New System.Drawing.Point(612, 95)
        Me.TBX2.Name = "TBX2"
        Me.TBX2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TBX2.Size = New System.Drawing.Size(178, 29)
        Me.TBX2.TabIndex = 124
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(987, 597)
        Me.Controls.Add(Me.TBX2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CBX1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TBX4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TBX3)
        Me.Controls.Add(Me.TBX5)
        Me.Controls.Add(Me.TBX1)
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "التعامل مع الملفات"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CBX1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TBX4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TBX3 As System.Windows.Forms.TextBox
    Friend WithEvents TBX5 As System.Windows.Forms.TextBox
    Friend WithEvents TBX1 As System.Windows.Forms.TextBox
    Friend WithEvents TBX2 As System.Windows.Forms.ComboBox
End Class
