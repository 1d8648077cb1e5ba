' Polls until the Oracle connection is up, then launches the POS pay-bill program and exits.
' Timer4 and BackgroundWorker1 take turns: each tick stops the timer and, unless it ends the
' program, hands a type-99 request to the worker, which retries the connection; the completion
' handler restarts the timer. JALNOVEX_CONN_FLAG, set by DBmodule, carries the result, and GAmount
' counts ticks toward giving up.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Check_DBConnection.RES_POS_Module
Imports System.Runtime.InteropServices

Public Class Main
    ''' <summary>
    ''' Constructing the form opens the connection at once on the UI thread, so the first tick can
    ''' already find JALNOVEX_CONN_FLAG True.
    ''' </summary>
    Public fOraCon As New DBmodule(0)

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Dim TmpFORMTYPE As [GLOBAL].JALNOVEX_DB_SQL
        ' Stopping the timer first means no tick fires while the worker is busy, so RunWorkerAsync
        ' is never called on a running worker.
        Timer4.Enabled = False
        GAmount = GAmount + 1
        ' On the 36th tick without a connection the program reports the failure and End terminates
        ' it; ticks 1 to 35 keep retrying.
        If GAmount = 36 Then
            Me.Visible = False
            Dim Tmpfechoice As New fm_Message(0, "資料庫未連線，請稍後再試!!!", 0)
            Tmpfechoice.ShowDialog()
            End
        End If

        If JALNOVEX_CONN_FLAG = True Then
            Dim ProcessInfo As New PROCESS_INFORMATION
            Dim RST As Boolean
            Dim StartupInfo As New STARTUPINFO
            RST = CreateProcess.CreateProcess("c:\\RES_POS\\Restaurant_POS_F_PayBill.exe", vbNullString, IntPtr.Zero, _
           IntPtr.Zero, 0, 0, IntPtr.Zero, _
           vbNullString, StartupInfo, ProcessInfo)
            ' Whether or not the launch succeeded, End stops this program, so the request below is
            ' sent only while the flag is False.
            If RST = False Then
                Me.Visible = False
                Dim Tmpfechoice As New fm_Message(0, "程式啟動失敗!!!", 0)
                Tmpfechoice.ShowDialog()
            End If
            End
        Else
            TmpFORMTYPE.pSQL_TYPE = 99
            TmpFORMTYPE.pSQLSTR = ""
        End If

        Me.BackgroundWorker1.RunWorkerAsync(TmpFORMTYPE)
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim TmpFORMTYPE As [GLOBAL].JALNOVEX_DB_SQL
        Dim dsReturn As New DataSet
        TmpFORMTYPE = CType(e.Argument, [GLOBAL].JALNOVEX_DB_SQL)
        Select Case TmpFORMTYPE.pSQL_TYPE
            Case 0
            Case 1
            Case 2
            ' Type 99 retries by constructing a new DBmodule, whose constructor sets
            ' JALNOVEX_CONN_FLAG; cases 0 to 2 do nothing and return an empty DataSet.
            Case 99
                '檢查資料庫是否已經連線
                fOraCon = New DBmodule(0)
        End Select
        e.Result = dsReturn
        dsReturn = Nothing
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Dim dsReturn As Object
        Dim dsData As New DataSet
        ' Re-enabling here starts the next tick only after the worker has finished.
        Timer4.Enabled = True
        ' the background worker completed or was cancelled
        dsReturn = Nothing
        If e.Cancelled = False AndAlso e.Error Is Nothing Then
            dsReturn = e.Result
        End If
        dsData = CType(dsReturn, DataSet)
    End Sub

End Class
