''' <summary>
''' Shift picker in front of the three shift reports. Qry_shiftRptNo (1, 2 or 3, set by
''' fm_36_001_RptReport) chooses fm_36_002_ShiftRpt1, fm_36_003_ShiftRpt2 or fm_36_004_ShiftRpt3,
''' which opens docked in Main_Form for the shift key yyyyMMdd_n, n being the SHIFT_DEF position
''' (as fm_08_001_ImmediateShift builds it).
''' </summary>
Public Class fm_36_001_01_ShiftInput
    Public Qry_shiftRptNo As Integer

    Private Sub fm_36_001_01_ShiftInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        [GLOBAL].SHIFT_SETUP_INI() '讀取班別設定檔
        cbo_Shift.Items.Clear()
        For i As Integer = 1 To shift_count
            cbo_Shift.Items.Add(shift_name(i) & "   " & ShiftBeginTime(i) & "~" & ShiftEndTime(i))
        Next
        If cbo_Shift.Items.Count > 0 Then cbo_Shift.SelectedIndex = 0
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim fm As Form
        If cbo_Shift.SelectedIndex < 0 Then Exit Sub
        Dim strShift As String = Format(dtp_ShiftDate.Value, "yyyyMMdd") & "_" & (cbo_Shift.SelectedIndex + 1)

        Select Case Qry_shiftRptNo
            Case 1
                fm_36_002_ShiftRpt1.Assigned_Shift = strShift
                fm = fm_36_002_ShiftRpt1
            Case 2
                fm_36_003_ShiftRpt2.Assigned_Shift = strShift
                fm = fm_36_003_ShiftRpt2
            Case Else
                fm_36_004_ShiftRpt3.Assigned_Shift = strShift
                fm = fm_36_004_ShiftRpt3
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

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub fm_36_001_01_ShiftInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
