Imports System.Data.OleDb

''' <summary>
''' Period input for the three invoice reports. It sets the GlobalVB period values NUMBER.vb and the
''' viewers read, rebuilds that month's MONTH_RPTn rows and opens the viewer NUMGLOBAL names (set by
''' fm_36_001_RptReport): 1 發票明細表 → MONTH_RPT3 / FM_36_015_002_MONTH_NUM3, 2 發票月報表 →
''' MONTH_RPT1 / NUM1, 3 發票銷售統計表 → MONTH_RPT2 / NUM2.
''' </summary>
Public Class FM_36_015_001_INPUINT_NUM

    Private Sub FM_36_015_001_INPUINT_NUM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nud_Year.Value = Year(Now)
        cbo_Month.SelectedIndex = Month(Now) - 1
    End Sub

    ''' <summary>Sets the GlobalVB period values from the chosen year and month.</summary>
    Protected Sub Set_Period()
        strTmp_YEAR = Format(nud_Year.Value, "0000")
        strTmp_MONTH = cbo_Month.Text
        ' MONTH_TAG is written as strTmp_YEAR/strTmp_MONTH and the viewers filter it by strTmp_DATA.
        strTmp_DATA = strTmp_YEAR & "/" & strTmp_MONTH
        ' TRAN_MAS.PRINT_RCPT is 2 for a bill with an invoice (二聯式), the CRPT_TYPE NUMBER.vb writes.
        mon_nType = "2"
    End Sub

    Protected Overridable Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim fm As Form
        Set_Period()

        Select Case NUMGLOBAL
            Case 1
                Delete_Month_Rpt("MONTH_RPT3")
                Month_Rpt3_F_CRY()
                fm = FM_36_015_002_MONTH_NUM3
            Case 2
                Delete_Month_Rpt("MONTH_RPT1")
                Month_Rpt1_F_CRY()
                fm = FM_36_015_002_MONTH_NUM1
            Case Else
                Delete_Month_Rpt("MONTH_RPT2")
                Month_Rpt2_F_CRY()
                fm = FM_36_015_002_MONTH_NUM2
        End Select
        Me.Close()

        fm.StartPosition = FormStartPosition.CenterScreen
        fm.TopLevel = False
        fm.Parent = Main_Form
        fm.WindowState = FormWindowState.Maximized
        fm.Dock = DockStyle.Fill
        fm.Show()
        fm.BringToFront()
    End Sub

    ''' <summary>The NUMBER.vb generators only insert, so the month's earlier rows go first.</summary>
    Protected Sub Delete_Month_Rpt(ByVal strTable As String)
        Using cmd As New OleDbCommand("Delete From " & strTable & " Where MONTH_TAG = ?", Main_Form.fOraCon.OraCon)
            cmd.Parameters.AddWithValue("?", strTmp_DATA)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub FM_36_015_001_INPUINT_NUM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
End Class
