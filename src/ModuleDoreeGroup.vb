' Builds a knockout draw per group in Tab_DOREE_Group. group_sub lists the group numbers.
' group_doree pairs one group's teams into round-1 matches (aldor 1), and Mgloob_DoR_2_group pairs
' that group's matches into round-2 matches tagged doree_type2 99. The later subs combine all
' groups: each reads the rows of one doree_type2 tag in Mobarah_id order and pairs them into the
' next round under the next tag (99 to 100, 100 to 101, 101 to 102), so they must run in that
' order. Each sub first resets count_Doree2 from Count_Table so that new ids continue after the
' stored rows.
Imports System.Data.OleDb

Module ModuleDoreeGroup


    ''' <summary>
    ''' Scratch tables: each sub clears their rows and refills them, so the columns from the first
    ''' Fill are kept.
    ''' </summary>
    Public dt_Teams2 As New DataTable
    Public dt_Doree2 As New DataTable
    ''' <summary>
    ''' One row per distinct group_team, ascending; Add_groups holds its row count.
    ''' </summary>
    Public Groups As New DataTable

    Public count_Doree2 As Integer = 1

    Public Add_groups As Integer = 0

    Sub group_sub()

        Groups.Rows.Clear()

        ' GROUP BY lists each group number once, and ORDER BY keeps them ascending so callers can
        ' walk them by index.
        Dim cmd_DOO As New OleDbDataAdapter("SELECT Tab_teams_group.group_team FROM Tab_teams_group GROUP BY Tab_teams_group.group_team ORDER BY Tab_teams_group.group_team;", connstring_Doree)
        cmd_DOO.Fill(Groups)
        cmd_DOO.Dispose()

        Add_groups = Groups.Rows.Count

    End Sub

    Sub group_doree(ByVal group_team As Int16)

        Try
            Dim sql As String
            Dim x_2 As Integer = 0

            dt_Teams2.Rows.Clear()
            ' Ids continue one past Count_Table's result, so matches already stored for other
            ' groups keep their numbers.
            count_Doree2 = Count_Table("SELECT Mobarah_id FROM Tab_DOREE_Group ;") + 1

            Dim cmd_DOO As New OleDbDataAdapter("SELECT *  FROM Tab_teams_group WHERE (((group_team)=" & group_team & "));", connstring_Doree)
            cmd_DOO.Fill(dt_Teams2)
            cmd_DOO.Dispose()

            ' The / is floating division, so the bound is a Double. 4 teams give 1, and rows 0-1
            ' and 2-3 are paired. 5 teams give 1.5, so i takes only 0 and 1 and the fifth team
            ' gets no match here.
            For i = 0 To dt_Teams2.Rows.Count / 2 - 1
                ' Only the two names from column 1 are ? parameters, bound in the order they are
                ' added; the numbers are concatenated.
                sql = "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2,aldor,group_team) VALUES (" & count_Doree2 & ",?,?,1," & group_team & ");"
                Dim cmd As New OleDbCommand(sql, connDoree)
                cmd.Parameters.AddWithValue("@Team_1", dt_Teams2.Rows(x_2)(1).ToString())
                cmd.Parameters.AddWithValue("@Team_2", dt_Teams2.Rows(x_2 + 1)(1).ToString())

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd.ExecuteNonQuery()

                count_Doree2 = count_Doree2 + 1

                x_2 = x_2 + 2
            Next

            connDoree.Close()

            count_Doree2 = Count_Table("SELECT Mobarah_id FROM Tab_DOREE_Group ;") + 1


        Catch ex As Exception
            ' The error is swallowed after the connection is closed, and inserts that already ran
            ' stay in the table.
            connDoree.Close()
        End Try

    End Sub
    '==============================================================  اتحادي  خروج المغلوب  الدور_11 GROUP
    Sub Mgloob_DoR_2_group(ByVal group2 As Int16)
        dt_Doree2.Rows.Clear()
        Dim sql As String = ""

        count_Doree2 = Count_Table("SELECT Mobarah_id FROM Tab_DOREE_Group ;") + 1

        Try
            ' Takes every match stored for this group, with no aldor filter and no ORDER BY, so
            ' the pairs follow the order the rows come back.
            Dim cmd_DOO As New OleDbDataAdapter("SELECT Mobarah_id FROM Tab_DOREE_Group WHERE group_team =" & group2 & ";", connstring_Doree)
            cmd_DOO.Fill(dt_Doree2)
            cmd_DOO.Dispose()

            Dim x_2 As Integer = 0
            Dim p_s As Integer = dt_Doree2.Rows.Count
            ' Consecutive matches are paired: with ids 1 to 4, one new match takes the winners of
            ' 1 and 2 and the next takes the winners of 3 and 4. An odd count leaves the last one
            ' out, as in group_doree.
            For i = 0 To dt_Doree2.Rows.Count / 2 - 1
                ' The team fields are text labels naming the source matches by Mobarah_id; tag 99
                ' is what Mgloob_DoR_3_group and its _one variant collect.
                sql = "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2,aldor,group_team,doree_type2) VALUES (" & count_Doree2 & ",'" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2)(0) & " ]" & "','" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2 + 1)(0) & " ] ',2," & group2 & ",99);"
                Dim cmd As New OleDbCommand(sql, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd.ExecuteNonQuery()

                count_Doree2 = count_Doree2 + 1

                x_2 = x_2 + 2
            Next

            connDoree.Close()

        Catch ex As Exception
            connDoree.Close()
        End Try

    End Sub


    '==============================================================  اتحادي  خروج المغلوب  99 GROUP
    Sub Mgloob_DoR_3_group()
        dt_Doree2.Rows.Clear()
        Dim sql As String = ""
        count_Doree2 = Count_Table("SELECT Mobarah_id FROM Tab_DOREE_Group ;") + 1

        Try
            ' Reads the 99-tagged rows of all groups together, ordered by id, so winners from
            ' different groups meet.
            Dim cmd_DOO As New OleDbDataAdapter("SELECT Mobarah_id FROM Tab_DOREE_Group WHERE doree_type2 =99 ORDER BY Mobarah_id;", connstring_Doree)
            cmd_DOO.Fill(dt_Doree2)
            cmd_DOO.Dispose()

            Dim x_2 As Integer = 0
            Dim p_s As Integer = dt_Doree2.Rows.Count

            For i = 0 To dt_Doree2.Rows.Count / 2 - 1
                ' group_team is left out because a match can join two groups; tag 100 feeds the
                ' next round.
                sql = "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2,aldor,doree_type2) VALUES (" & count_Doree2 & ",'" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2)(0) & " ]" & "','" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2 + 1)(0) & " ] ',3,100);"
                Dim cmd As New OleDbCommand(sql, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd.ExecuteNonQuery()

                connDoree.Close()

                count_Doree2 = count_Doree2 + 1

                x_2 = x_2 + 2
            Next

        Catch ex As Exception
            ' Failures are swallowed here, while the 100 and 101 subs show the message.
            connDoree.Close()
        End Try

    End Sub


    '==============================================================  اتحادي  خروج المغلوب  100 GROUP
    Sub Mgloob_DoR_100_group()
        dt_Doree2.Rows.Clear()
        Dim sql As String = ""
        count_Doree2 = Count_Table("SELECT Mobarah_id FROM Tab_DOREE_Group ;") + 1

        Try
            Dim cmd_DOO As New OleDbDataAdapter("SELECT Mobarah_id FROM Tab_DOREE_Group WHERE doree_type2 =100 ORDER BY Mobarah_id ;", connstring_Doree)
            cmd_DOO.Fill(dt_Doree2)
            cmd_DOO.Dispose()

            Dim x_2 As Integer = 0
            Dim p_s As Integer = dt_Doree2.Rows.Count
            For i = 0 To dt_Doree2.Rows.Count / 2 - 1
                sql = "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2,aldor,doree_type2) VALUES (" & count_Doree2 & ",'" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2)(0) & " ]" & "','" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2 + 1)(0) & " ] ',4,101);"
                Dim cmd As New OleDbCommand(sql, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd.ExecuteNonQuery()

                connDoree.Close()

                count_Doree2 = count_Doree2 + 1

                x_2 = x_2 + 2
            Next

        Catch ex2 As Exception
            connDoree.Close()
            MessageBox.Show(ex2.Message)

        End Try

    End Sub

    Sub Mgloob_DoR_3_group_one()
        dt_Doree2.Rows.Clear()
        Dim sql As String = ""
        count_Doree2 = Count_Table("SELECT Mobarah_id FROM Tab_DOREE_Group ;") + 1

        Try
            Dim cmd_DOO As New OleDbDataAdapter("SELECT Mobarah_id FROM Tab_DOREE_Group WHERE doree_type2 =99 ORDER BY Mobarah_id;", connstring_Doree)
            cmd_DOO.Fill(dt_Doree2)
            cmd_DOO.Dispose()

            Dim x_2 As Integer = 0

            ' Rounds the count down to even: 5 rows give 4, so rows 0-1 and 2-3 are paired and row
            ' 4 is left for the placeholder match.
            Dim p_3 As Integer = dt_Doree2.Rows.Count - dt_Doree2.Rows.Count Mod 2

            For i = 0 To p_3 / 2 - 1
                sql = "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2,aldor,doree_type2) VALUES (" & count_Doree2 & ",'" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2)(0) & " ]" & "','" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2 + 1)(0) & " ] ',3,100);"
                Dim cmd As New OleDbCommand(sql, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd.ExecuteNonQuery()

                count_Doree2 = count_Doree2 + 1

                x_2 = x_2 + 2
            Next

            ' Row p_3 is the unpaired match and meets the placeholder '[ ي ]' in the same round.
            ' This needs an odd count: with an even count, index p_3 is past the last row and the
            ' Catch takes over.
            sql = "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2,aldor,doree_type2) VALUES (" & count_Doree2 & ",'" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(p_3)(0) & " ]" & "','" & "  [  ي  ] ',3,100);"

            Dim cmdd As New OleDbCommand(sql, connDoree)
            ' Runs on the connection that the loop left open.
            cmdd.ExecuteNonQuery()

            connDoree.Close()

        Catch ex As Exception
            connDoree.Close()
        End Try

    End Sub

    Sub Mgloob_DoR_100_group_one()
        dt_Doree2.Rows.Clear()
        Dim sql As String = ""
        count_Doree2 = Count_Table("SELECT Mobarah_id FROM Tab_DOREE_Group ;") + 1

        Try
            Dim cmd_DOO As New OleDbDataAdapter("SELECT Mobarah_id FROM Tab_DOREE_Group WHERE doree_type2 =100 ORDER BY Mobarah_id ;", connstring_Doree)
            cmd_DOO.Fill(dt_Doree2)
            cmd_DOO.Dispose()

            Dim x_2 As Integer = 0
            Dim p_2 As Integer = dt_Doree2.Rows.Count
            ' With 3 rows the bound is 0.5, so only the pair of rows 0 and 1 is inserted.
            For i = 0 To dt_Doree2.Rows.Count / 2 - 1
                sql = "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2,aldor,doree_type2) VALUES (" & count_Doree2 & ",'" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2)(0) & " ]" & "','" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2 + 1)(0) & " ] ',4,101);"
                Dim cmd As New OleDbCommand(sql, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd.ExecuteNonQuery()

                count_Doree2 = count_Doree2 + 1

                x_2 = x_2 + 2
            Next

            ' The last row meets the winner of the match just inserted (count_Doree2 - 1). For
            ' example, with rows 10, 11 and 12 and the counter at 13, match 13 takes the winners
            ' of 10 and 11, and match 14 takes the winner of 12 and the winner of 13. The counter
            ' is not advanced after this insert.
            sql = "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2,aldor,doree_type2) VALUES (" & count_Doree2 & ",'الفائز من المبارة رقم  [ " & dt_Doree2.Rows(p_2 - 1)(0) & " ]','الفائز من المبارة رقم  [ " & count_Doree2 - 1 & " ]',4,101);"
            Dim cmdd As New OleDbCommand(sql, connDoree)
            cmdd.ExecuteNonQuery()

            connDoree.Close()

        Catch ex As Exception

            connDoree.Close()
        End Try

    End Sub


    '==============================================================  اتحادي  خروج المغلوب  101 GROUP
    Sub Mgloob_DoR_101_group()
        dt_Doree2.Rows.Clear()
        Dim sql As String = ""
        count_Doree2 = Count_Table("SELECT Mobarah_id FROM Tab_DOREE_Group ;") + 1

        Try
            ' Tag 101 rows become aldor 5 matches tagged 102.
            Dim cmd_DOO As New OleDbDataAdapter("SELECT Mobarah_id FROM Tab_DOREE_Group WHERE doree_type2 =101 ORDER BY Mobarah_id ;", connstring_Doree)
            cmd_DOO.Fill(dt_Doree2)
            cmd_DOO.Dispose()

            Dim x_2 As Integer = 0
            Dim p_s As Integer = dt_Doree2.Rows.Count
            For i = 0 To dt_Doree2.Rows.Count / 2 - 1
                sql = "INSERT INTO Tab_DOREE_Group (Mobarah_id, Team_1, Team_2,aldor,doree_type2) VALUES (" & count_Doree2 & ",'" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2)(0) & " ]" & "','" & "الفائز من المبارة رقم  [ " & dt_Doree2.Rows(x_2 + 1)(0) & " ] ',5,102);"
                Dim cmd As New OleDbCommand(sql, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd.ExecuteNonQuery()

                connDoree.Close()

                count_Doree2 = count_Doree2 + 1

                x_2 = x_2 + 2
            Next

        Catch ex As Exception
            connDoree.Close()

            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Sub Delet_Tab_Doree_group()

        ' Empties the table for every group and round, so the next Count_Table-based ids start
        ' from an empty table.
        Dim sql As String = "DELETE * FROM Tab_DOREE_Group;"

        Dim cmd As New OleDbCommand(sql, connDoree)

        If connDoree.State = ConnectionState.Closed Then connDoree.Open()
        cmd.ExecuteNonQuery()

        connDoree.Close()

    End Sub

End Module
