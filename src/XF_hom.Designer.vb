<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XF_hom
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
        Me.TextWzarh = New System.Windows.Forms.TextBox()
        Me.TextJehah = New System.Windows.Forms.TextBox()
        Me.TextSchool = New System.Windows.Forms.TextBox()
        Me.TextManager = New System.Windows.Forms.TextBox()
        Me.TextAam = New System.Windows.Forms.TextBox()
        Me.TextTeacher = New System.Windows.Forms.TextBox()
        Me.TextTeacher2 = New System.Windows.Forms.TextBox()
        Me.TextTeacher3 = New System.Windows.Forms.TextBox()
        Me.TextMoshreef = New System.Windows.Forms.TextBox()
        Me.CombMrhalh = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextWzarh
        '
        Me.TextWzarh.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextWzarh.Location = New System.Drawing.Point(400, 20)
        Me.TextWzarh.Name = "TextWzarh"
        Me.TextWzarh.Size = New System.Drawing.Size(220, 25)
        Me.TextWzarh.TabIndex = 0
        '
        'TextJehah
        '
        Me.TextJehah.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextJehah.Location = New System.Drawing.Point(400, 70)
        Me.TextJehah.Name = "TextJehah"
        Me.TextJehah.Size = New System.Drawing.Size(220, 25)
        Me.TextJehah.TabIndex = 1
        '
        'TextSchool
        '
        Me.TextSchool.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextSchool.Location = New System.Drawing.Point(400, 120)
        Me.TextSchool.Name = "TextSchool"
        Me.TextSchool.Size = New System.Drawing.Size(220, 25)
        Me.TextSchool.TabIndex = 2
        '
        'TextManager
        '
        Me.TextManager.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextManager.Location = New System.Drawing.Point(400, 170)
        Me.TextManager.Name = "TextManager"
        Me.TextManager.Size = New System.Drawing.Size(220, 25)
        Me.TextManager.TabIndex = 3
        '
        'TextAam
        '
        Me.TextAam.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextAam.Location = New System.Drawing.Point(400, 220)
        Me.TextAam.Name = "TextAam"
        Me.TextAam.Size = New System.Drawing.Size(220, 25)
        Me.TextAam.TabIndex = 4
        '
        'TextTeacher
        '
        Me.TextTeacher.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextTeacher.Location = New System.Drawing.Point(20, 20)
        Me.TextTeacher.Name = "TextTeacher"
        Me.TextTeacher.Size = New System.Drawing.Size(220, 25)
        Me.TextTeacher.TabIndex = 5
        '
        'TextTeacher2
        '
        Me.TextTeacher2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextTeacher2.Location = New System.Drawing.Point(20, 70)
        Me.TextTeacher2.Name = "TextTeacher2"
        Me.TextTeacher2.Size = New System.Drawing.Size(220, 25)
        Me.TextTeacher2.TabIndex = 6
        '
        'TextTeacher3
        '
        Me.TextTeacher3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextTeacher3.Location = New System.Drawing.Point(20, 120)
        Me.TextTeacher3.Name = "TextTeacher3"
        Me.TextTeacher3.Size = New System.Drawing.Size(220, 25)
        Me.TextTeacher3.TabIndex = 7
        '
        'TextMoshreef
        '
        Me.TextMoshreef.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextMoshreef.Location = New System.Drawing.Point(20, 170)
        Me.TextMoshreef.Name = "TextMoshreef"
        Me.TextMoshreef.Size = New System.Drawing.Size(220, 25)
        Me.TextMoshreef.TabIndex = 8
        '
        'CombMrhalh
        '
        Me.CombMrhalh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CombMrhalh.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CombMrhalh.FormattingEnabled = True
        Me.CombMrhalh.Location = New System.Drawing.Point(20, 220)
        Me.CombMrhalh.Name = "CombMrhalh"
        Me.CombMrhalh.Size = New System.Drawing.Size(220, 26)
        Me.CombMrhalh.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(20, 320)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 36)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "حفظ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(630, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "الوزارة"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(630, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "الجهة"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(630, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "اسم المدرسة"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(630, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "اسم المدير"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(630, 223)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "العام الدراسي"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(250, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "اسم المعلم"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(250, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "اسم المعلم الثاني"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(250, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "اسم المعلم الثالث"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(250, 173)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "اسم المشرف"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(250, 223)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "المرحلة"
        '
        'XF_hom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 386)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CombMrhalh)
        Me.Controls.Add(Me.TextMoshreef)
        Me.Controls.Add(Me.TextTeacher3)
        Me.Controls.Add(Me.TextTeacher2)
        Me.Controls.Add(Me.TextTeacher)
        Me.Controls.Add(Me.TextAam)
        Me.Controls.Add(Me.TextManager)
        Me.Controls.Add(Me.TextSchool)
        Me.Controls.Add(Me.TextJehah)
        Me.Controls.Add(Me.TextWzarh)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "XF_hom"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "البيانات الاساسية"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextWzarh As TextBox
    Friend WithEvents TextJehah As TextBox
    Friend WithEvents TextSchool As TextBox
    Friend WithEvents TextManager As TextBox
    Friend WithEvents TextAam As TextBox
    Friend WithEvents TextTeacher As TextBox
    Friend WithEvents TextTeacher2 As TextBox
    Friend WithEvents TextTeacher3 As TextBox
    Friend WithEvents TextMoshreef As TextBox
    Friend WithEvents CombMrhalh As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
End Class
