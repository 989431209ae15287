Partial Class Dev_Form1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dev_Form1))
        Me.meun_edad = New DevExpress.XtraBars.BarSubItem()
        Me.Bar4 = New DevExpress.XtraBars.Bar()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtn_GmA1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtn_GmA2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtn_GmA3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButton_hom = New DevExpress.XtraBars.BarButtonItem()
        Me.BarBoutt_importStudent = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem15 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonBakup = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem19 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem20 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem21 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem22 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem23 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem24 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem25 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem26 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem27 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem28 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem29 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem30 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem31 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem32 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem33 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem34 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem35 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem36 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem37 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem38 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem39 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem40 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem41 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem42 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem43 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem44 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem45 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem46 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem47 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem48 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem49 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem50 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem51 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem52 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem53 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem54 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem55 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem56 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem57 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem58 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup26 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup36 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage5 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup27 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup28 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage7 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup7 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup29 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup30 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup31 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage27 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup32 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup33 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage9 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup34 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage11 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup41 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup35 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage28 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup51 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup42 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage15 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup39 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage17 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup38 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup52 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage8 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage10 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage12 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage14 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage16 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage18 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage19 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage20 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage21 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage22 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage23 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage24 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPage25 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage26 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.BarButton_datamian = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup37 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'meun_edad
        '
        Me.meun_edad.Caption = "الاعدادات "
        Me.meun_edad.Id = 0
        Me.meun_edad.Name = "meun_edad"
        '
        'Bar4
        '
        Me.Bar4.BarAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Bar4.BarName = "Custom 5"
        Me.Bar4.DockCol = 0
        Me.Bar4.DockRow = 2
        Me.Bar4.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar4.Text = "Custom 5"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "السجلات"
        Me.BarSubItem1.Id = 3
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.RibbonControl1.SearchEditItem, Me.BarSubItem1, Me.BarButtn_GmA1, Me.BarButtn_GmA2, Me.BarButtn_GmA3, Me.BarButtonItem1, Me.BarButton_hom, Me.BarBoutt_importStudent, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5, Me.BarButtonItem6, Me.BarButtonItem7, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14, Me.BarButtonItem15, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarButtonBakup, Me.BarButtonItem19, Me.BarButtonItem20, Me.BarButtonItem21, Me.BarButtonItem22, Me.BarButtonItem23, Me.BarButtonItem24, Me.BarButtonItem25, Me.BarButtonItem26, Me.BarButtonItem27, Me.BarButtonItem28, Me.BarButtonItem29, Me.BarButtonItem30, Me.BarButtonItem31, Me.BarButtonItem32, Me.BarButtonItem33, Me.BarButtonItem34, Me.BarButtonItem35, Me.BarButtonItem36, Me.BarButtonItem37, Me.BarButtonItem38, Me.BarButtonItem39, Me.BarButtonItem40, Me.BarButtonItem41, Me.BarButtonItem42, Me.BarButtonItem43, Me.BarButtonItem44, Me.BarButtonItem45, Me.BarButtonItem46, Me.BarButtonItem47, Me.BarButtonItem48, Me.BarButtonItem49, Me.BarButtonItem50, Me.BarButtonItem51, Me.BarButtonItem52, Me.BarButtonItem53, Me.BarButtonItem54, Me.BarButtonItem55, Me.BarButtonItem56, Me.BarButtonItem57, Me.BarStaticItem1, Me.BarButtonItem58})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RibbonControl1.MaxItemId = 78
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.OptionsStubGlyphs.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonControl1.OptionsStubGlyphs.UseFont = True
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage3, Me.RibbonPage5, Me.RibbonPage7, Me.RibbonPage27, Me.RibbonPage9, Me.RibbonPage11, Me.RibbonPage28, Me.RibbonPage15, Me.RibbonPage17})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowItemCaptionsInCaptionBar = True
        Me.RibbonControl1.ShowItemCaptionsInPageHeader = True
        Me.RibbonControl1.ShowItemCaptionsInQAT = True
        Me.RibbonControl1.Size = New System.Drawing.Size(1203, 149)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'BarButtn_GmA1
        '
        Me.BarButtn_GmA1.Caption = "إختيار الطلاب للجماعة / اللجنة"
        Me.BarButtn_GmA1.Id = 4
        Me.BarButtn_GmA1.ImageOptions.Image = CType(resources.GetObject("BarButtn_GmA1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtn_GmA1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtn_GmA1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtn_GmA1.Name = "BarButtn_GmA1"
        Me.BarButtn_GmA1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtn_GmA2
        '
        Me.BarButtn_GmA2.Caption = "إضافة الصور للطلاب"
        Me.BarButtn_GmA2.Id = 5
        Me.BarButtn_GmA2.ImageOptions.Image = CType(resources.GetObject("BarButtn_GmA2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtn_GmA2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtn_GmA2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtn_GmA2.Name = "BarButtn_GmA2"
        Me.BarButtn_GmA2.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtn_GmA3
        '
        Me.BarButtn_GmA3.Caption = "طباعة السجل والبطاقات"
        Me.BarButtn_GmA3.Id = 6
        Me.BarButtn_GmA3.ImageOptions.Image = CType(resources.GetObject("BarButtn_GmA3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtn_GmA3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtn_GmA3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtn_GmA3.Name = "BarButtn_GmA3"
        Me.BarButtn_GmA3.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "توزيع المنهج"
        Me.BarButtonItem1.Id = 7
        Me.BarButtonItem1.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem1.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButton_hom
        '
        Me.BarButton_hom.Caption = "البيانات الاساسية"
        Me.BarButton_hom.Id = 12
        Me.BarButton_hom.ImageOptions.Image = CType(resources.GetObject("BarButton_hom.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButton_hom.ImageOptions.LargeImage = CType(resources.GetObject("BarButton_hom.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButton_hom.Name = "BarButton_hom"
        Me.BarButton_hom.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarBoutt_importStudent
        '
        Me.BarBoutt_importStudent.Caption = "إستيراد بيانات الطلاب"
        Me.BarBoutt_importStudent.Id = 13
        Me.BarBoutt_importStudent.ImageOptions.Image = CType(resources.GetObject("BarBoutt_importStudent.ImageOptions.Image"), System.Drawing.Image)
        Me.BarBoutt_importStudent.ImageOptions.LargeImage = CType(resources.GetObject("BarBoutt_importStudent.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarBoutt_importStudent.Name = "BarBoutt_importStudent"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "بيانات الطلاب"
        Me.BarButtonItem3.Id = 14
        Me.BarButtonItem3.ImageOptions.Image = CType(resources.GetObject("BarButtonItem3.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem3.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "خطة الفصل الدراسي الاول"
        Me.BarButtonItem4.Id = 20
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "سجل متابعة الطلاب"
        Me.BarButtonItem5.Id = 22
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "سجل الطلاب الموهوبين"
        Me.BarButtonItem6.Id = 23
        Me.BarButtonItem6.ImageOptions.Image = CType(resources.GetObject("BarButtonItem6.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem6.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        Me.BarButtonItem6.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "سجل الحالات المرضية للطلاب"
        Me.BarButtonItem7.Id = 24
        Me.BarButtonItem7.ImageOptions.Image = CType(resources.GetObject("BarButtonItem7.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem7.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        Me.BarButtonItem7.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "سجل العهدة الرياضية"
        Me.BarButtonItem8.Id = 25
        Me.BarButtonItem8.ImageOptions.Image = CType(resources.GetObject("BarButtonItem8.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem8.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        Me.BarButtonItem8.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "سجل المصروفات"
        Me.BarButtonItem9.Id = 26
        Me.BarButtonItem9.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem9.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        Me.BarButtonItem9.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "سجل الوارد العام"
        Me.BarButtonItem10.Id = 27
        Me.BarButtonItem10.ImageOptions.Image = CType(resources.GetObject("BarButtonItem10.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem10.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem10.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        Me.BarButtonItem10.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "سجل الصادر العام"
        Me.BarButtonItem11.Id = 28
        Me.BarButtonItem11.ImageOptions.Image = CType(resources.GetObject("BarButtonItem11.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem11.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem11.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem11.Name = "BarButtonItem11"
        Me.BarButtonItem11.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "طباعة أغلفة للسجلات"
        Me.BarButtonItem12.Id = 29
        Me.BarButtonItem12.ImageOptions.Image = CType(resources.GetObject("BarButtonItem12.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem12.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        Me.BarButtonItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "طباعة السجلات الورقية"
        Me.BarButtonItem13.Id = 30
        Me.BarButtonItem13.ImageOptions.Image = CType(resources.GetObject("BarButtonItem13.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem13.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem13.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        Me.BarButtonItem13.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "سجلات متابعة الطلاب"
        Me.BarButtonItem14.Id = 31
        Me.BarButtonItem14.ImageOptions.Image = CType(resources.GetObject("BarButtonItem14.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem14.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem14.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem14.Name = "BarButtonItem14"
        Me.BarButtonItem14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem15
        '
        Me.BarButtonItem15.Caption = "خطة الفصل الدراسي الاول"
        Me.BarButtonItem15.Id = 32
        Me.BarButtonItem15.ImageOptions.Image = CType(resources.GetObject("BarButtonItem15.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem15.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem15.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem15.Name = "BarButtonItem15"
        Me.BarButtonItem15.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "كشوفات"
        Me.BarButtonItem16.Id = 33
        Me.BarButtonItem16.ImageOptions.Image = CType(resources.GetObject("BarButtonItem16.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem16.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem16.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem16.Name = "BarButtonItem16"
        Me.BarButtonItem16.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        Me.BarButtonItem16.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "تنظيم"
        Me.BarButtonItem17.Id = 34
        Me.BarButtonItem17.ImageOptions.Image = CType(resources.GetObject("BarButtonItem17.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem17.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem17.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "خطة الفصل الدراسي الثاني"
        Me.BarButtonItem18.Id = 35
        Me.BarButtonItem18.ImageOptions.Image = CType(resources.GetObject("BarButtonItem18.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem18.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem18.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem18.Name = "BarButtonItem18"
        Me.BarButtonItem18.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonBakup
        '
        Me.BarButtonBakup.Caption = "نسخ احتياطي"
        Me.BarButtonBakup.Id = 36
        Me.BarButtonBakup.ImageOptions.Image = CType(resources.GetObject("BarButtonBakup.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonBakup.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonBakup.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonBakup.Name = "BarButtonBakup"
        Me.BarButtonBakup.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem19
        '
        Me.BarButtonItem19.Caption = "تقارير للأنشطة الداخلية"
        Me.BarButtonItem19.Id = 37
        Me.BarButtonItem19.ImageOptions.Image = CType(resources.GetObject("BarButtonItem19.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem19.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem19.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem19.Name = "BarButtonItem19"
        Me.BarButtonItem19.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem20
        '
        Me.BarButtonItem20.Caption = "حصر المشاركات الخارجية"
        Me.BarButtonItem20.Id = 38
        Me.BarButtonItem20.ImageOptions.Image = CType(resources.GetObject("BarButtonItem20.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem20.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem20.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem20.Name = "BarButtonItem20"
        Me.BarButtonItem20.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem21
        '
        Me.BarButtonItem21.Caption = "إختيار لاعبي المنتخب"
        Me.BarButtonItem21.Id = 39
        Me.BarButtonItem21.ImageOptions.Image = CType(resources.GetObject("BarButtonItem21.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem21.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem21.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem21.Name = "BarButtonItem21"
        Me.BarButtonItem21.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem22
        '
        Me.BarButtonItem22.Caption = "إضافة الصور للاعبين"
        Me.BarButtonItem22.Id = 40
        Me.BarButtonItem22.ImageOptions.Image = CType(resources.GetObject("BarButtonItem22.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem22.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem22.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem22.Name = "BarButtonItem22"
        Me.BarButtonItem22.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem23
        '
        Me.BarButtonItem23.Caption = "طباعة موافقة أولياء الأمور"
        Me.BarButtonItem23.Id = 41
        Me.BarButtonItem23.ImageOptions.Image = CType(resources.GetObject("BarButtonItem23.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem23.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem23.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem23.Name = "BarButtonItem23"
        Me.BarButtonItem23.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem24
        '
        Me.BarButtonItem24.Caption = "طباعة السجل والبطاقات"
        Me.BarButtonItem24.Id = 42
        Me.BarButtonItem24.ImageOptions.Image = CType(resources.GetObject("BarButtonItem24.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem24.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem24.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem24.Name = "BarButtonItem24"
        Me.BarButtonItem24.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem25
        '
        Me.BarButtonItem25.Caption = "المكتبة الرياضية"
        Me.BarButtonItem25.Id = 43
        Me.BarButtonItem25.ImageOptions.Image = CType(resources.GetObject("BarButtonItem25.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem25.Name = "BarButtonItem25"
        Me.BarButtonItem25.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem26
        '
        Me.BarButtonItem26.Caption = "دروس جاهزة"
        Me.BarButtonItem26.Id = 44
        Me.BarButtonItem26.ImageOptions.Image = CType(resources.GetObject("BarButtonItem26.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem26.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem26.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem26.Name = "BarButtonItem26"
        Me.BarButtonItem26.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem27
        '
        Me.BarButtonItem27.Caption = "حذف مخصص"
        Me.BarButtonItem27.Id = 45
        Me.BarButtonItem27.ImageOptions.Image = CType(resources.GetObject("BarButtonItem27.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem27.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem27.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem27.Name = "BarButtonItem27"
        Me.BarButtonItem27.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem28
        '
        Me.BarButtonItem28.Caption = "دروس حقيبة الابداع لمعلم البدنية"
        Me.BarButtonItem28.Id = 46
        Me.BarButtonItem28.ImageOptions.Image = CType(resources.GetObject("BarButtonItem28.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem28.Name = "BarButtonItem28"
        Me.BarButtonItem28.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem29
        '
        Me.BarButtonItem29.Caption = "تحضير الدرس"
        Me.BarButtonItem29.Id = 47
        Me.BarButtonItem29.ImageOptions.Image = CType(resources.GetObject("BarButtonItem29.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem29.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem29.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem29.Name = "BarButtonItem29"
        '
        'BarButtonItem30
        '
        Me.BarButtonItem30.Caption = "توزيع المنهج"
        Me.BarButtonItem30.Id = 48
        Me.BarButtonItem30.ImageOptions.Image = CType(resources.GetObject("BarButtonItem30.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem30.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem30.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem30.Name = "BarButtonItem30"
        Me.BarButtonItem30.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem31
        '
        Me.BarButtonItem31.Caption = "تحضير الدرس"
        Me.BarButtonItem31.Id = 49
        Me.BarButtonItem31.ImageOptions.Image = CType(resources.GetObject("BarButtonItem31.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem31.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem31.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem31.Name = "BarButtonItem31"
        Me.BarButtonItem31.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem32
        '
        Me.BarButtonItem32.Caption = "القوائم"
        Me.BarButtonItem32.Id = 50
        Me.BarButtonItem32.ImageOptions.Image = CType(resources.GetObject("BarButtonItem32.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem32.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem32.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem32.Name = "BarButtonItem32"
        '
        'BarButtonItem33
        '
        Me.BarButtonItem33.Caption = "الخطة العامة لمعلم البدنية"
        Me.BarButtonItem33.Id = 51
        Me.BarButtonItem33.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem33.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem33.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem33.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem33.Name = "BarButtonItem33"
        Me.BarButtonItem33.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem34
        '
        Me.BarButtonItem34.Caption = "أدلة التربية البدنية"
        Me.BarButtonItem34.Id = 52
        Me.BarButtonItem34.ImageOptions.Image = CType(resources.GetObject("BarButtonItem34.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem34.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem34.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem34.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem34.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem34.Name = "BarButtonItem34"
        Me.BarButtonItem34.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem35
        '
        Me.BarButtonItem35.Caption = "تحضير دروس"
        Me.BarButtonItem35.Id = 53
        Me.BarButtonItem35.ImageOptions.Image = CType(resources.GetObject("BarButtonItem35.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem35.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem35.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem35.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem35.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem35.Name = "BarButtonItem35"
        Me.BarButtonItem35.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem36
        '
        Me.BarButtonItem36.Caption = "النشاط الداخلي"
        Me.BarButtonItem36.Id = 54
        Me.BarButtonItem36.ImageOptions.Image = CType(resources.GetObject("BarButtonItem36.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem36.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem36.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem36.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem36.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem36.Name = "BarButtonItem36"
        Me.BarButtonItem36.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem37
        '
        Me.BarButtonItem37.Caption = "النشاط الخارجي"
        Me.BarButtonItem37.Id = 55
        Me.BarButtonItem37.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem37.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem37.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem37.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem37.Name = "BarButtonItem37"
        Me.BarButtonItem37.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem38
        '
        Me.BarButtonItem38.Caption = "سجلات"
        Me.BarButtonItem38.Id = 56
        Me.BarButtonItem38.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem38.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem38.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem38.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem38.Name = "BarButtonItem38"
        Me.BarButtonItem38.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem39
        '
        Me.BarButtonItem39.Caption = "اختبارات"
        Me.BarButtonItem39.Id = 57
        Me.BarButtonItem39.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem39.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem39.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem39.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem39.Name = "BarButtonItem39"
        Me.BarButtonItem39.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem40
        '
        Me.BarButtonItem40.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarButtonItem40.Caption = "الخطوات الفنية والتعليمية للمهارات الرياضية"
        Me.BarButtonItem40.Id = 58
        Me.BarButtonItem40.Name = "BarButtonItem40"
        Me.BarButtonItem40.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem41
        '
        Me.BarButtonItem41.Caption = "الخطوات الفنية والتعليمية "
        Me.BarButtonItem41.Id = 59
        Me.BarButtonItem41.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem41.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem41.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem41.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.BarButtonItem41.Name = "BarButtonItem41"
        Me.BarButtonItem41.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem42
        '
        Me.BarButtonItem42.Caption = "المكتبة الرياضية"
        Me.BarButtonItem42.Id = 60
        Me.BarButtonItem42.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem42.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem42.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem42.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.BarButtonItem42.Name = "BarButtonItem42"
        Me.BarButtonItem42.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem43
        '
        Me.BarButtonItem43.Caption = "مكتبات سحابية"
        Me.BarButtonItem43.Id = 61
        Me.BarButtonItem43.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem43.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem43.Name = "BarButtonItem43"
        Me.BarButtonItem43.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem44
        '
        Me.BarButtonItem44.Caption = "شكر وتقدير"
        Me.BarButtonItem44.Id = 62
        Me.BarButtonItem44.ImageOptions.Image = CType(resources.GetObject("BarButtonItem44.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem44.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem44.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem44.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem44.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem44.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem44.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem44.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BarButtonItem44.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem44.Name = "BarButtonItem44"
        Me.BarButtonItem44.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem45
        '
        Me.BarButtonItem45.Caption = "اصدار البرنامج    5.3"
        Me.BarButtonItem45.Id = 63
        Me.BarButtonItem45.ImageOptions.Image = CType(resources.GetObject("BarButtonItem45.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem45.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem45.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem45.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem45.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem45.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem45.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem45.Name = "BarButtonItem45"
        Me.BarButtonItem45.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem46
        '
        Me.BarButtonItem46.Caption = "شروط الدوري"
        Me.BarButtonItem46.Id = 64
        Me.BarButtonItem46.ImageOptions.Image = CType(resources.GetObject("BarButtonItem46.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem46.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem46.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem46.Name = "BarButtonItem46"
        Me.BarButtonItem46.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem47
        '
        Me.BarButtonItem47.Caption = "توزيع المنهج ملفات وورد"
        Me.BarButtonItem47.Id = 65
        Me.BarButtonItem47.ImageOptions.Image = CType(resources.GetObject("BarButtonItem47.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem47.Name = "BarButtonItem47"
        Me.BarButtonItem47.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem48
        '
        Me.BarButtonItem48.Caption = "تسجيل الفرق وعمل الدوري"
        Me.BarButtonItem48.Id = 66
        Me.BarButtonItem48.ImageOptions.Image = CType(resources.GetObject("BarButtonItem48.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem48.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem48.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem48.Name = "BarButtonItem48"
        Me.BarButtonItem48.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem49
        '
        Me.BarButtonItem49.Caption = "عمل دوري خروج المغلوب"
        Me.BarButtonItem49.Id = 67
        Me.BarButtonItem49.ImageOptions.Image = CType(resources.GetObject("BarButtonItem49.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem49.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem49.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem49.Name = "BarButtonItem49"
        Me.BarButtonItem49.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem50
        '
        Me.BarButtonItem50.Caption = "تسجيل الفرق للدوري"
        Me.BarButtonItem50.Id = 68
        Me.BarButtonItem50.ImageOptions.Image = CType(resources.GetObject("BarButtonItem50.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem50.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem50.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem50.Name = "BarButtonItem50"
        Me.BarButtonItem50.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem51
        '
        Me.BarButtonItem51.Caption = "رابط الحقيبة على الشبكة"
        Me.BarButtonItem51.Id = 69
        Me.BarButtonItem51.ImageOptions.Image = Global.Mivatra.My.Resources.Resources._2شعار_حقيبة
        Me.BarButtonItem51.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem51.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem51.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem51.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem51.Name = "BarButtonItem51"
        Me.BarButtonItem51.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem52
        '
        Me.BarButtonItem52.Caption = "رابط الحقيبة على سوق بلاي"
        Me.BarButtonItem52.Id = 70
        Me.BarButtonItem52.ImageOptions.Image = Global.Mivatra.My.Resources.Resources._2شعار_حقيبة
        Me.BarButtonItem52.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem52.ItemAppearance.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.BarButtonItem52.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem52.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem52.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem52.Name = "BarButtonItem52"
        Me.BarButtonItem52.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem53
        '
        Me.BarButtonItem53.Caption = "موقعنا على الشبكة"
        Me.BarButtonItem53.Id = 71
        Me.BarButtonItem53.ImageOptions.Image = CType(resources.GetObject("BarButtonItem53.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem53.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem53.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem53.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem53.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem53.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem53.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem53.Name = "BarButtonItem53"
        Me.BarButtonItem53.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem54
        '
        Me.BarButtonItem54.Caption = "الرابط  على الشبكة"
        Me.BarButtonItem54.Id = 72
        Me.BarButtonItem54.ImageOptions.Image = CType(resources.GetObject("BarButtonItem54.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem54.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem54.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem54.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem54.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem54.Name = "BarButtonItem54"
        Me.BarButtonItem54.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem55
        '
        Me.BarButtonItem55.Caption = "الرابط على سوق بلاي"
        Me.BarButtonItem55.Id = 73
        Me.BarButtonItem55.ImageOptions.Image = Global.Mivatra.My.Resources.Resources.aap_ico
        Me.BarButtonItem55.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem55.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem55.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem55.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem55.Name = "BarButtonItem55"
        Me.BarButtonItem55.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem56
        '
        Me.BarButtonItem56.Caption = "الرابط  على الشبكة"
        Me.BarButtonItem56.Id = 74
        Me.BarButtonItem56.ImageOptions.Image = Global.Mivatra.My.Resources.Resources.sup_logo1
        Me.BarButtonItem56.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem56.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem56.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem56.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem56.Name = "BarButtonItem56"
        Me.BarButtonItem56.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem57
        '
        Me.BarButtonItem57.Caption = "الرابط على سوق بلاي"
        Me.BarButtonItem57.Id = 75
        Me.BarButtonItem57.ImageOptions.Image = Global.Mivatra.My.Resources.Resources.sup_logo1
        Me.BarButtonItem57.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem57.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem57.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem57.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem57.Name = "BarButtonItem57"
        Me.BarButtonItem57.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarStaticItem1.Id = 76
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'BarButtonItem58
        '
        Me.BarButtonItem58.Caption = "الدعم الفني للبرنامج"
        Me.BarButtonItem58.Id = 77
        Me.BarButtonItem58.ImageOptions.Image = Global.Mivatra.My.Resources.Resources._1024px_Telegram_logo_svg
        Me.BarButtonItem58.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItem58.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItem58.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.BarButtonItem58.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BarButtonItem58.Name = "BarButtonItem58"
        Me.BarButtonItem58.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage1.Appearance.Options.UseFont = True
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "الاعدادات"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButton_hom)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "البيانات الاساسية"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.AllowTextClipping = False
        Me.RibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarBoutt_importStudent)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "إستيراد بيانات الطلاب من نظام نور"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.AllowTextClipping = False
        Me.RibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "الاضافة والتعديل على بيانات الطلاب"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage2.Appearance.Options.UseFont = True
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup4, Me.RibbonPageGroup13, Me.RibbonPageGroup14, Me.RibbonPageGroup15, Me.RibbonPageGroup16, Me.RibbonPageGroup17, Me.RibbonPageGroup18, Me.RibbonPageGroup19, Me.RibbonPageGroup20})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "السجلات"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.AllowTextClipping = False
        Me.RibbonPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.AllowTextClipping = False
        Me.RibbonPageGroup13.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.AllowTextClipping = False
        Me.RibbonPageGroup15.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.AllowTextClipping = False
        Me.RibbonPageGroup16.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.AllowTextClipping = False
        Me.RibbonPageGroup17.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.AllowTextClipping = False
        Me.RibbonPageGroup18.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.AllowTextClipping = False
        Me.RibbonPageGroup19.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup19.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.AllowTextClipping = False
        Me.RibbonPageGroup20.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup20.ItemLinks.Add(Me.BarButtonItem13)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage3.Appearance.Options.UseFont = True
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup26, Me.RibbonPageGroup36})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "الخطة العامة للنشاط الرياضي"
        '
        'RibbonPageGroup26
        '
        Me.RibbonPageGroup26.AllowTextClipping = False
        Me.RibbonPageGroup26.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup26.ItemLinks.Add(Me.BarButtonItem15)
        Me.RibbonPageGroup26.Name = "RibbonPageGroup26"
        '
        'RibbonPageGroup36
        '
        Me.RibbonPageGroup36.AllowTextClipping = False
        Me.RibbonPageGroup36.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup36.ItemLinks.Add(Me.BarButtonItem18)
        Me.RibbonPageGroup36.Name = "RibbonPageGroup36"
        '
        'RibbonPage5
        '
        Me.RibbonPage5.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage5.Appearance.Options.UseFont = True
        Me.RibbonPage5.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup6, Me.RibbonPageGroup27, Me.RibbonPageGroup28})
        Me.RibbonPage5.Name = "RibbonPage5"
        Me.RibbonPage5.Text = "النشاط الداخلي"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtn_GmA1)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtn_GmA2)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BarButtn_GmA3)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "الجماعات واللجان الرياضية بامدرسة"
        '
        'RibbonPageGroup27
        '
        Me.RibbonPageGroup27.AllowTextClipping = False
        Me.RibbonPageGroup27.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup27.ItemLinks.Add(Me.BarButtonItem16)
        Me.RibbonPageGroup27.Name = "RibbonPageGroup27"
        Me.RibbonPageGroup27.Text = "عمل كشوفات للألعاب والأنشطة المختلفة"
        '
        'RibbonPageGroup28
        '
        Me.RibbonPageGroup28.AllowTextClipping = False
        Me.RibbonPageGroup28.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup28.ItemLinks.Add(Me.BarButtonItem17)
        Me.RibbonPageGroup28.Name = "RibbonPageGroup28"
        Me.RibbonPageGroup28.Text = "طباعة أرقام تنطيمية للألعاب والأنشطة "
        '
        'RibbonPage7
        '
        Me.RibbonPage7.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage7.Appearance.Options.UseFont = True
        Me.RibbonPage7.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7, Me.RibbonPageGroup29, Me.RibbonPageGroup30, Me.RibbonPageGroup31})
        Me.RibbonPage7.Name = "RibbonPage7"
        Me.RibbonPage7.Text = "النشاط الخارجي"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.AllowTextClipping = False
        Me.RibbonPageGroup7.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem21)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        '
        'RibbonPageGroup29
        '
        Me.RibbonPageGroup29.AllowTextClipping = False
        Me.RibbonPageGroup29.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup29.ItemLinks.Add(Me.BarButtonItem22)
        Me.RibbonPageGroup29.Name = "RibbonPageGroup29"
        '
        'RibbonPageGroup30
        '
        Me.RibbonPageGroup30.AllowTextClipping = False
        Me.RibbonPageGroup30.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup30.ItemLinks.Add(Me.BarButtonItem23)
        Me.RibbonPageGroup30.Name = "RibbonPageGroup30"
        '
        'RibbonPageGroup31
        '
        Me.RibbonPageGroup31.AllowTextClipping = False
        Me.RibbonPageGroup31.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup31.ItemLinks.Add(Me.BarButtonItem24)
        Me.RibbonPageGroup31.Name = "RibbonPageGroup31"
        '
        'RibbonPage27
        '
        Me.RibbonPage27.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage27.Appearance.Options.UseFont = True
        Me.RibbonPage27.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup32, Me.RibbonPageGroup33, Me.RibbonPageGroup25})
        Me.RibbonPage27.Name = "RibbonPage27"
        Me.RibbonPage27.Text = "الدوري المدرسي"
        '
        'RibbonPageGroup32
        '
        Me.RibbonPageGroup32.AllowTextClipping = False
        Me.RibbonPageGroup32.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup32.ItemLinks.Add(Me.BarButtonItem46)
        Me.RibbonPageGroup32.Name = "RibbonPageGroup32"
        Me.RibbonPageGroup32.Text = "تسجيل وطباعة شروط الدوري"
        '
        'RibbonPageGroup33
        '
        Me.RibbonPageGroup33.AllowTextClipping = False
        Me.RibbonPageGroup33.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup33.ItemLinks.Add(Me.BarButtonItem50)
        Me.RibbonPageGroup33.ItemLinks.Add(Me.BarButtonItem49)
        Me.RibbonPageGroup33.Name = "RibbonPageGroup33"
        Me.RibbonPageGroup33.Text = "عمل الدوري وطباعة الأوراق التنظيمية"
        '
        'RibbonPageGroup25
        '
        Me.RibbonPageGroup25.AllowTextClipping = False
        Me.RibbonPageGroup25.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup25.ItemLinks.Add(Me.BarButtonItem48)
        Me.RibbonPageGroup25.Name = "RibbonPageGroup25"
        Me.RibbonPageGroup25.Text = "دوري المجموعات بنظام خروج المغلوب"
        '
        'RibbonPage9
        '
        Me.RibbonPage9.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage9.Appearance.Options.UseFont = True
        Me.RibbonPage9.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8, Me.RibbonPageGroup34})
        Me.RibbonPage9.Name = "RibbonPage9"
        Me.RibbonPage9.Text = "التوثيق للأنشطة"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.AllowTextClipping = False
        Me.RibbonPageGroup8.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BarButtonItem19)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        '
        'RibbonPageGroup34
        '
        Me.RibbonPageGroup34.AllowTextClipping = False
        Me.RibbonPageGroup34.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup34.ItemLinks.Add(Me.BarButtonItem20)
        Me.RibbonPageGroup34.Name = "RibbonPageGroup34"
        '
        'RibbonPage11
        '
        Me.RibbonPage11.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage11.Appearance.Options.UseFont = True
        Me.RibbonPage11.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup41, Me.RibbonPageGroup9, Me.RibbonPageGroup35})
        Me.RibbonPage11.Name = "RibbonPage11"
        Me.RibbonPage11.Text = "إعداد الدروس"
        '
        'RibbonPageGroup41
        '
        Me.RibbonPageGroup41.AllowTextClipping = False
        Me.RibbonPageGroup41.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup41.ItemLinks.Add(Me.BarButtonItem32)
        Me.RibbonPageGroup41.Name = "RibbonPageGroup41"
        Me.RibbonPageGroup41.Text = "إعداد قوائم تحضير الدروس"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.AllowTextClipping = False
        Me.RibbonPageGroup9.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BarButtonItem29)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        '
        'RibbonPageGroup35
        '
        Me.RibbonPageGroup35.AllowTextClipping = False
        Me.RibbonPageGroup35.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup35.ItemLinks.Add(Me.BarButtonItem26)
        Me.RibbonPageGroup35.Name = "RibbonPageGroup35"
        Me.RibbonPageGroup35.Text = "دروس على الدرايف"
        '
        'RibbonPage28
        '
        Me.RibbonPage28.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage28.Appearance.Options.UseFont = True
        Me.RibbonPage28.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup51, Me.RibbonPageGroup10, Me.RibbonPageGroup42})
        Me.RibbonPage28.Name = "RibbonPage28"
        Me.RibbonPage28.Text = "مكتبة تطبيقات الجوال"
        '
        'RibbonPageGroup51
        '
        Me.RibbonPageGroup51.AllowTextClipping = False
        Me.RibbonPageGroup51.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup51.ItemLinks.Add(Me.BarButtonItem51)
        Me.RibbonPageGroup51.ItemLinks.Add(Me.BarButtonItem52)
        Me.RibbonPageGroup51.Name = "RibbonPageGroup51"
        Me.RibbonPageGroup51.Text = "تطبيق حقيبة أدوات الابداع لمعلم البدنية"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.AllowTextClipping = False
        Me.RibbonPageGroup10.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem54)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BarButtonItem55)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "تطبيق المساند لمعلم البدنية"
        '
        'RibbonPageGroup42
        '
        Me.RibbonPageGroup42.AllowTextClipping = False
        Me.RibbonPageGroup42.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup42.ItemLinks.Add(Me.BarButtonItem56)
        Me.RibbonPageGroup42.ItemLinks.Add(Me.BarButtonItem57)
        Me.RibbonPageGroup42.Name = "RibbonPageGroup42"
        Me.RibbonPageGroup42.Text = "دروسي لمعلم البدنية"
        '
        'RibbonPage15
        '
        Me.RibbonPage15.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage15.Appearance.Options.UseFont = True
        Me.RibbonPage15.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup11, Me.RibbonPageGroup39})
        Me.RibbonPage15.Name = "RibbonPage15"
        Me.RibbonPage15.Text = "صيانة البيانات"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.AllowTextClipping = False
        Me.RibbonPageGroup11.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonBakup)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        '
        'RibbonPageGroup39
        '
        Me.RibbonPageGroup39.AllowTextClipping = False
        Me.RibbonPageGroup39.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup39.ItemLinks.Add(Me.BarButtonItem27)
        Me.RibbonPageGroup39.Name = "RibbonPageGroup39"
        '
        'RibbonPage17
        '
        Me.RibbonPage17.Appearance.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage17.Appearance.Options.UseFont = True
        Me.RibbonPage17.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup38, Me.RibbonPageGroup12, Me.RibbonPageGroup52})
        Me.RibbonPage17.Name = "RibbonPage17"
        Me.RibbonPage17.Text = "حول البرنامج"
        '
        'RibbonPageGroup38
        '
        Me.RibbonPageGroup38.AllowTextClipping = False
        Me.RibbonPageGroup38.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup38.ItemLinks.Add(Me.BarButtonItem45)
        Me.RibbonPageGroup38.Name = "RibbonPageGroup38"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.AllowTextClipping = False
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BarButtonItem58)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        '
        'RibbonPageGroup52
        '
        Me.RibbonPageGroup52.AllowTextClipping = False
        Me.RibbonPageGroup52.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup52.ItemLinks.Add(Me.BarButtonItem53)
        Me.RibbonPageGroup52.Name = "RibbonPageGroup52"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 728)
        Me.RibbonStatusBar1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1203, 32)
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "RibbonPage4"
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "RibbonPage6"
        '
        'RibbonPage8
        '
        Me.RibbonPage8.Name = "RibbonPage8"
        Me.RibbonPage8.Text = "RibbonPage8"
        '
        'RibbonPage10
        '
        Me.RibbonPage10.Name = "RibbonPage10"
        Me.RibbonPage10.Text = "RibbonPage10"
        '
        'RibbonPage12
        '
        Me.RibbonPage12.Name = "RibbonPage12"
        Me.RibbonPage12.Text = "RibbonPage12"
        '
        'RibbonPage14
        '
        Me.RibbonPage14.Name = "RibbonPage14"
        Me.RibbonPage14.Text = "RibbonPage14"
        '
        'RibbonPage16
        '
        Me.RibbonPage16.Name = "RibbonPage16"
        Me.RibbonPage16.Text = "RibbonPage16"
        '
        'RibbonPage18
        '
        Me.RibbonPage18.Name = "RibbonPage18"
        Me.RibbonPage18.Text = "RibbonPage18"
        '
        'RibbonPage19
        '
        Me.RibbonPage19.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup21})
        Me.RibbonPage19.Name = "RibbonPage19"
        Me.RibbonPage19.Text = "RibbonPage19"
        '
        'RibbonPageGroup21
        '
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.Text = "RibbonPageGroup21"
        '
        'RibbonPage20
        '
        Me.RibbonPage20.Name = "RibbonPage20"
        Me.RibbonPage20.Text = "RibbonPage20"
        '
        'RibbonPage21
        '
        Me.RibbonPage21.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup22})
        Me.RibbonPage21.Name = "RibbonPage21"
        Me.RibbonPage21.Text = "RibbonPage21"
        '
        'RibbonPageGroup22
        '
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        Me.RibbonPageGroup22.Text = "RibbonPageGroup22"
        '
        'RibbonPage22
        '
        Me.RibbonPage22.Name = "RibbonPage22"
        Me.RibbonPage22.Text = "RibbonPage22"
        '
        'RibbonPage23
        '
        Me.RibbonPage23.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup23})
        Me.RibbonPage23.Name = "RibbonPage23"
        Me.RibbonPage23.Text = "RibbonPage23"
        '
        'RibbonPageGroup23
        '
        Me.RibbonPageGroup23.Name = "RibbonPageGroup23"
        Me.RibbonPageGroup23.Text = "RibbonPageGroup23"
        '
        'RibbonPage24
        '
        Me.RibbonPage24.Name = "RibbonPage24"
        Me.RibbonPage24.Text = "RibbonPage24"
        '
        'RibbonPage25
        '
        Me.RibbonPage25.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup24})
        Me.RibbonPage25.Name = "RibbonPage25"
        Me.RibbonPage25.Text = "RibbonPage25"
        '
        'RibbonPageGroup24
        '
        Me.RibbonPageGroup24.Name = "RibbonPageGroup24"
        Me.RibbonPageGroup24.Text = "RibbonPageGroup24"
        '
        'RibbonPage26
        '
        Me.RibbonPage26.Name = "RibbonPage26"
        Me.RibbonPage26.Text = "RibbonPage26"
        '
        'BarButton_datamian
        '
        Me.BarButton_datamian.ActAsDropDown = True
        Me.BarButton_datamian.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.BarButton_datamian.Caption = "البيانات الاساسية"
        Me.BarButton_datamian.Id = 9
        Me.BarButton_datamian.ImageOptions.Image = CType(resources.GetObject("BarButton_datamian.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButton_datamian.ImageOptions.LargeImage = CType(resources.GetObject("BarButton_datamian.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButton_datamian.ItemAppearance.Normal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BarButton_datamian.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButton_datamian.Name = "BarButton_datamian"
        Me.BarButton_datamian.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 10
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = Global.Mivatra.My.Resources.Resources.sport_pro
        Me.PictureBox1.Location = New System.Drawing.Point(0, 149)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1203, 579)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.AllowTextClipping = False
        Me.RibbonPageGroup5.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "خطة الفصل الدراسي الاول"
        '
        'RibbonPageGroup37
        '
        Me.RibbonPageGroup37.Name = "RibbonPageGroup37"
        Me.RibbonPageGroup37.Text = "إختيار لاعبي المنتخب"
        '
        'Dev_Form1
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[True]
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1203, 760)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.Name = "Dev_Form1"
        Me.Ribbon = Me.RibbonControl1
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "برنامج الرياضة المدرسية "
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
