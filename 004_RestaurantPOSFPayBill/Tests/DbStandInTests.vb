Imports Restaurant_POS_F_PayBill.RES_POS_Module

''' <summary>The code's DBmodule helpers against the stand-in database (MariaDB + stubs/OleDb).</summary>
Public Class DbStandInTests
    Private ReadOnly db As DBmodule

    Public Sub New()
        TestEnv.Start()
        db = New DBmodule(0)
        db.INSERT_SQL_Execute("create table if not exists DBPROV_A (ID varchar2(5), T date, N number)")
        db.INSERT_SQL_Execute("create table if not exists DBPROV_B (ID varchar2(5), DESCPT varchar2(20))")
        db.DELETE_SQL_Execute("delete from DBPROV_A")
        db.DELETE_SQL_Execute("delete from DBPROV_B")
    End Sub

    Private Function Rows(ByVal sql As String) As DataRowCollection
        Dim ds As New DataSet
        db.SELECT_SQL_Execute(ds, sql)
        Return ds.Tables(0).Rows
    End Function

    <Fact>
    Public Sub Select_insert_update_delete()
        db.INSERT_SQL_Execute("insert into DBPROV_A (ID,T,N) values ('1',to_date('2010/08/01 12:34:56','yyyy/mm/dd hh24:mi:ss'),'0')")
        db.INSERT_SQL_Execute("insert into DBPROV_A (ID,T,N) values ('2',to_date('20100802123456','yyyymmddhh24miss'),'')")
        db.UPDATE_SQL_Execute("update DBPROV_A set N = '1' where T = To_Date('2010/08/01 12:34:56','yyyy/MM/dd hh24:mi:ss')")
        Assert.Equal(1, Rows("select * from DBPROV_A where id='1'")(0)("n"))
        Assert.True(Rows("select * from dbprov_a where ID='1'")(0)("N") = "1")
        Assert.Equal(New DateTime(2010, 8, 2, 12, 34, 56), Rows("select T from DBPROV_A where N is null")(0)("T"))
        Assert.Equal(1, Rows("select * from DBPROV_A where T >= to_date('20100802','yyyymmdd') and T < to_date('2010/08/03','yyyy/mm/dd')").Count)
        db.DELETE_SQL_Execute("DELETE DBPROV_A WHERE ID = '2'")
        Assert.Equal(1, Rows("select * from DBPROV_A").Count)
    End Sub

    <Fact>
    Public Sub Transaction_commit_and_rollback()
        Dim ds As New DataSet
        Dim trans = db.OraCon.BeginTransaction
        db.INSERT_SQL_TExecute("insert into DBPROV_A (ID) values ('1')", trans)
        db.UPDATE_SQL_TExecute("update DBPROV_A set N = 5", trans)
        db.SELECT_SQL_TExecute(ds, "select * from DBPROV_A where N = 5", trans)
        Assert.Equal(1, ds.Tables(0).Rows.Count)
        trans.Rollback()
        Assert.Equal(0, Rows("select * from DBPROV_A").Count)
        trans = db.OraCon.BeginTransaction
        db.INSERT_SQL_TExecute("insert into DBPROV_A (ID) values ('2')", trans)
        db.DELETE_SQL_TExecute("delete DBPROV_A where ID = '9'", trans)
        trans.Commit()
        Assert.Equal(1, Rows("select * from DBPROV_A").Count)
    End Sub

    <Fact>
    Public Sub Outer_join_keeps_the_unmatched_row()
        db.INSERT_SQL_Execute("insert into DBPROV_A (ID) values ('1')")
        db.INSERT_SQL_Execute("insert into DBPROV_A (ID) values ('2')")
        db.INSERT_SQL_Execute("insert into DBPROV_B (ID,DESCPT) values ('1','一')")
        Dim r As DataRowCollection = Rows("select A.ID, B.DESCPT from DBPROV_A A, DBPROV_B B where A.ID = B.ID (+) order by A.ID")
        Assert.Equal(2, r.Count)
        Assert.Equal("一", r(0)("DESCPT"))
        Assert.True(IsDBNull(r(1)("DESCPT")))
    End Sub

    <Fact>
    Public Sub Sysdate_minus_a_date_is_days()
        db.INSERT_SQL_Execute("insert into DBPROV_A (ID,T) values ('1',to_date('" & Now.AddDays(-3).AddHours(-1).ToString("yyyyMMddHHmmss") & "','yyyymmddhh24miss'))")
        Assert.Equal(1, Rows("Select * From (Select ID From DBPROV_A Where Round(to_number(sysdate - T)) <= 3 )").Count)
        Assert.Equal(0, Rows("Select * From (Select ID From DBPROV_A Where Round(to_number(sysdate - T)) <= 2 )").Count)
    End Sub
End Class
