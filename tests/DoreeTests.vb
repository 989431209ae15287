Imports System.Text.RegularExpressions
Imports Mivatra

<Collection("UI")>
Public Class DoreeTests
    Const Saved As String = "تم حفظ البيانات بنجاح "

    ' Types each entry into a register's fields (by fill) and presses its add button.
    Private Sub TypeIn(Of T)(ByVal entries As IEnumerable(Of T), ByVal fill As Action(Of T), ByVal add As Button)
        ' Every entry runs inside one Dialogs call. The check below then needs exactly one Saved
        ' message per entry and nothing else. Entries is enumerated twice, so it must be a
        ' collection that can be enumerated again.
        Dim said As List(Of String) = Dialogs(Sub()
                                                  For Each entry As T In entries
                                                      fill(entry)
                                                      add.PerformClick()
                                                  Next
                                              End Sub)
        Assert.Equal(Enumerable.Repeat(Saved, entries.Count()), said)
    End Sub

    ' A grid's rows as "cell|cell|...", a winner's text shortened to W and the match id.
    Private Function OnScreen(ByVal grid As DataGridView) As String()
        ' The grid's new-row line is left out. Appending "" turns a Nothing cell into an empty
        ' string before the winner text is matched.
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).
            Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).
                Select(Function(c) Regex.Replace(c.Value & "", "الفائز من المبارة رقم  \[ (\d+) \]", "W$1").Trim()))).ToArray()
    End Function

    Private Function Knockout(ByVal teams As Integer) As String()
        ' With zero teams, the team register is never opened, and the build must then show no
        ' dialog at all.
        If teams > 0 Then
            Dim t As XF_Doree_Teams = Global.Mivatra.My.MyProject.Forms.XF_Doree_Teams
            t.Show()
            Try
                ' Teams are named T1, T2, ... in order and each is added with Button3, one Saved
                ' message per team.
                TypeIn(Enumerable.Range(1, teams), Sub(i) t.TxT_Name.Text = "T" & i, t.Button3)
            Finally
                t.Close()
            End Try
        End If
        Dim f As XF_DoRee = Global.Mivatra.My.MyProject.Forms.XF_DoRee
        f.Show()
        Try
            Dim said As List(Of String) = Dialogs(Sub() f.Button1.PerformClick())
            ' For any positive count, exactly one success message is expected. For zero, an empty
            ' array is expected.
            Assert.Equal(If(teams > 0, {"تم عمل دوري خروج المغلوب من دور واحد ...... بنجاح "}, {}), said)
            Return OnScreen(f.DataGridView1)
        Finally
            f.Close()
        End Try
    End Function

    <Fact>
    Public Sub EightTeamsGiveMatchesOneToSevenOverThreeRounds()
        FreshDatabases()
        ' Each row is match id, two sides, round. Eight teams give four round-1 matches, then
        ' W1–W2 and W3–W4 in round 2, and W5–W6 as the round-3 final.
        Assert.Equal({"1|T1|T2|1", "2|T3|T4|1", "3|T5|T6|1", "4|T7|T8|1", "5|W1|W2|2", "6|W3|W4|2", "7|W5|W6|3"}, Knockout(8))
    End Sub

    <Fact>
    Public Sub NoTeamGivesNoMatchAndTheOneLeftUnpairedMeetsThePlaceholder()
        FreshDatabases()
        ' The empty build adds no team. The nine-team build that follows uses the same fresh
        ' database without another FreshDatabases call.
        Assert.Empty(Knockout(0))
        ' 9 teams: the ninth, then the winners of matches 5 and 8, are each one too many.
        Assert.Equal({"1|T1|T2|1", "2|T3|T4|1", "3|T5|T6|1", "4|T7|T8|1", "5|T9|[  ي  ]|1",
                      "6|W1|W2|2", "7|W3|W4|2", "8|W5|[  ي  ]|2", "9|W6|W7|3", "10|W8|[  ي  ]|3", "11|W9|W10|4"}, Knockout(9))
    End Sub

    ' Groups of four teams typed into XDoree_group, the build pressed (twice, as a rebuild), and
    ' the fixtures on screen with each match's doree_type2.
    Private Function GroupBuild(ByVal groups As Integer) As String()
        Dim f As XDoree_group = Global.Mivatra.My.MyProject.Forms.XDoree_group
        f.Show()
        Try
            TypeIn(Enumerable.Range(0, groups * 4), Sub(i)
                                                        ' Entry i joins group i \ 4 + 1 as team
                                                        ' "group.position", with position i Mod 4 + 1. For
                                                        ' example, i = 5 is team 2.2 in group 2.
                                                        f.TxT_Name.Text = (i \ 4 + 1) & "." & (i Mod 4 + 1)
                                                        f.Num_Group.Value = i \ 4 + 1
                                                    End Sub, f.Button4)
            ' The build is pressed twice and must succeed both times. The expected list holds each
            ' match id once, so a rebuild that added to the first build's matches would fail.
            For k = 1 To 2
                Assert.Equal({"تم عمل الدوري بنجاح "}, Dialogs(Sub() f.Button3.PerformClick()))
            Next
            ' Tags are read ordered by Mobarah_id and paired with screen rows by index. This holds
            ' only while the grid lists the matches in that same order.
            Dim tags As DataTable = Query("doree", "SELECT doree_type2 FROM Tab_DOREE_Group ORDER BY Mobarah_id;")
            Return OnScreen(f.DataGridView2).Select(Function(s, i) s & "|" & tags.Rows(i)(0).ToString()).ToArray()
        Finally
            f.Close()
        End Try
    End Function

    ' Each group g gives two first-round matches and one tagged 99 between their winners.
    Private Function GroupStage(ByVal groups As Integer) As IEnumerable(Of String)
        ' Group g uses ids 3g-2, 3g-1 and 3g. For example, g = 2 gives 4|2.1|2.2|1|2|,
        ' 5|2.3|2.4|1|2| and 6|W4|W5|2|2|99. The fifth cell is the group number, the sixth the
        ' tag.
        Return Enumerable.Range(1, groups).SelectMany(Function(g) {
            (3 * g - 2) & "|" & g & ".1|" & g & ".2|1|" & g & "|",
            (3 * g - 1) & "|" & g & ".3|" & g & ".4|1|" & g & "|",
            (3 * g) & "|W" & (3 * g - 2) & "|W" & (3 * g - 1) & "|2|" & g & "|99"})
    End Function

    <Fact>
    Public Sub FourGroupsOfFourGiveTheCrossGroupStages()
        FreshDatabases()
        ' The four group winners W3, W6, W9 and W12 meet in two round-3 matches that have no group
        ' and are tagged 100. Their winners meet in match 15, tagged 101.
        Assert.Equal(GroupStage(4).Concat({"13|W3|W6|3||100", "14|W9|W12|3||100", "15|W13|W14|4||101"}), GroupBuild(4))
    End Sub

    <Fact>
    Public Sub FiveGroupsTakeTheOneSubsAtTheOddStages()
        FreshDatabases()
        ' Five winners at round 3 leave W15 against the placeholder in match 18. Round 4 then
        ' lists 19 (W16–W17) and 20 (W18–W19), both tagged 101.
        Assert.Equal(GroupStage(5).Concat({"16|W3|W6|3||100", "17|W9|W12|3||100", "18|W15|[  ي  ]|3||100",
                                           "19|W16|W17|4||101", "20|W18|W19|4||101"}), GroupBuild(5))
    End Sub

    <Fact>
    Public Sub RulesAreAddedAndDeletedThroughTheRegister()
        FreshDatabases()
        Dim f As XF_Shroot_Doree = Global.Mivatra.My.MyProject.Forms.XF_Shroot_Doree
        f.Show()
        Try
            TypeIn({"R1", "R2"}, Sub(r) f.TxT_Shroot.Text = r, f.Button3)
            ' Row 0 (R1) is made current so Button2 deletes it. Both the grid and the table must
            ' then hold only R2.
            f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
            Assert.Equal({Saved}, Dialogs(Sub() f.Button2.PerformClick()))
            Assert.Equal({"R2"}, OnScreen(f.DataGridView1))
            Assert.Equal({"R2"}, Query("doree", "SELECT Shroot FROM Tab_DOREE_SHROOT;").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
        Finally
            f.Close()
        End Try
    End Sub
End Class
