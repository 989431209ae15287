' Stand-in for the DevExpress WinForms controls that Dev_Form1 and the XF_* forms use. DevExpress
' can't be had here, so this is a plain replacement written from those callers: XtraForm and
' RibbonForm are ordinary forms; RibbonControl shows its pages as tabs, each page's groups with
' their item links as buttons captioned with the item's Caption, and a click raises that item's
' ItemClick. Appearance, image options, styles, ids and the status bar are kept as plain properties.

Namespace Global.DevExpress.Utils
    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property WordWrap As WordWrap
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public Property FontStyleDelta As FontStyle
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class StateAppearances
        Public ReadOnly Property Normal As New AppearanceObject
    End Class
End Namespace

Namespace Global.DevExpress.Utils.Svg
    Public Class SvgImage
    End Class
End Namespace

Namespace Global.DevExpress.XtraEditors
    Public Enum FormBorderEffect
        [Default]
        None
        Shadow
        Glow
    End Enum

    Public Class XtraForm
        Inherits Form
        Public Property FormBorderEffect As FormBorderEffect
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
    End Class
End Namespace

Namespace Global.DevExpress.XtraBars
    Public Enum BarDockStyle
        None
        Top
        Bottom
    End Enum

    Public Enum BarButtonStyle
        [Default]
        DropDown
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class BarItemImageOptions
        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
    End Class

    Public Class BarItem
        Public Property Caption As String
        Public Property Id As Integer
        Public Property Name As String
        Public Property RibbonStyle As DevExpress.XtraBars.Ribbon.RibbonItemStyles
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Alignment As BarItemLinkAlignment
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public ReadOnly Property ItemAppearance As New DevExpress.Utils.StateAppearances
        Public ReadOnly Property ItemInMenuAppearance As New DevExpress.Utils.StateAppearances
        Public Event ItemClick As ItemClickEventHandler

        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
        Public Property ActAsDropDown As Boolean
        Public Property ButtonStyle As BarButtonStyle
    End Class

    Public Class BarSubItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public Property Text As String
        Public ReadOnly Property BarAppearance As New DevExpress.Utils.StateAppearances
    End Class
End Namespace

Namespace Global.DevExpress.XtraBars.Ribbon
    Public Enum RibbonItemStyles
        [Default]
        Large
    End Enum

    Public Enum RibbonControlStyle
        [Default]
        Office2013
    End Enum

    Public Class RibbonPageGroup
        Public Property Name As String
        Public Property Text As String
        Public Property AllowTextClipping As Boolean
        Public Property CaptionButtonVisible As DevExpress.Utils.DefaultBoolean
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
    End Class

    Public Class RibbonPage
        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class

    Public Class OptionsStubGlyphs
        Public Property Font As Font
        Public Property UseFont As Boolean
    End Class

    Public Class RibbonStatusBar
        Inherits Control
        Public Property Ribbon As RibbonControl
        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 24
        End Sub
    End Class

    ''' <summary>
    ''' Shows each page as a tab; the buttons are laid out in EndInit, once the designer has filled
    ''' the pages and groups.
    ''' </summary>
    Public Class RibbonControl
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property SearchEditItem As New BarItem
        Public ReadOnly Property OptionsStubGlyphs As New OptionsStubGlyphs
        Public Property MaxItemId As Integer
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowItemCaptionsInCaptionBar As Boolean
        Public Property ShowItemCaptionsInPageHeader As Boolean
        Public Property ShowItemCaptionsInQAT As Boolean
        Public Property StatusBar As RibbonStatusBar

        Public Sub New()
            Dock = DockStyle.Top
            Multiline = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            TabPages.Clear()
            For Each page As RibbonPage In Pages
                Dim tab As New TabPage(page.Text)
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
                For Each group As RibbonPageGroup In page.Groups
                    ' The caption sets the group's least width; its buttons stand in one row under it.
                    Dim box As New GroupBox With {.Text = group.Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink,
                        .MinimumSize = New Size(TextRenderer.MeasureText(group.Text, Font).Width + 16, 0)}
                    Dim buttons As New FlowLayoutPanel With {.Location = New Point(3, Font.Height + 4), .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False}
                    For Each item As BarItem In group.ItemLinks
                        Dim button As New Button With {.Text = item.Caption, .AutoSize = True, .Tag = item}
                        AddHandler button.Click, Sub() item.PerformClick()
                        buttons.Controls.Add(button)
                    Next
                    box.Controls.Add(buttons)
                    flow.Controls.Add(box)
                Next
                tab.Controls.Add(flow)
                TabPages.Add(tab)
            Next
        End Sub

        ''' <summary>The ribbon is as tall as its fullest page needs, so no page scrolls.</summary>
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim need As Integer = 0
            For Each tab As TabPage In TabPages
                need = Math.Max(need, tab.Controls(0).GetPreferredSize(New Size(DisplayRectangle.Width, 0)).Height)
            Next
            If need > 0 And DisplayRectangle.Height <> need Then Height += need - DisplayRectangle.Height
        End Sub
    End Class

    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property AllowFormGlass As DevExpress.Utils.DefaultBoolean
    End Class
End Namespace
