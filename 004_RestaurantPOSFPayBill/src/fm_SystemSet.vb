''' <summary>
''' System-settings menu, docked full-screen in Main_Form by the 系統設定 key (fm_SuperKeyBoard
''' Fun_SystemSet): a fixed grid of setup screen names, where clicking a name checks permission and
''' opens that screen inside Main_Form, as fm_36_001_RptReport does for reports. The Back strip
''' fm_SystemSet_r sits at its left; its Back rebuilds the ordering screen and closes this form.
''' </summary>
Public Class fm_SystemSet

#Region "FORM LOCAL VAR"
    Dim Q_Line1 As New DataTable("ParentTable")
    Dim row As DataRow
    Dim column As DataColumn
    Dim temp_count As Integer = 0       '每行個數
    Dim temp_AutoW As Integer  '寬度
    ' Each name is also the POS_PROG.PNAME looked up for the permission check and the key of the
    ' Select Case in dgv_SysDef_CellClick.
    Dim temp_SysDef() As String = {"班別設定", "餐點設定", "餐別設定", "調味設定", _
                                   "會員資料設定", "會員交易維護", "會員折扣設定", "餐點優惠設定", _
                                   "商店基本資料", "庫存管理", "報表資料查詢", "歷史資料刪除", _
                                   "發票區間設定", "發票回填", "資料庫備份", "使用者權限設定"}
#End Region

    Private Sub fm_SystemSet_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A disposed form cannot be shown again, so each visit needs a new instance; the Back strip
        ' inside it goes with it.
        Me.Dispose()
    End Sub

    Private Sub fm_SystemSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '設定資料表每行個數
        temp_count = 4
        '設定每格寬度
        temp_AutoW = 220

        SetDataGrid01()
        CreatTable_Q_Line1()
        For temp_j = 0 To temp_count - 1 Step 1
            dgv_SysDef.Columns(temp_j).DividerWidth = 3
        Next
        Show_SysDef()

        'Back 按鈕列
        fm_SystemSet_r.TopLevel = False
        fm_SystemSet_r.Parent = Me
        fm_SystemSet_r.WindowState = FormWindowState.Normal
        fm_SystemSet_r.Dock = DockStyle.Left
        fm_SystemSet_r.Show()
    End Sub

    Private Sub SetDataGrid01()
        Dim tempColCal As DataGridViewTextBoxColumn
        For temp_j = 0 To temp_count - 1 Step 1
            tempColCal = New DataGridViewTextBoxColumn()
            tempColCal.DataPropertyName = Format((temp_j), "00")
            tempColCal.Width = temp_AutoW
            tempColCal.SortMode = DataGridViewColumnSortMode.NotSortable
            dgv_SysDef.Columns.Add(tempColCal)
        Next
    End Sub

    Private Sub CreatTable_Q_Line1()
        For temp_I = 0 To temp_count - 1 Step 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format((temp_I), "00")
            Q_Line1.Columns.Add(column)
        Next
        Q_Line1.TableName = "SYS_DEF"
        dgv_SysDef.DataSource = Q_Line1
    End Sub

    ''' <summary>
    ''' Fills the table row by row: the cell at row I, slot J holds name I * temp_count + J.
    ''' </summary>
    Private Sub Show_SysDef()
        Q_Line1.Clear()
        For temp_I = 0 To (temp_SysDef.Length - 1) \ temp_count Step 1
            row = Q_Line1.NewRow '每行
            For temp_J = 0 To temp_count - 1 Step 1
                If temp_I * temp_count + temp_J < temp_SysDef.Length Then
                    row.Item(Format((temp_J), "00")) = temp_SysDef(temp_I * temp_count + temp_J)
                End If
            Next temp_J
            Q_Line1.Rows.Add(row)
        Next temp_I
    End Sub

    ''' <summary>
    ''' Opens the clicked screen as a docked child of Main_Form, after the permission check of its
    ''' POS_PROG code (no code found: no check).
    ''' </summary>
    Private Sub dgv_SysDef_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_SysDef.CellClick
        Dim temp_str As String = ""
        Dim temp_form As Form = Nothing
        If (e.ColumnIndex >= 0) AndAlso (e.RowIndex >= 0) Then
            Dim temp_name As String = dgv_SysDef.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            temp_str = Get_Dsc("PCODE", "POS_PROG", "PNAME", temp_name)
            '檢查使用權限
            If temp_str <> "" Then
                If Get_Form_Priv(temp_str) = False Then
                    fm_SuperKeyBoard.Fun_PopupMessage("無使用權限!")
                    Exit Sub
                End If
            End If
            Select Case temp_name
                Case "班別設定" : temp_form = fm_09_001_ShiftDef
                Case "餐點設定" : temp_form = fm_10_001_PrdDef
                Case "餐別設定" : temp_form = fm_10_004_PrdClass_Def
                Case "調味設定" : temp_form = fm_12_001_PrescriptionDef
                Case "會員資料設定" : temp_form = fm_14_001_VIPDef
                Case "會員交易維護" : temp_form = fm_15_001_VIPTransMainten
                Case "會員折扣設定" : temp_form = fm_16_001_VIPDiscSet
                Case "餐點優惠設定" : temp_form = fm_30_001_Prd_DISC
                Case "商店基本資料" : temp_form = fm_31_001_StoreContact
                Case "庫存管理" : temp_form = fm_34_001_StoreControl
                Case "報表資料查詢" : temp_form = fm_36_001_RptReport
                Case "歷史資料刪除" : temp_form = fm_37_001_HistoryData
                Case "發票區間設定" : temp_form = fm_38_001_RCPT_Intvl_Set
                Case "發票回填" : temp_form = fm_39_001_RCPT_BackFill_SelCnt
                Case "資料庫備份" : temp_form = fm_41_001_ExportDataBase
                Case "使用者權限設定" : temp_form = frm_PRIV_UserSet
            End Select
            '移除視窗的外匡 形成假的IN
            temp_form.StartPosition = FormStartPosition.CenterScreen
            temp_form.TopLevel = False
            temp_form.Parent = Main_Form
            temp_form.WindowState = FormWindowState.Maximized
            temp_form.Dock = DockStyle.Fill
            temp_form.Show()
            temp_form.BringToFront()
        End If
    End Sub

End Class
