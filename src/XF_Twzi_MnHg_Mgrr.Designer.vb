<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XF_Twzi_MnHg_Mgrr
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox_SAF = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ListBox_Week = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ListBox_Whdah = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ListBox_Mharh = New System.Windows.Forms.ListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Text_W1 = New System.Windows.Forms.TextBox()
        Me.Text_M1 = New System.Windows.Forms.TextBox()
        Me.Text_W2 = New System.Windows.Forms.TextBox()
        Me.Text_M2 = New System.Windows.Forms.TextBox()
        Me.Text_W3 = New System.Windows.Forms.TextBox()
        Me.Text_M3 = New System.Windows.Forms.TextBox()
        Me.Text_W4 = New System.Windows.Forms.TextBox()
        Me.Text_M4 = New System.Windows.Forms.TextBox()
        Me.Text_W5 = New System.Windows.Forms.TextBox()
        Me.Text_M5 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1053, 62)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "توزيع المنهج للمرحلة الثانوية - نظام المقررات"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(938, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "الصف"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox_SAF
        '
        Me.ComboBox_SAF.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox_SAF.FormattingEnabled = True
        Me.ComboBox_SAF.Location = New System.Drawing.Point(938, 118)
        Me.ComboBox_SAF.Name = "ComboBox_SAF"
        Me.ComboBox_SAF.Size = New System.Drawing.Size(129, 26)
        Me.ComboBox_SAF.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(787, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(143, 25)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "الاسبوع"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox_Week
        '
        Me.ListBox_Week.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox_Week.FormattingEnabled = True
        Me.ListBox_Week.ItemHeight = 18
        Me.ListBox_Week.Location = New System.Drawing.Point(787, 118)
        Me.ListBox_Week.Name = "ListBox_Week"
        Me.ListBox_Week.Size = New System.Drawing.Size(143, 238)
        Me.ListBox_Week.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(624, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(157, 25)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "الوحدة"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox_Whdah
        '
        Me.ListBox_Whdah.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox_Whdah.FormattingEnabled = True
        Me.ListBox_Whdah.ItemHeight = 18
        Me.ListBox_Whdah.Location = New System.Drawing.Point(624, 118)
        Me.ListBox_Whdah.Name = "ListBox_Whdah"
        Me.ListBox_Whdah.Size = New System.Drawing.Size(157, 238)
        Me.ListBox_Whdah.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(437, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 25)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "انقر مرتين على المهارة لإضافتها"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox_Mharh
        '
        Me.ListBox_Mharh.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox_Mharh.FormattingEnabled = True
        Me.ListBox_Mharh.ItemHeight = 18
        Me.ListBox_Mharh.Location = New System.Drawing.Point(437, 118)
        Me.ListBox_Mharh.Name = "ListBox_Mharh"
        Me.ListBox_Mharh.Size = New System.Drawing.Size(181, 238)
        Me.ListBox_Mharh.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(415, 25)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "الوحدات والدروس المسجلة للاسبوع"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Text_W1
        '
        Me.Text_W1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_W1.Location = New System.Drawing.Point(281, 118)
        Me.Text_W1.Name = "Text_W1"
        Me.Text_W1.Size = New System.Drawing.Size(150, 25)
        Me.Text_W1.TabIndex = 11
        '
        'Text_M1
        '
        Me.Text_M1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_M1.Location = New System.Drawing.Point(16, 118)
        Me.Text_M1.Multiline = True
        Me.Text_M1.Name = "Text_M1"
        Me.Text_M1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_M1.Size = New System.Drawing.Size(259, 42)
        Me.Text_M1.TabIndex = 12
        '
        'Text_W2
        '
        Me.Text_W2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_W2.Location = New System.Drawing.Point(281, 165)
        Me.Text_W2.Name = "Text_W2"
        Me.Text_W2.Size = New System.Drawing.Size(150, 25)
        Me.Text_W2.TabIndex = 13
        '
        'Text_M2
        '
        Me.Text_M2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_M2.Location = New System.Drawing.Point(16, 165)
        Me.Text_M2.Multiline = True
        Me.Text_M2.Name = "Text_M2"
        Me.Text_M2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_M2.Size = New System.Drawing.Size(259, 42)
        Me.Text_M2.TabIndex = 14
        '
        'Text_W3
        '
        Me.Text_W3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_W3.Location = New System.Drawing.Point(281, 212)
        Me.Text_W3.Name = "Text_W3"
        Me.Text_W3.Size = New System.Drawing.Size(150, 25)
        Me.Text_W3.TabIndex = 15
        '
        'Text_M3
        '
        Me.Text_M3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_M3.Location = New System.Drawing.Point(16, 212)
        Me.Text_M3.Multiline = True
        Me.Text_M3.Name = "Text_M3"
        Me.Text_M3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_M3.Size = New System.Drawing.Size(259, 42)
        Me.Text_M3.TabIndex = 16
        '
        'Text_W4
        '
        Me.Text_W4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_W4.Location = New System.Drawing.Point(281, 259)
        Me.Text_W4.Name = "Text_W4"
        Me.Text_W4.Size = New System.Drawing.Size(150, 25)
        Me.Text_W4.TabIndex = 17
        '
        'Text_M4
        '
        Me.Text_M4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_M4.Location = New System.Drawing.Point(16, 259)
        Me.Text_M4.Multiline = True
        Me.Text_M4.Name = "Text_M4"
        Me.Text_M4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_M4.Size = New System.Drawing.Size(259, 42)
        Me.Text_M4.TabIndex = 18
        '
        'Text_W5
        '
        Me.Text_W5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_W5.Location = New System.Drawing.Point(281, 306)
        Me.Text_W5.Name = "Text_W5"
        Me.Text_W5.Size = New System.Drawing.Size(150, 25)
        Me.Text_W5.TabIndex = 19
        '
        'Text_M5
        '
        Me.Text_M5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_M5.Location = New System.Drawing.Point(16, 306)
        Me.Text_M5.Multiline = True
        Me.Text_M5.Name = "Text_M5"
        Me.Text_M5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_M5.Size = New System.Drawing.Size(259, 42)
        Me.Text_M5.TabIndex = 20
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.Location = New System.Drawing.Point(665, 365)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(112, 29)
        Me.Button6.TabIndex = 21
        Me.Button6.Text = "حفظ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Red
        Me.Button5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button5.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button5.Location = New System.Drawing.Point(547, 365)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(112, 29)
        Me.Button5.TabIndex = 22
        Me.Button5.Text = "حذف"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(21, 405)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1046, 185)
        Me.DataGridView1.TabIndex = 23
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(473, 636)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(134, 29)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "طباعة التوزيع"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(13, 76)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(193, 29)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "تعديل التاريخ"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(221, 76)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(193, 29)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "توزيع التواريخ على الاسابيع "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePicker2.Location = New System.Drawing.Point(22, 44)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(193, 26)
        Me.DateTimePicker2.TabIndex = 27
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(193, 26)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "تاريخ يوم الخميس من الاسبوع الأول"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.DateTimePicker1.Location = New System.Drawing.Point(221, 41)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(193, 26)
        Me.DateTimePicker1.TabIndex = 29
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(221, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(193, 26)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "تاريخ يوم الأحد من الاسبوع الأول"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(631, 597)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(431, 115)
        Me.Panel1.TabIndex = 31
        '
        'XF_Twzi_MnHg_Mgrr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1077, 721)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox_SAF)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ListBox_Week)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ListBox_Whdah)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox_Mharh)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Text_W1)
        Me.Controls.Add(Me.Text_M1)
        Me.Controls.Add(Me.Text_W2)
        Me.Controls.Add(Me.Text_M2)
        Me.Controls.Add(Me.Text_W3)
        Me.Controls.Add(Me.Text_M3)
        Me.Controls.Add(Me.Text_W4)
        Me.Controls.Add(Me.Text_M4)
        Me.Controls.Add(Me.Text_W5)
        Me.Controls.Add(Me.Text_M5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "XF_Twzi_MnHg_Mgrr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "توزيع المنهج"
        Me.Panel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBox_SAF As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents ListBox_Week As ListBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ListBox_Whdah As ListBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ListBox_Mharh As ListBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Text_W1 As TextBox
    Friend WithEvents Text_M1 As TextBox
    Friend WithEvents Text_W2 As TextBox
    Friend WithEvents Text_M2 As TextBox
    Friend WithEvents Text_W3 As TextBox
    Friend WithEvents Text_M3 As TextBox
    Friend WithEvents Text_W4 As TextBox
    Friend WithEvents Text_M4 As TextBox
    Friend WithEvents Text_W5 As TextBox
    Friend WithEvents Text_M5 As TextBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents Panel1 As Panel
End Class
