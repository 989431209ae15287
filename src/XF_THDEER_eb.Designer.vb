<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XF_THDEER_eb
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_Fsl = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text_SAF = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Text_Whdah = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text_Mharh = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Text_Hdf_mh = New System.Windows.Forms.TextBox()
        Me.Btn_Hdf_mh = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Text_Hdf_bd = New System.Windows.Forms.TextBox()
        Me.Btn_Hdf_bd = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Text_Hdf_marf = New System.Windows.Forms.TextBox()
        Me.Btn_Hdf_marf = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Text_LLoc_Th = New System.Windows.Forms.TextBox()
        Me.Btn_LLoc_Th = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text_Tndeem_th = New System.Windows.Forms.TextBox()
        Me.Btn_Tndeem_th = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Text_Tools_th = New System.Windows.Forms.TextBox()
        Me.Btn_Tools_th = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Text_Ehmaa_th = New System.Windows.Forms.TextBox()
        Me.Btn_Ehmaa_th = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Text_Esloob_th = New System.Windows.Forms.TextBox()
        Me.Btn_Esloob_th = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Text_Strps_fni = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Text_Tgwim = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Text_mhamHom = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Text_mLhdh = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ListBox_SAF = New System.Windows.Forms.ListBox()
        Me.ListBox_Whdah = New System.Windows.Forms.ListBox()
        Me.ListBox_Mharh = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button_Add = New System.Windows.Forms.Button()
        Me.Button_Edit = New System.Windows.Forms.Button()
        Me.Button_Delete = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(836, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "الفصل الدراسي"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Fsl
        '
        Me.ComboBox_Fsl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Fsl.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox_Fsl.FormattingEnabled = True
        Me.ComboBox_Fsl.Items.AddRange(New Object() {"الفصل الدراسي الأول", "الفصل الدراسي الثاني", "الفصل الدراسي الثالث"})
        Me.ComboBox_Fsl.Location = New System.Drawing.Point(550, 10)
        Me.ComboBox_Fsl.Name = "ComboBox_Fsl"
        Me.ComboBox_Fsl.Size = New System.Drawing.Size(280, 26)
        Me.ComboBox_Fsl.TabIndex = 2
        Me.ComboBox_Fsl.Tag = "FslDrasee"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(836, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "الصف"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_SAF
        '
        Me.Text_SAF.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_SAF.Location = New System.Drawing.Point(550, 45)
        Me.Text_SAF.Name = "Text_SAF"
        Me.Text_SAF.Size = New System.Drawing.Size(280, 26)
        Me.Text_SAF.TabIndex = 4
        Me.Text_SAF.Tag = "SAF"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(836, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 25)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "الوحدة"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Whdah
        '
        Me.Text_Whdah.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Whdah.Location = New System.Drawing.Point(550, 80)
        Me.Text_Whdah.Name = "Text_Whdah"
        Me.Text_Whdah.Size = New System.Drawing.Size(280, 26)
        Me.Text_Whdah.TabIndex = 6
        Me.Text_Whdah.Tag = "Whdah"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(836, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 25)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "المهارة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Mharh
        '
        Me.Text_Mharh.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Mharh.Location = New System.Drawing.Point(550, 115)
        Me.Text_Mharh.Name = "Text_Mharh"
        Me.Text_Mharh.Size = New System.Drawing.Size(280, 26)
        Me.Text_Mharh.TabIndex = 8
        Me.Text_Mharh.Tag = "Mharah"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(836, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 25)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "الهدف المهاري"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Hdf_mh
        '
        Me.Text_Hdf_mh.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Hdf_mh.Location = New System.Drawing.Point(590, 150)
        Me.Text_Hdf_mh.Name = "Text_Hdf_mh"
        Me.Text_Hdf_mh.Size = New System.Drawing.Size(240, 26)
        Me.Text_Hdf_mh.TabIndex = 10
        Me.Text_Hdf_mh.Tag = "Hdf_mh"
        '
        'Btn_Hdf_mh
        '
        Me.Btn_Hdf_mh.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Hdf_mh.Location = New System.Drawing.Point(550, 150)
        Me.Btn_Hdf_mh.Name = "Btn_Hdf_mh"
        Me.Btn_Hdf_mh.Size = New System.Drawing.Size(36, 26)
        Me.Btn_Hdf_mh.TabIndex = 11
        Me.Btn_Hdf_mh.Tag = "4"
        Me.Btn_Hdf_mh.Text = "..."
        Me.Btn_Hdf_mh.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(836, 185)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 25)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "الهدف البدني"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Hdf_bd
        '
        Me.Text_Hdf_bd.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Hdf_bd.Location = New System.Drawing.Point(590, 185)
        Me.Text_Hdf_bd.Name = "Text_Hdf_bd"
        Me.Text_Hdf_bd.Size = New System.Drawing.Size(240, 26)
        Me.Text_Hdf_bd.TabIndex = 13
        Me.Text_Hdf_bd.Tag = "Hdf_bd"
        '
        'Btn_Hdf_bd
        '
        Me.Btn_Hdf_bd.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Hdf_bd.Location = New System.Drawing.Point(550, 185)
        Me.Btn_Hdf_bd.Name = "Btn_Hdf_bd"
        Me.Btn_Hdf_bd.Size = New System.Drawing.Size(36, 26)
        Me.Btn_Hdf_bd.TabIndex = 14
        Me.Btn_Hdf_bd.Tag = "4"
        Me.Btn_Hdf_bd.Text = "..."
        Me.Btn_Hdf_bd.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(836, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 25)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "الهدف المعرفي"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Hdf_marf
        '
        Me.Text_Hdf_marf.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Hdf_marf.Location = New System.Drawing.Point(590, 220)
        Me.Text_Hdf_marf.Name = "Text_Hdf_marf"
        Me.Text_Hdf_marf.Size = New System.Drawing.Size(240, 26)
        Me.Text_Hdf_marf.TabIndex = 16
        Me.Text_Hdf_marf.Tag = "Hdf_marf"
        '
        'Btn_Hdf_marf
        '
        Me.Btn_Hdf_marf.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Hdf_marf.Location = New System.Drawing.Point(550, 220)
        Me.Btn_Hdf_marf.Name = "Btn_Hdf_marf"
        Me.Btn_Hdf_marf.Size = New System.Drawing.Size(36, 26)
        Me.Btn_Hdf_marf.TabIndex = 17
        Me.Btn_Hdf_marf.Tag = "4"
        Me.Btn_Hdf_marf.Text = "..."
        Me.Btn_Hdf_marf.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(836, 255)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 25)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "المكان"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_LLoc_Th
        '
        Me.Text_LLoc_Th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_LLoc_Th.Location = New System.Drawing.Point(590, 255)
        Me.Text_LLoc_Th.Name = "Text_LLoc_Th"
        Me.Text_LLoc_Th.Size = New System.Drawing.Size(240, 26)
        Me.Text_LLoc_Th.TabIndex = 19
        Me.Text_LLoc_Th.Tag = "LLoc_Th"
        '
        'Btn_LLoc_Th
        '
        Me.Btn_LLoc_Th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_LLoc_Th.Location = New System.Drawing.Point(550, 255)
        Me.Btn_LLoc_Th.Name = "Btn_LLoc_Th"
        Me.Btn_LLoc_Th.Size = New System.Drawing.Size(36, 26)
        Me.Btn_LLoc_Th.TabIndex = 20
        Me.Btn_LLoc_Th.Tag = "5"
        Me.Btn_LLoc_Th.Text = "..."
        Me.Btn_LLoc_Th.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(836, 290)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 25)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "التنظيم"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Tndeem_th
        '
        Me.Text_Tndeem_th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Tndeem_th.Location = New System.Drawing.Point(590, 290)
        Me.Text_Tndeem_th.Name = "Text_Tndeem_th"
        Me.Text_Tndeem_th.Size = New System.Drawing.Size(240, 26)
        Me.Text_Tndeem_th.TabIndex = 22
        Me.Text_Tndeem_th.Tag = "Tndeem_th"
        '
        'Btn_Tndeem_th
        '
        Me.Btn_Tndeem_th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Tndeem_th.Location = New System.Drawing.Point(550, 290)
        Me.Btn_Tndeem_th.Name = "Btn_Tndeem_th"
        Me.Btn_Tndeem_th.Size = New System.Drawing.Size(36, 26)
        Me.Btn_Tndeem_th.TabIndex = 23
        Me.Btn_Tndeem_th.Tag = "2"
        Me.Btn_Tndeem_th.Text = "..."
        Me.Btn_Tndeem_th.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label10.Location = New System.Drawing.Point(836, 325)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 25)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "الأدوات"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Tools_th
        '
        Me.Text_Tools_th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Tools_th.Location = New System.Drawing.Point(590, 325)
        Me.Text_Tools_th.Name = "Text_Tools_th"
        Me.Text_Tools_th.Size = New System.Drawing.Size(240, 26)
        Me.Text_Tools_th.TabIndex = 25
        Me.Text_Tools_th.Tag = "Tools_th"
        '
        'Btn_Tools_th
        '
        Me.Btn_Tools_th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Tools_th.Location = New System.Drawing.Point(550, 325)
        Me.Btn_Tools_th.Name = "Btn_Tools_th"
        Me.Btn_Tools_th.Size = New System.Drawing.Size(36, 26)
        Me.Btn_Tools_th.TabIndex = 26
        Me.Btn_Tools_th.Tag = "0"
        Me.Btn_Tools_th.Text = "..."
        Me.Btn_Tools_th.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label11.Location = New System.Drawing.Point(836, 360)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 25)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "الإحماء"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Ehmaa_th
        '
        Me.Text_Ehmaa_th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Ehmaa_th.Location = New System.Drawing.Point(590, 360)
        Me.Text_Ehmaa_th.Name = "Text_Ehmaa_th"
        Me.Text_Ehmaa_th.Size = New System.Drawing.Size(240, 26)
        Me.Text_Ehmaa_th.TabIndex = 28
        Me.Text_Ehmaa_th.Tag = "Ehmaa_th"
        '
        'Btn_Ehmaa_th
        '
        Me.Btn_Ehmaa_th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Ehmaa_th.Location = New System.Drawing.Point(550, 360)
        Me.Btn_Ehmaa_th.Name = "Btn_Ehmaa_th"
        Me.Btn_Ehmaa_th.Size = New System.Drawing.Size(36, 26)
        Me.Btn_Ehmaa_th.TabIndex = 29
        Me.Btn_Ehmaa_th.Tag = "1"
        Me.Btn_Ehmaa_th.Text = "..."
        Me.Btn_Ehmaa_th.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label12.Location = New System.Drawing.Point(836, 395)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(140, 25)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "الأسلوب"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Esloob_th
        '
        Me.Text_Esloob_th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Esloob_th.Location = New System.Drawing.Point(590, 395)
        Me.Text_Esloob_th.Name = "Text_Esloob_th"
        Me.Text_Esloob_th.Size = New System.Drawing.Size(240, 26)
        Me.Text_Esloob_th.TabIndex = 31
        Me.Text_Esloob_th.Tag = "Esloob_th"
        '
        'Btn_Esloob_th
        '
        Me.Btn_Esloob_th.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Btn_Esloob_th.Location = New System.Drawing.Point(550, 395)
        Me.Btn_Esloob_th.Name = "Btn_Esloob_th"
        Me.Btn_Esloob_th.Size = New System.Drawing.Size(36, 26)
        Me.Btn_Esloob_th.TabIndex = 32
        Me.Btn_Esloob_th.Tag = "3"
        Me.Btn_Esloob_th.Text = "..."
        Me.Btn_Esloob_th.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label13.Location = New System.Drawing.Point(400, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 25)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "الخطوات الفنية"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Strps_fni
        '
        Me.Text_Strps_fni.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Strps_fni.Location = New System.Drawing.Point(10, 10)
        Me.Text_Strps_fni.Multiline = True
        Me.Text_Strps_fni.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_Strps_fni.Name = "Text_Strps_fni"
        Me.Text_Strps_fni.Size = New System.Drawing.Size(384, 96)
        Me.Text_Strps_fni.TabIndex = 34
        Me.Text_Strps_fni.Tag = "Strps_fni"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label14.Location = New System.Drawing.Point(400, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 25)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "التقويم"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_Tgwim
        '
        Me.Text_Tgwim.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_Tgwim.Location = New System.Drawing.Point(10, 115)
        Me.Text_Tgwim.Multiline = True
        Me.Text_Tgwim.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text_Tgwim.Name = "Text_Tgwim"
        Me.Text_Tgwim.Size = New System.Drawing.Size(384, 60)
        Me.Text_Tgwim.TabIndex = 36
        Me.Text_Tgwim.Tag = "Tgwim"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label15.Location = New System.Drawing.Point(400, 185)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(140, 25)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "الواجب المنزلي"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_mhamHom
        '
        Me.Text_mhamHom.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_mhamHom.Location = New System.Drawing.Point(10, 185)
        Me.Text_mhamHom.Name = "Text_mhamHom"
        Me.Text_mhamHom.Size = New System.Drawing.Size(384, 26)
        Me.Text_mhamHom.TabIndex = 38
        Me.Text_mhamHom.Tag = "mhamHom"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.Location = New System.Drawing.Point(400, 220)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 25)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "ملاحظات"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text_mLhdh
        '
        Me.Text_mLhdh.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Text_mLhdh.Location = New System.Drawing.Point(10, 220)
        Me.Text_mLhdh.Name = "Text_mLhdh"
        Me.Text_mLhdh.Size = New System.Drawing.Size(384, 26)
        Me.Text_mLhdh.TabIndex = 40
        Me.Text_mLhdh.Tag = "mLhdh"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 258)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(530, 25)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "انقر مرتين على المهارة لنقلها مع الوحدة والصف"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox_SAF
        '
        Me.ListBox_SAF.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox_SAF.FormattingEnabled = True
        Me.ListBox_SAF.ItemHeight = 18
        Me.ListBox_SAF.Location = New System.Drawing.Point(370, 288)
        Me.ListBox_SAF.Name = "ListBox_SAF"
        Me.ListBox_SAF.Size = New System.Drawing.Size(170, 130)
        Me.ListBox_SAF.TabIndex = 42
        '
        'ListBox_Whdah
        '
        Me.ListBox_Whdah.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox_Whdah.FormattingEnabled = True
        Me.ListBox_Whdah.ItemHeight = 18
        Me.ListBox_Whdah.Location = New System.Drawing.Point(190, 288)
        Me.ListBox_Whdah.Name = "ListBox_Whdah"
        Me.ListBox_Whdah.Size = New System.Drawing.Size(170, 130)
        Me.ListBox_Whdah.TabIndex = 43
        '
        'ListBox_Mharh
        '
        Me.ListBox_Mharh.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ListBox_Mharh.FormattingEnabled = True
        Me.ListBox_Mharh.ItemHeight = 18
        Me.ListBox_Mharh.Location = New System.Drawing.Point(10, 288)
        Me.ListBox_Mharh.Name = "ListBox_Mharh"
        Me.ListBox_Mharh.Size = New System.Drawing.Size(170, 130)
        Me.ListBox_Mharh.TabIndex = 44
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ComboBox_Fsl)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Text_SAF)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Text_Whdah)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Text_Mharh)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Text_Hdf_mh)
        Me.Panel1.Controls.Add(Me.Btn_Hdf_mh)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Text_Hdf_bd)
        Me.Panel1.Controls.Add(Me.Btn_Hdf_bd)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Text_Hdf_marf)
        Me.Panel1.Controls.Add(Me.Btn_Hdf_marf)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Text_LLoc_Th)
        Me.Panel1.Controls.Add(Me.Btn_LLoc_Th)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Text_Tndeem_th)
        Me.Panel1.Controls.Add(Me.Btn_Tndeem_th)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Text_Tools_th)
        Me.Panel1.Controls.Add(Me.Btn_Tools_th)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Text_Ehmaa_th)
        Me.Panel1.Controls.Add(Me.Btn_Ehmaa_th)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Text_Esloob_th)
        Me.Panel1.Controls.Add(Me.Btn_Esloob_th)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Text_Strps_fni)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Text_Tgwim)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Text_mhamHom)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Text_mLhdh)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.ListBox_SAF)
        Me.Panel1.Controls.Add(Me.ListBox_Whdah)
        Me.Panel1.Controls.Add(Me.ListBox_Mharh)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(976, 430)
        Me.Panel1.TabIndex = 45
        '
        'Button_Add
        '
        Me.Button_Add.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button_Add.Location = New System.Drawing.Point(868, 450)
        Me.Button_Add.Name = "Button_Add"
        Me.Button_Add.Size = New System.Drawing.Size(112, 30)
        Me.Button_Add.TabIndex = 46
        Me.Button_Add.Text = "إضافة"
        Me.Button_Add.UseVisualStyleBackColor = True
        '
        'Button_Edit
        '
        Me.Button_Edit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button_Edit.Location = New System.Drawing.Point(748, 450)
        Me.Button_Edit.Name = "Button_Edit"
        Me.Button_Edit.Size = New System.Drawing.Size(112, 30)
        Me.Button_Edit.TabIndex = 47
        Me.Button_Edit.Text = "تعديل"
        Me.Button_Edit.UseVisualStyleBackColor = True
        '
        'Button_Delete
        '
        Me.Button_Delete.BackColor = System.Drawing.Color.Red
        Me.Button_Delete.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button_Delete.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button_Delete.Location = New System.Drawing.Point(628, 450)
        Me.Button_Delete.Name = "Button_Delete"
        Me.Button_Delete.Size = New System.Drawing.Size(112, 30)
        Me.Button_Delete.TabIndex = 48
        Me.Button_Delete.Text = "حذف"
        Me.Button_Delete.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 490)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(976, 220)
        Me.DataGridView1.TabIndex = 49
        '
        'XF_THDEER_eb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 722)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button_Add)
        Me.Controls.Add(Me.Button_Edit)
        Me.Controls.Add(Me.Button_Delete)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "XF_THDEER_eb"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تحضير الدرس"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox_Fsl As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Text_SAF As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Text_Whdah As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Text_Mharh As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Text_Hdf_mh As TextBox
    Friend WithEvents Btn_Hdf_mh As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Text_Hdf_bd As TextBox
    Friend WithEvents Btn_Hdf_bd As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents Text_Hdf_marf As TextBox
    Friend WithEvents Btn_Hdf_marf As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Text_LLoc_Th As TextBox
    Friend WithEvents Btn_LLoc_Th As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Text_Tndeem_th As TextBox
    Friend WithEvents Btn_Tndeem_th As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents Text_Tools_th As TextBox
    Friend WithEvents Btn_Tools_th As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents Text_Ehmaa_th As TextBox
    Friend WithEvents Btn_Ehmaa_th As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents Text_Esloob_th As TextBox
    Friend WithEvents Btn_Esloob_th As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents Text_Strps_fni As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Text_Tgwim As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Text_mhamHom As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Text_mLhdh As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents ListBox_SAF As ListBox
    Friend WithEvents ListBox_Whdah As ListBox
    Friend WithEvents ListBox_Mharh As ListBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button_Add As Button
    Friend WithEvents Button_Edit As Button
    Friend WithEvents Button_Delete As Button
    Friend WithEvents DataGridView1 As DataGridView
End Class
