Imports System.Data.OleDb

''' <summary>
''' 媒體申報 (invoice media filing): the same period input as FM_36_015_001_INPUINT_NUM, then
''' rebuilds that month's MONTH_RPT4 rows with NUMBER.Month_Rpt4_F_CRY.
''' </summary>
Public Class FM_36_016_001_INPUINT_NUM

    Private Sub FM_36_016_001_INPUINT_NUM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nud_Year.Value = Year(Now)
        cbo_Month.SelectedIndex = Month(Now) - 1
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        strTmp_YEAR = Format(nud_Year.Value, "0000")
        strTmp_MONTH = cbo_Month.Text
        strTmp_DATA = strTmp_YEAR & "/" & strTmp_MONTH
        mon_nType = "2"

        ' Month_Rpt4_F_CRY only inserts, so the month's earlier rows go first.
        Using cmd As New OleDbCommand("Delete From MONTH_RPT4 Where MONTH_TAG = ?", Main_Form.fOraCon.OraCon)
            cmd.Parameters.AddWithValue("?", strTmp_DATA)
            cmd.ExecuteNonQuery()
        End Using
        Month_Rpt4_F_CRY()
        fm_SuperKeyBoard.Fun_PopupMessage(strTmp_YEAR & "年" & strTmp_MONTH & "月 媒體申報資料產生完成")
    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub FM_36_016_001_INPUINT_NUM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
End Class
