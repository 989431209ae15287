' Holds shared OleDb connections to three Jet databases under the db folder, plus small query
' helpers that use them. Each helper builds its own adapter from a SQL string and fills a fresh
' DataTable, then reduces it to a flag, a count or one value. Lod_MyLiset instead refills the
' shared dt_MyLiset and stores N_Col in N_colmun for other code to read.
Imports System.Data.OleDb

Module ConnModule
    Public DatabaseName As String = "Elnetra.mdb"
    Public Tadeer As String = "THD.mdb"
    Public Doreedb As String = "doree.mdb"
    ''' <summary>
    ''' The db\ path is relative, so each file is looked up under the process working directory.
    ''' </summary>
    Public connString As String = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= db\" + DatabaseName + ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
    Public conn As New OleDbConnection(connString)
    Public connStringT As String = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= db\" + Tadeer + ";User Id=admin;Password=;")
    Public connT As New OleDbConnection(connStringT)
    Public connstring_Doree As String = ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source= db\" + Doreedb + ";User Id=admin;Password=;")
    Public connDoree As New OleDbConnection(connstring_Doree)

    Public dt_MyLiset As New DataTable

    Public N_colmun As String = ""
    Public Function Lod_MyLiset(ByVal sql_liset As String, ByVal N_Col As String, ByVal tt As Object) As String
        ' Only rows are cleared, so columns from an earlier query stay in the table and Fill
        ' appends any new ones.
        dt_MyLiset.Rows.Clear()
        Dim dpA_MyLiset As New OleDbDataAdapter(sql_liset, connStringT)
        dpA_MyLiset.Fill(dt_MyLiset)
        dpA_MyLiset.Dispose()
        N_colmun = N_Col
        Return tt.Text & " " & XF_MyLiset.ListBox1.Text
    End Function
    Public hom_id As Integer = 1
    ''' <summary>
    ''' True when the query returns at least one row from Elnetra.mdb. Serch_Count_Table2 does the same
    ''' on THD.mdb.
    ''' </summary>
    Public Function Serch_Count_Table(ByVal Sql As String) As Boolean
        Dim tbl As New DataTable
        ' Fill opens conn if it is closed and closes it again afterwards, so callers need not
        ' manage the shared connection.
        Dim dA As New OleDbDataAdapter(Sql, conn)
        dA.Fill(tbl)
        dA.Dispose()
        If tbl.Rows.Count = 0 Then
            Serch_Count_Table = False
        Else
            Serch_Count_Table = True
        End If
        Return Serch_Count_Table
    End Function
    Public Function Serch_Count_Table2(ByVal Sql As String) As Boolean
        Dim tbl As New DataTable
        Dim dA As New OleDbDataAdapter(Sql, connT)
        dA.Fill(tbl)
        dA.Dispose()
        If tbl.Rows.Count = 0 Then
            Serch_Count_Table2 = False
        Else
            Serch_Count_Table2 = True
        End If
        Return Serch_Count_Table2
    End Function
    Public Function MRhalh_id() As Integer
        Dim tbl As New DataTable
        Dim dA As New OleDbDataAdapter("SELECT MRhalh FROM Tab_Home WHERE (((Tab_Home.Tab_id)=1));", conn)
        dA.Fill(tbl)
        dA.Dispose()
        ' Throws when Tab_Home has no row with Tab_id 1, and CInt throws if that MRhalh value is
        ' null.
        Return CInt(tbl.Rows(0)(0))
    End Function
    Public Function Count_Table(ByVal Sql As String) As Integer
        Dim tbl As New DataTable
        Dim dA As New OleDbDataAdapter(Sql, connDoree)

        dA.Fill(tbl)
        dA.Dispose()
        Count_Table = tbl.Rows.Count
        Return Count_Table
    End Function
End Module
