Imports Restaurant_POS_F_PayBill.RES_POS_Module

''' <summary>The code's DBmodule helpers against the stand-in database (MariaDB + stubs/OleDb), on rows keyed DBPROV*.</summary>
Public Class DbStandInTests
    Implements IDisposable
    Private ReadOnly db As DBmodule

    Public Sub New()
        TestEnv.Start()
        db = New DBmodule(0)
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        db.DELETE_SQL_Execute("delete from TRAN_DET where SER_NO like 'DBPROV%'")
        db.DELETE_SQL_Execute("delete from TRAN_MAS where SER_NO like 'DBPROV%'")
        db.DELETE_SQL_Execute("delete from PRD_MAS where PRD_ID like 'DBP%'")
        db.DELETE_SQL_Execute("delete from PRD_GROUP_DEF where PRD_ID like 'DBP%'")
        db.DELETE_SQL_Execute("delete from PRD_CLASS_DEF where PRD_CLASS like 'DBP%'")
    End Sub

    Private Function Rows(ByVal sql As String) As DataRowCollection
        Dim ds As New DataSet
        db.SELECT_SQL_Execute(ds, sql)
        Return ds.Tables(0).Rows
    End Function

    <Fact>
    Public Sub Select_insert_update_delete()
        db.INSERT_SQL_Execute("insert into TRAN_DET (LOGIN_TIME,SER_NO,M_ITEM,TAX_TYPE) values (to_date('20100801123456','yyyymmddhh24miss'),'DBPROV1',1,'')")
        db.INSERT_SQL_Execute("insert into TRAN_DET (LOGIN_TIME,SER_NO,M_ITEM) values (to_date('20100802123456','yyyy/mm/dd hh24:mi:ss'),'DBPROV2','2')")
        db.UPDATE_SQL_Execute("update　TRAN_DET　set STATUS = '1' where LOGIN_TIME = to_date('2010/08/01 12:34:56','yyyy/MM/dd hh24:mi:ss')")
        Dim r As DataRowCollection = Rows("select * from tran_det where ser_no = 'DBPROV1'")
        Assert.True(r(0)("status") = 1 AndAlso r(0)("STATUS") = "1" AndAlso IsDBNull(r(0)("TAX_TYPE")))
        Assert.Equal(New DateTime(2010, 8, 1, 12, 34, 56), r(0)("LOGIN_TIME"))
        Assert.Equal(1, Rows("select * from TRAN_DET where LOGIN_TIME > = to_date('20100802','yyyymmdd') and LOGIN_TIME < to_date('2010/08/03','yyyy/mm/dd') and SER_NO like 'DBPROV%'").Count)
        db.DELETE_SQL_Execute("DELETE TRAN_DET WHERE SER_NO = 'DBPROV2'")
        Assert.Equal(1, Rows("select * from TRAN_DET where SER_NO like 'DBPROV%'").Count)
    End Sub

    <Fact>
    Public Sub Transaction_commit_and_rollback()
        Dim ds As New DataSet
        Dim trans = db.OraCon.BeginTransaction
        db.INSERT_SQL_TExecute("insert into TRAN_DET (SER_NO,M_ITEM) values ('DBPROV1',1)", trans)
        db.UPDATE_SQL_TExecute("update TRAN_DET set AMOUNT = 5 where SER_NO = 'DBPROV1'", trans)
        db.SELECT_SQL_TExecute(ds, "select * from TRAN_DET where AMOUNT = 5 and SER_NO = 'DBPROV1'", trans)
        Assert.Equal(1, ds.Tables(0).Rows.Count)
        trans.Rollback()
        Assert.Equal(0, Rows("select * from TRAN_DET where SER_NO like 'DBPROV%'").Count)
        trans = db.OraCon.BeginTransaction
        db.INSERT_SQL_TExecute("insert into TRAN_DET (SER_NO,M_ITEM) values ('DBPROV2',1)", trans)
        db.DELETE_SQL_TExecute("delete TRAN_DET where SER_NO = 'DBPROV9'", trans)
        trans.Commit()
        Assert.Equal(1, Rows("select * from TRAN_DET where SER_NO like 'DBPROV%'").Count)
    End Sub

    ''' <summary>fm_36_014_Store_RPT's join: a product without a group row, and a group without a class row, are kept.</summary>
    <Fact>
    Public Sub Outer_joins_keep_unmatched_rows()
        db.INSERT_SQL_Execute("insert into PRD_MAS (PRD_ID,PRD_NAME) values ('DBP01','甲')")
        db.INSERT_SQL_Execute("insert into PRD_MAS (PRD_ID,PRD_NAME) values ('DBP02','乙')")
        db.INSERT_SQL_Execute("insert into PRD_GROUP_DEF (PRD_CLASS,PRD_ID) values ('DBP99','DBP01')")
        Dim r As DataRowCollection = Rows("select A.PRD_CLASS,B.CLASS_DESC,C.PRD_ID,C.PRD_NAME from PRD_GROUP_DEF A,PRD_CLASS_DEF B,PRD_MAS C" &
                                          " where A.PRD_CLASS = B.PRD_CLASS (+) and C.PRD_ID = A.PRD_ID (+)  and C.PRD_ID like 'DBP%' order by C.PRD_ID")
        Assert.Equal(2, r.Count)
        Assert.Equal("DBP99", r(0)("PRD_CLASS"))
        Assert.True(IsDBNull(r(0)("CLASS_DESC")) AndAlso IsDBNull(r(1)("PRD_CLASS")))
    End Sub

    ''' <summary>fm_42_001_PrintBillData's filter: sysdate - END_TIME is a number of days.</summary>
    <Fact>
    Public Sub Sysdate_minus_a_date_is_days()
        db.INSERT_SQL_Execute("insert into TRAN_MAS (LOGIN_TIME,SER_NO,END_TIME) values (sysdate,'DBPROV1',to_date('" & Now.AddDays(-3).AddHours(-1).ToString("yyyyMMddHHmmss") & "','yyyymmddhh24miss'))")
        Dim sql As String = "Select SER_NO From ( (Select SER_NO From TRAN_MAS Where INVALID = 0 And Round(to_number(sysdate - END_TIME)) <= {0} ) ) Where SER_NO = 'DBPROV1'"
        Assert.Equal(1, Rows(String.Format(sql, 3)).Count)
        Assert.Equal(0, Rows(String.Format(sql, 2)).Count)
    End Sub
End Class
