Imports System.IO
Imports Mivatra

<Collection("UI")>
Public Class DocumentationTests
    ''' <summary>
    ''' The exact text a successful save shows, trailing space included. Assert.Equal compares it
    ''' character for character.
    ''' </summary>
    Private Const Saved As String = "تم حفظ البيانات بنجاح "

    ''' <summary>
    ''' Writes an empty file under that name in the working directory and returns its full path. The
    ''' tests store and compare the path, and the file it names exists.
    ''' </summary>
    Private Function Image(ByVal name As String) As String
        Dim p As String = Path.Combine(Environment.CurrentDirectory, name)
        File.WriteAllText(p, "")
        Return p
    End Function

    <Fact>
    Public Sub AddReportToProgKeepsAddedReportsWithAnImageAndDeletesOne()
        FreshDatabases()
        Dim img As String = Image("p1.jpg")
        Dim f As New XF_AddReportToProg
        f.Show()
        Try
            Dim g As DataGridView = f.DataGridView1
            ' Two reports added with إضافة; the user types into each and picks a photo for the first.
            f.Button4.PerformClick()
            ' Cells are addressed by column position: 1, 2 and 7 become Date_Tgreer, sub_Tgreer
            ' and Imge1_Tgreer in the table, as the query below checks.
            g(1, 0).Value = "2024/01/10"
            g(2, 0).Value = "يوم رياضي"
            g.CurrentCell = g(7, 0)
            ' Column 7 is made current first, because Put_ImgPath writes into the current cell's
            ' image column.
            Put_ImgPath(g, img)
            f.Button4.PerformClick()
            ' After the second add, CurrentRow is the new second row, so its subject goes there
            ' and the first row keeps its values.
            g.CurrentRow.Cells(2).Value = "مسابقة"
            Assert.Equal({Saved}, Dialogs(Sub() f.Button1.PerformClick()))
            Assert.Equal({"2024/01/10", "يوم رياضي", img}, Query("Elnetra", "SELECT Date_Tgreer, sub_Tgreer, Imge1_Tgreer FROM Tab_TGREER;").Rows(0).ItemArray.Select(Function(v) CStr(v)))
            Assert.Equal({"يوم رياضي", "مسابقة"}, g.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)))
        Finally
            f.Close()
        End Try
        ' Opened again, the form shows the report, and deletes it.
        f = New XF_AddReportToProg
        f.Show()
        Try
            Dim g As DataGridView = f.DataGridView1
            Assert.Equal({"2024/01/10", "يوم رياضي", img}, {g(1, 0).Value, g(2, 0).Value, g(7, 0).Value})
            ' Making a cell of row 0 current makes the first report the one Button2 deletes.
            ' Single then throws unless exactly the second report is left.
            g.CurrentCell = g(2, 0)
            Assert.Equal({Saved}, Dialogs(Sub() f.Button2.PerformClick()))
            Assert.Equal("مسابقة", Query("Elnetra", "SELECT sub_Tgreer FROM Tab_TGREER;").Rows.Cast(Of DataRow).Single()(0))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MshrkhKrgiPutsAPickedImageOnlyIntoAnImageCellAndKeepsTheEdit()
        FreshDatabases()
        Dim img As String = Image("p2.jpg")
        Dim f As New XF_mshrkh_krgi
        f.Show()
        Try
            Dim g As DataGridView = f.DataGridView1
            f.Button4.PerformClick()
            g(1, 0).Value = "بطولة المنطقة"
            g(3, 0).Value = "2024/02/01"
            g(4, 0).Value = "المركز الأول"
            ' Column 3 holds the date, not an image. So the only dialog expected is the warning,
            ' and the date typed there must stay unchanged.
            g.CurrentCell = g(3, 0)
            Assert.Equal({"حدد خانة الصورة في السجل أولاً"}, Dialogs(Sub() Put_ImgPath(g, img)))
            Assert.Equal("2024/02/01", g(3, 0).Value)
            ' Column 9 becomes Imge_2. The saved row must have Imge_1 empty (DBNull mapped to "")
            ' and Imge_2 holding the path.
            g.CurrentCell = g(9, 0)
            Put_ImgPath(g, img)
            Assert.Equal({Saved}, Dialogs(Sub() f.Button1.PerformClick()))
            Assert.Equal({"بطولة المنطقة", "2024/02/01", "المركز الأول", "", img}, Query("Elnetra", "SELECT prog, Date_prog, Ntijah, Imge_1, Imge_2 FROM Tab_Out_mshRkh;").Rows(0).ItemArray.Select(Function(v) If(IsDBNull(v), "", CStr(v))))
        Finally
            f.Close()
        End Try
    End Sub
End Class
