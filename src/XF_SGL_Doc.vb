' Browses document folders under the program's Dco\SGL folder. Subfolder names fill ListBox1,
' choosing one lists its files in ListBox2, and double-clicking a file hands its full path to
' Process.Start. Both lists hold names relative to the folder searched, so full paths are rebuilt
' from the two selections.
Imports System.IO
Public Class XF_SGL_Doc
    Public Sub open_me(ByVal path_2 As String)
        Process.Start(path_2)
    End Sub
    Public Sub Srch_Sgl_Fiel(ByVal path_me As String)

        ListBox2.Items.Clear()
        For Each newfile As String In Directory.GetFiles(Application.StartupPath & "\" & path_me)
            ' Removing the folder prefix leaves only the part after that folder for display. Mono
            ' joins the name on with a "/" after the given "\", which TrimStart drops.
            newfile = newfile.Replace(Application.StartupPath & "\" & path_me, "").TrimStart("/"c)
            ListBox2.Items.Add(newfile)
        Next
    End Sub
    Public Sub Srch_Folder(ByVal path_me As String)

        ListBox1.Items.Clear()
        For Each newfile As String In Directory.GetDirectories(Application.StartupPath & "\" & path_me)
            newfile = newfile.Replace(Application.StartupPath & "\" & path_me, "").TrimStart("/"c)
            ListBox1.Items.Add(newfile)
        Next
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The trailing separator means the prefix removal leaves just the file name.
        Srch_Sgl_Fiel("Dco\SGL\" & ListBox1.Text & "\")
    End Sub

    Private Sub ListBox2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListBox2.MouseDoubleClick
        open_me(Application.StartupPath & "\Dco\SGL\" & ListBox1.Text & "\" & ListBox2.Text)
    End Sub

    Private Sub XF_SGL_Doc_Load(sender As Object, e As EventArgs) Handles Me.Load
        Srch_Folder("Dco\SGL\")
        ' Before any folder is picked, ListBox1.Text is empty, so this lists the files in Dco\SGL
        ' itself.
        Srch_Sgl_Fiel("Dco\SGL\" & ListBox1.Text)

    End Sub
End Class
