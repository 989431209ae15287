Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars.Navigation

Partial Public Class Dev_Form1
  Inherits RibbonForm

  ''' <summary>
  ''' Loads the report header from Tab_Home when the main window opens.
  ''' </summary>
  Private Sub Dev_Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
    ' Load runs once, before the window is first shown, so the header is read before any ribbon
    ' button below can be clicked.
    Tab_Hom_Lod()
  End Sub

  Private Sub BarButtonBakup_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonBakup.ItemClick
    ' The form name resolves to the VB default instance, and ShowDialog blocks the ribbon until
    ' the dialog closes. A closed modal form is hidden, not disposed, so the next click reuses the
    ' same instance and its state.
    XF_Bakup.ShowDialog()
  End Sub

  Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
    ' Id 4 gets its own form. Every other value, including ones no branch names, opens the default
    ' form. Each button below that tests MRhalh_id() = 4 follows this same two-way rule.
    If MRhalh_id() = 4 Then

      ' For id 4 the _mg data form is shown; no argument is handed to it here, so it gets nothing
      ' from this window.
      XF_Data_Studnet_mg.ShowDialog()
    Else
      XF_Data_Studnet.ShowDialog()

    End If

  End Sub

  Private Sub BarButtonItem19_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem19.ItemClick
    ' No id test here, so the same form opens for every user.
    XF_AddReportToProg.ShowDialog()


  End Sub

  Private Sub BarButtonItem20_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem20.ItemClick
    XF_mshrkh_krgi.ShowDialog()

  End Sub

  Private Sub BarButton_hom_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButton_hom.ItemClick
    ' This handler does not call Tab_Hom_Lod again after the dialog closes, so the header read at
    ' load is not refreshed here.
    XF_hom.ShowDialog()
  End Sub

  ''' <summary>
  ''' Same two-way rule: an id of 4 opens the _mg import form, while 1, 2 or any other value, 0
  ''' included, opens XF_import_stud.
  ''' </summary>
  Private Sub BarBoutt_importStudent_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarBoutt_importStudent.ItemClick
    If MRhalh_id() = 4 Then
      XF_import_student_mg.ShowDialog()
    Else
      XF_import_stud.ShowDialog()
    End If

  End Sub

  ''' <summary>
  ''' Id 4 opens the _Mgr variant; every other value falls to the Else and opens XF_Sgl_Motabah.
  ''' </summary>
  Private Sub BarButtonItem14_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem14.ItemClick
    If MRhalh_id() = 4 Then
      XF_Sgl_Motabah_Mgr.ShowDialog()
    Else
      XF_Sgl_Motabah.ShowDialog()
    End If

  End Sub


  Private Sub BarButtonItem7_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem7.ItemClick
    If MRhalh_id() = 4 Then

      XF_Sgl_HalatMrdi_Mgr.ShowDialog()
    Else
      XF_Sgl_HalatMrdi.ShowDialog()
    End If
  End Sub
  ''' <summary>
  ''' This handler and the four after it have no id test, unlike the Sgl handlers just above. A user
  ''' with id 4 therefore reaches the same XF_Sgl_Ohad, XF_Sgl_MsrooF, XF_Sgl_WaRd, XF_Sgl_SaDr and
  ''' XF_Sgl_GlAF forms as everyone else.
  ''' </summary>
  Private Sub BarButtonItem8_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem8.ItemClick
    XF_Sgl_Ohad.ShowDialog()
  End Sub
  Private Sub BarButtonItem9_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem9.ItemClick
    XF_Sgl_MsrooF.ShowDialog()
  End Sub
  Private Sub BarButtonItem10_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem10.ItemClick
    XF_Sgl_WaRd.ShowDialog()
  End Sub
  Private Sub BarButtonItem11_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem11.ItemClick
    XF_Sgl_SaDr.ShowDialog()
  End Sub
  Private Sub BarButtonItem12_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem12.ItemClick
    XF_Sgl_GlAF.ShowDialog()
  End Sub

  ''' <summary>
  ''' XF_KoTA_F1 and XF_KoTA_F2, opened by BarButtonItem18, are separate default instances, so each
  ''' keeps its own state between clicks.
  ''' </summary>
  Private Sub BarButtonItem15_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem15.ItemClick
    XF_KoTA_F1.ShowDialog()
  End Sub
  Private Sub BarButtonItem18_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem18.ItemClick
    XF_KoTA_F2.ShowDialog()
  End Sub

  ''' <summary>
  ''' Only the first of the three GmA buttons branches on the id: for id 4 it opens
  ''' XF_GM_AddStudent_mg. GmA2 and GmA3 below open their photo and print forms for every id.
  ''' </summary>
  Private Sub BarButtn_GmA1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtn_GmA1.ItemClick
    If MRhalh_id() = 4 Then
      XF_GM_AddStudent_mg.ShowDialog()

    Else
      XF_GM_AddStudent.ShowDialog()
    End If

  End Sub
  Private Sub BarButtn_GmA2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtn_GmA2.ItemClick
    XF_GM_photStudent.ShowDialog()

  End Sub
  Private Sub BarButtn_GmA3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtn_GmA3.ItemClick
    XF_GM_Print.ShowDialog()

  End Sub

  ''' <summary>
  ''' Two-way rule again: id 4 gets XF_KshF_Mgr and every other value gets XF_KshF.
  ''' </summary>
  Private Sub BarButtonItem16_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem16.ItemClick

    If MRhalh_id() = 4 Then
      XF_KshF_Mgr.ShowDialog()
    Else
      XF_KshF.ShowDialog()
    End If

  End Sub

  Private Sub BarButtonItem17_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem17.ItemClick
    XF_TNdeM.ShowDialog()
  End Sub

  ''' <summary>
  ''' The MONTKB group mirrors the GmA group. This add button branches to the _mg form for id 4, but
  ''' BarButtonItem22 and BarButtonItem24 open the photo and print forms with no id test.
  ''' </summary>
  Private Sub BarButtonItem21_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem21.ItemClick
    If MRhalh_id() = 4 Then
      XF_MONTKB_Add_mg.ShowDialog()

    Else
      XF_MONTKB_Add.ShowDialog()
    End If
  End Sub

  Private Sub BarButtonItem22_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem22.ItemClick
    XF_MONTKB_photo.ShowDialog()
  End Sub

  Private Sub BarButtonItem24_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem24.ItemClick
    XF_MONTKB_Print.ShowDialog()

  End Sub

  Private Sub BarButtonItem23_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem23.ItemClick
    XF_OLyAmr.ShowDialog()
  End Sub

  ''' <summary>
  ''' Id 4 opens XF_Sgl_MoHbah_Mgr; an id of 1, for example, fails the test and opens XF_Sgl_MoHbah.
  ''' </summary>
  Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem6.ItemClick

    If MRhalh_id() = 4 Then
      XF_Sgl_MoHbah_Mgr.ShowDialog()
    Else
      XF_Sgl_MoHbah.ShowDialog()
    End If
  End Sub

  Private Sub BarButtonItem13_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem13.ItemClick
    XF_SGL_Doc.ShowDialog()
  End Sub

  Private Sub BarButtonItem26_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem26.ItemClick
    ' Process.Start on a URL hands it to the shell, which opens it in the default browser under
    ' .NET Framework. If no program is registered for the link it throws, and nothing here catches
    ' it.
    System.Diagnostics.Process.Start("https://files.example/folders/folder-01")
  End Sub

  Private Sub BarButtonItem27_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem27.ItemClick
    XF_Edad_Data.ShowDialog()

  End Sub

  Private Sub BarButtonItem40_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem40.ItemClick

  End Sub

  ''' <summary>
  ''' Like BarButtonItem26, this hands the link to the shell and lets any exception from
  ''' Process.Start leave the handler. Every Process.Start handler to the end of the class works the
  ''' same way.
  ''' </summary>
  Private Sub BarButtonItem33_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem33.ItemClick
    System.Diagnostics.Process.Start("https://files.example/folders/folder-02")
  End Sub

  Private Sub BarButtonItem34_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem34.ItemClick
    System.Diagnostics.Process.Start("https://files.example/folders/folder-03")

  End Sub

  Private Sub BarButtonItem35_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem35.ItemClick
    ' Opens the same folder as BarButtonItem26, so a change to either link should be made in both.
    System.Diagnostics.Process.Start("https://files.example/folders/folder-01")

  End Sub

  ''' <summary>
  ''' Each folder button from here to BarButtonItem43 opens a different folder. Across all of them,
  ''' only BarButtonItem26 and BarButtonItem35 share a link.
  ''' </summary>
  Private Sub BarButtonItem36_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem36.ItemClick
    System.Diagnostics.Process.Start("https://files.example/folders/folder-04")

  End Sub

  Private Sub BarButtonItem37_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem37.ItemClick
    System.Diagnostics.Process.Start("https://files.example/folders/folder-05")

  End Sub

  Private Sub BarButtonItem38_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem38.ItemClick
    System.Diagnostics.Process.Start("https://files.example/folders/folder-06")

  End Sub

  Private Sub BarButtonItem39_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem39.ItemClick
    System.Diagnostics.Process.Start("https://files.example/folders/folder-07")

  End Sub

  Private Sub BarButtonItem41_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem41.ItemClick
    System.Diagnostics.Process.Start("https://files.example/folders/folder-08")

  End Sub

  Private Sub BarButtonItem42_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem42.ItemClick
    System.Diagnostics.Process.Start("https://files.example/folders/folder-09")
  End Sub

  Private Sub BarButtonItem43_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem43.ItemClick
    System.Diagnostics.Process.Start("https://files.example/folders/folder-10")

  End Sub
  Private Sub BarButtonItem32_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem32.ItemClick
    XF_MyLiset.ShowDialog()
  End Sub

  Private Sub BarButtonItem46_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem46.ItemClick
    XF_Shroot_Doree.ShowDialog()

  End Sub

  Private Sub BarButtonItem29_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem29.ItemClick

    ' Only ids 4, 2 and 1 open a form. Any other value returns without a form or a message.
    ' MRhalh_id() is evaluated again for each test rather than read once.
    If MRhalh_id() = 4 Then
      XF_THDEER_Mg.ShowDialog()
    ElseIf MRhalh_id() = 2 Then
      ' Reached only when the first call did not return 4 and a fresh call returns 2.
      XF_THDEER.ShowDialog()
    ElseIf MRhalh_id() = 1 Then
      ' With id 1, the 4 and 2 tests fail and the third call matches, so MRhalh_id() runs three
      ' times before XF_THDEER_eb opens.
      XF_THDEER_eb.ShowDialog()
    End If

  End Sub
  Private Sub BarButtonItem31_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem31.ItemClick
    ' Always opens the id 4 form, whatever MRhalh_id() returns.
    XF_THDEER_Mg.ShowDialog()

  End Sub

  Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
    ' Same three-way choice as above: ids 4, 2 and 1 each have their own form, and any other id
    ' opens nothing. MRhalh_id() may be called up to three times here.
    If MRhalh_id() = 4 Then
      XF_Twzi_MnHg_Mgrr.ShowDialog()

    ElseIf MRhalh_id() = 2 Then
      ' Id 2 opens XF_Twzi_mot and id 1 opens XF_Twzi_ebt, in the same test order as the
      ' BarButtonItem29 handler. So id 1 also costs three calls to MRhalh_id().
      XF_Twzi_mot.ShowDialog()
    ElseIf MRhalh_id() = 1 Then
      XF_Twzi_ebt.ShowDialog()
    End If

  End Sub

  Private Sub BarButtonItem30_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem30.ItemClick
    ' Always opens the id 4 form, whatever MRhalh_id() returns.
    XF_Twzi_MnHg_Mgrr.ShowDialog()

  End Sub

  Private Sub BarButtonItem47_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem47.ItemClick
    XF_Twzia_Word.ShowDialog()

  End Sub

  ''' <summary>
  ''' XDoree_group, XF_DoRee and XF_Doree_Teams below each open for every id, with no branch.
  ''' </summary>
  Private Sub BarButtonItem48_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem48.ItemClick
    XDoree_group.ShowDialog()

  End Sub

  Private Sub BarButtonItem49_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem49.ItemClick
    XF_DoRee.ShowDialog()

  End Sub

  Private Sub BarButtonItem50_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem50.ItemClick
    XF_Doree_Teams.ShowDialog()

  End Sub

  Private Sub BarButtonItem51_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem51.ItemClick
    ' From here on the links go to outside sites rather than shared folders. Like the folder
    ' buttons, each is passed straight to the shell with no check first.
    Process.Start("https://tools-site.example/\")

  End Sub

  Private Sub BarButtonItem52_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem52.ItemClick
    ' BarButtonItem52, BarButtonItem55 and BarButtonItem57 open store listings that share one base
    ' link and differ only in the id query value.
    Process.Start("https://apps.example/details?id=example.tools.app")
  End Sub

  Private Sub BarButtonItem53_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem53.ItemClick
    Process.Start("https://homepage.example/main")
  End Sub

  Private Sub BarButtonItem54_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem54.ItemClick
    Process.Start("https://bag-site.example/\")
  End Sub

  Private Sub BarButtonItem55_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem55.ItemClick
    Process.Start("https://apps.example/details?id=example.bag.app")

  End Sub

  Private Sub BarButtonItem56_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem56.ItemClick
    Process.Start("https://lessons-site.example/")

  End Sub

  Private Sub BarButtonItem57_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem57.ItemClick
    Process.Start("https://apps.example/details?id=example.lessons.app")

  End Sub


  Private Sub BarButtonItem58_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem58.ItemClick
    ' Each link is a fixed literal in its own handler, so changing a destination means editing
    ' that string, and for the shared folder link both copies.
    Process.Start("https://support.example/channel")
  End Sub

End Class
