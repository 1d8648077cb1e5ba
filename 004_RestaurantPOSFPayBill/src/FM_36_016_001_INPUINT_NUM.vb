''' <summary>
''' 媒體申報 (invoice media filing): the period input of FM_36_015_001_INPUINT_NUM under its own
''' title, then rebuilds that month's MONTH_RPT4 rows with NUMBER.Month_Rpt4_F_CRY.
''' </summary>
Public Class FM_36_016_001_INPUINT_NUM
    Inherits FM_36_015_001_INPUINT_NUM

    Public Sub New()
        lbl_Title.Text = "媒 體 申 報"
        Name = "FM_36_016_001_INPUINT_NUM"
    End Sub

    Protected Overrides Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Set_Period()
        Delete_Month_Rpt("MONTH_RPT4")
        Month_Rpt4_F_CRY()
        fm_SuperKeyBoard.Fun_PopupMessage(strTmp_YEAR & "年" & strTmp_MONTH & "月 媒體申報資料產生完成")
    End Sub
End Class
