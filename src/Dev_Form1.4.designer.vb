Partial Class Dev_Form1
	Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
