' Builds one knockout bracket in Tab_DOREE. Mgloob_DoR_1 empties the table, resets the team flags
' and pairs the unflagged teams into round-1 matches, marking each paired team 'F'. It then calls
' rounds 2, 3 and 4 in turn, each pairing the previous round's matches by Mobarah_id as text
' labels. In any round, a leftover team or match goes to Mgloob_DoR_Odd against a placeholder. All
' inserts share connDoree and the running id in count_Doree, which is why the calls happen in this
' fixed sequence.
Imports System.Data.OleDb

Module Module_Doree

    ''' <summary>
    ''' Teams drawn for round 1; Update_dt_team adds more rows to it during the loop.
    ''' </summary>
    Public dt_Teams As New DataTable
    Public dt_Doree As New DataTable
    ''' <summary>
    ''' Next Mobarah_id, carried through rounds 1 to 4 and Mgloob_DoR_Odd so the ids run on without
    ''' gaps.
    ''' </summary>
    Public count_Doree As Integer = 0

    '============================================================== اتحادي  خروج المغلوب دور واحد
    Sub Mgloob_DoR_1()
        ' Starts at 1 because Delet_Tab_Doree below empties Tab_DOREE first.
        count_Doree = 1

        Dim sql As String = ""
        Dim sql_2 As String = ""
        Delet_Tab_Doree()

        ' Clearing every x_team before the read lets all teams pass the <> 'F' filter.
        Refresh_Tab_Team()

        Try

            dt_Teams.Rows.Clear()
            '=================================== Tab_teams رقم الفريق - الاسم - x_team>
            Dim cmdTeams As New OleDbDataAdapter("SELECT *  FROM  Tab_teams WHERE (((x_team)<>'F'));", connstring_Doree)
            cmdTeams.Fill(dt_Teams)
            cmdTeams.Dispose()


            Dim x_2 As Integer = 0
            ' Read before the loop, as Update_dt_team adds rows to dt_Teams.
            Dim n_Teams As Integer = dt_Teams.Rows.Count

            ' With no teams the sub returns before any round is built, leaving the table empty.
            If dt_Teams.Rows.Count = 0 Then
                Exit Sub
            End If
            ' Integer division pairs rows 0-1, 2-3 and so on. With 9 teams, 4 matches are made and
            ' the ninth team meets the placeholder after them. The bound is evaluated once, so rows
            ' that Update_dt_team adds do not change the match count.
            For i = 0 To dt_Teams.Rows.Count \ 2 - 1
                ' Column 1 is bound as the team name; Mobarah_id and aldor are concatenated.
                sql = "INSERT INTO Tab_DOREE (Mobarah_id, Team_1, Team_2,aldor) VALUES (" & count_Doree & ",?,?,1);"
                Dim cmd As New OleDbCommand(sql, connDoree)
                cmd.Parameters.AddWithValue("@Team_1", dt_Teams.Rows(x_2)(1).ToString())
                cmd.Parameters.AddWithValue("@Team_2", dt_Teams.Rows(x_2 + 1)(1).ToString())

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd.ExecuteNonQuery()

                ' تحديث زيادة
                sql_2 = "UPDATE Tab_teams SET x_team='F' WHERE (((Team_id)=" & dt_Teams.Rows(x_2)(0) & "));"

                ' Both teams of the match are flagged 'F' by their Team_id, taken from column 0.
                Dim cmdj As New OleDbCommand(sql_2, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmdj.ExecuteNonQuery()
                '============

                sql_2 = "UPDATE Tab_teams SET x_team='F' WHERE (((Team_id)=" & dt_Teams.Rows(x_2 + 1)(0) & "));"

                Dim cmdjj As New OleDbCommand(sql_2, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmdjj.ExecuteNonQuery()

                connDoree.Close()

                ' Adds the still-unflagged teams to dt_Teams. The loop reads only indexes below
                ' n_Teams, so these rows are never paired.
                Update_dt_team()

                count_Doree = count_Doree + 1

                x_2 = x_2 + 2
            Next
            ' x_2 now points at the last original row (8 with 9 teams), so the odd team comes from
            ' before the added rows. A single team gets no match at all.
            If n_Teams Mod 2 = 1 And n_Teams > 1 Then Mgloob_DoR_Odd(dt_Teams.Rows(x_2)(1).ToString(), 1)

            '=========================================== 


            Mgloob_DoR_2()
            ' Each round reads the aldor rows that the round before it wrote, so these calls must
            ' keep this order. For example, 9 teams give ids 1-5, 6-8, 9-10 and 11 for rounds 1 to
            ' 4.
            Mgloob_DoR_3()
            Mgloob_DoR_4()

            connDoree.Close()
        Catch ex As Exception
            ' Also receives the errors of rounds 2, 3 and 4.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    '==============================================================  اتحادي  خروج المغلوب  الدور الأول
    Sub Mgloob_DoR_2()

        dt_Doree.Rows.Clear()

        Dim sql As String = ""

        Try
            ' The aldor 1 rows include any placeholder match, so the winner of that match is
            ' paired like any other.
            Dim cmd_DOO As New OleDbDataAdapter("SELECT Mobarah_id,Team_1,Team_2,aldor  FROM  Tab_DOREE WHERE (((Tab_DOREE.aldor)=1));", connstring_Doree)
            cmd_DOO.Fill(dt_Doree)
            cmd_DOO.Dispose()

            Dim x_2 As Integer = 0

            ' There is no ORDER BY, so pairs follow the order the rows come back. With an odd number
            ' of round-1 matches, the last one's winner meets the placeholder.
            For i = 0 To dt_Doree.Rows.Count \ 2 - 1
                ' Each new match names its two source matches by Mobarah_id in text; no team is
                ' resolved here.
                sql = "INSERT INTO Tab_DOREE (Mobarah_id, Team_1, Team_2,aldor) VALUES (" & count_Doree & ",'الفائز من المبارة رقم  [ " & dt_Doree.Rows(x_2)(0) & " ]','الفائز من المبارة رقم  [ " & dt_Doree.Rows(x_2 + 1)(0) & " ] ',2);"
                Dim cmd As New OleDbCommand(sql, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd.ExecuteNonQuery()

                connDoree.Close()

                count_Doree = count_Doree + 1

                x_2 = x_2 + 2
            Next
            If dt_Doree.Rows.Count Mod 2 = 1 And dt_Doree.Rows.Count > 1 Then Mgloob_DoR_Odd("الفائز من المبارة رقم  [ " & dt_Doree.Rows(x_2)(0) & " ]", 2)

        Catch ex As Exception
            ' Rethrown so that Mgloob_DoR_1's Catch shows the error.
            Throw
        End Try


    End Sub

    '==============================================================  اتحادي  خروج المغلوب  الدور الأول
    Sub Mgloob_DoR_3()

        dt_Doree.Rows.Clear()
        ' From here this round works on the local dt_Doree_3, while Mgloob_DoR_4 refills the
        ' shared dt_Doree.
        dt_Doree.Dispose()

        Dim sql As String = ""

        Try
            Dim dt_Doree_3 As New DataTable

            Dim cmdDoree As New OleDbDataAdapter("SELECT Mobarah_id,Team_1,Team_2,aldor FROM Tab_DOREE WHERE (((Tab_DOREE.aldor)=2));", connstring_Doree)
            cmdDoree.Fill(dt_Doree_3)
            cmdDoree.Dispose()

            Dim x_2 As Integer = 0

            For i = 0 To dt_Doree_3.Rows.Count \ 2 - 1
                sql = "INSERT INTO Tab_DOREE (Mobarah_id, Team_1, Team_2,aldor) VALUES (" & count_Doree & ",'الفائز من المبارة رقم  [ " & dt_Doree_3.Rows(x_2)(0) & " ]','الفائز من المبارة رقم  [ " & dt_Doree_3.Rows(x_2 + 1)(0) & " ] ',3);"
                Dim cmd_Doree As New OleDbCommand(sql, connDoree)

                If connDoree.State = ConnectionState.Closed Then connDoree.Open()
                cmd_Doree.ExecuteNonQuery()

                connDoree.Close()

                count_Doree = count_Doree + 1

                x_2 = x_2 + 2
            Next
            If dt_Doree_3.Rows.Count Mod 2 = 1 And dt_Doree_3.Rows.Count > 1 Then Mgloob_DoR_Odd("الفائز من المبارة رقم  [ " & dt_Doree_3.Rows(x_2)(0) & " ]", 3)

        Catch ex As Exception
            Throw
        End Try


    End Sub

    '==============================================================  اتحادي  خروج المغلوب  الدور الرابع
    Sub Mgloob_DoR_4()

        dt_Doree.Rows.Clear()

        Dim sql As String = ""


        ' No Try here, so an exception leaves this sub unchanged.
        Dim cmd_DOO As New OleDbDataAdapter("SELECT Mobarah_id,Team_1,Team_2,aldor FROM Tab_DOREE WHERE aldor=3;", connstring_Doree)
        cmd_DOO.Fill(dt_Doree)
        cmd_DOO.Dispose()

        Dim x_2 As Integer = 0

        ' No round after aldor 4 is built, so with 17 teams round 4 holds two matches.
        For i = 0 To dt_Doree.Rows.Count \ 2 - 1
            sql = "INSERT INTO Tab_DOREE (Mobarah_id, Team_1, Team_2,aldor) VALUES (" & count_Doree & ",'الفائز من المبارة رقم  [ " & dt_Doree.Rows(x_2)(0) & " ]','الفائز من المبارة رقم  [ " & dt_Doree.Rows(x_2 + 1)(0) & " ] ',4);"
            Dim cmd As New OleDbCommand(sql, connDoree)

            If connDoree.State = ConnectionState.Closed Then connDoree.Open()
            cmd.ExecuteNonQuery()

            connDoree.Close()

            count_Doree = count_Doree + 1

            x_2 = x_2 + 2
        Next
        If dt_Doree.Rows.Count Mod 2 = 1 And dt_Doree.Rows.Count > 1 Then Mgloob_DoR_Odd("الفائز من المبارة رقم  [ " & dt_Doree.Rows(x_2)(0) & " ]", 4)

        ' Reached only when every round completes. An error in any round ends Mgloob_DoR_1,
        ' whose Catch shows it.
        MessageBox.Show("تم عمل دوري خروج المغلوب من دور واحد ...... بنجاح ", "تنبية ", MessageBoxButtons.OK)


    End Sub


    ' The one left unpaired in a round, a team or a match's winner, meets the placeholder, as in
    ' Mgloob_DoR_3_group_one, so the next round pairs its winner.
    Sub Mgloob_DoR_Odd(ByVal Team_1 As String, ByVal aldor As Integer)
        ' The parameters are positional, so they are added in the order of the ? marks.
        Dim cmd As New OleDbCommand("INSERT INTO Tab_DOREE (Mobarah_id, Team_1, Team_2,aldor) VALUES (?,?,'  [  ي  ] ',?);", connDoree)
        cmd.Parameters.AddWithValue("@Mobarah_id", count_Doree)
        cmd.Parameters.AddWithValue("@Team_1", Team_1)
        cmd.Parameters.AddWithValue("@aldor", aldor)

        If connDoree.State = ConnectionState.Closed Then connDoree.Open()
        cmd.ExecuteNonQuery()

        connDoree.Close()

        ' Advanced so that the next insert in any round continues the numbering.
        count_Doree = count_Doree + 1
    End Sub

    Sub Refresh_Tab_Team()

        ' Resets every team, flagged or not, to an empty x_team.
        Dim sqlx As String = "UPDATE Tab_teams SET x_team='';"
        Dim cmj As New OleDbCommand(sqlx, connDoree)

        If connDoree.State = ConnectionState.Closed Then connDoree.Open()
        cmj.ExecuteNonQuery()


        connDoree.Close()

    End Sub

    Sub Delet_Tab_Doree()

        ' Removes all matches, so the ids can restart from count_Doree = 1.
        Dim sql As String = "DELETE * FROM Tab_DOREE;"

        Dim cmd As New OleDbCommand(sql, connDoree)

        If connDoree.State = ConnectionState.Closed Then connDoree.Open()
        cmd.ExecuteNonQuery()

        connDoree.Close()

    End Sub

    Sub Update_dt_team()

        ' Fill adds rows to dt_Teams without clearing it, selecting the teams whose x_team is
        ' empty or Null.
        Dim cmdTeams As New OleDbDataAdapter("SELECT *  FROM  Tab_teams WHERE (((x_team)='') OR ((Tab_teams.x_team) Is Null));", connstring_Doree)
        cmdTeams.Fill(dt_Teams)
        cmdTeams.Dispose()

    End Sub

End Module
