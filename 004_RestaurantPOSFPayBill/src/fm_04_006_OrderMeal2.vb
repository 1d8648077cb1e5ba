Imports System.Data.OleDb
Public Class fm_04_006_OrderMeal2
    ''' <summary>
    ''' Refresh_Data sets this flag back to False each time it reloads the grid.
    ''' </summary>
    Public fm_04_006_OrderMeal2_dr As Boolean = False   '新增一筆單點後為 True
    ''' <summary>
    ''' grd_view1_CellClick sets this field and oS_ITEM below, and Refresh_Data uses both to put the
    ''' current cell back on the same line.
    ''' </summary>
    Public fm_04_006_oM_ITEM As Integer                  '目前餐點 M_ITEM
    Public fm_04_006_oS_ITEM As Integer                  '目前餐點 S_ITEM

    Private Sub fm_04_006_OrderMeal2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '鍵盤與功能表放在下方
        fm_SuperKeyBoard.TopLevel = False
        fm_SuperKeyBoard.FormBorderStyle = FormBorderStyle.None
        fm_SuperKeyBoard.Parent = pnl_KeyBoard
        fm_SuperKeyBoard.Dock = DockStyle.Fill
        fm_SuperKeyBoard.Show()
        '蓋在 Main_Form.Panel2 之上
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Recomputes the bill totals, loads the valid lines of SerNo (none for ""), puts the current
    ''' cell on the line fm_04_006_oM_ITEM/oS_ITEM (else the last line) and fills the total labels.
    ''' </summary>
    Public Sub Refresh_Data(ByVal SerNo As String)
        Dim ds As New DataSet
        Dim sSql As String
        Dim i As Integer

        fm_SuperKeyBoard.Refresh_Data()

        ' Only lines with INVALID = 0 are shown. A missing table number becomes a blank, and
        ' COMBO_FLAG 1 reads 是 while any other value reads 否.
        sSql = "Select SER_NO, M_ITEM, S_ITEM, PRD_ID, PRD_NAME, AMOUNT, PRICE, TOTAL_MON, STATUS, nvl(M_TABLE_NO,' ') M_TABLE_NO, nvl(S_TABLE_NO,' ') S_TABLE_NO, Decode(COMBO_FLAG,1,'是','否') COMBO_FLAG " & _
               "From TRAN_DET_TMP Where SER_NO = ? And INVALID = 0 Order By M_ITEM, S_ITEM, FLAVOR_ITEM "
        Using cmd As New OleDbCommand(sSql, Main_Form.fOraCon.OraCon)
            cmd.Parameters.AddWithValue("?", Trim(SerNo))
            Using da As New OleDbDataAdapter(cmd)
                da.Fill(ds)
            End Using
        End Using
        grd_view1.DataSource = ds.Tables(0)

        ' When no row matches, the loop ends with i equal to Rows.Count. With 3 rows, i is 3 and
        ' is clamped to 2, the last row. With no rows, i becomes -1 and no current cell is set.
        For i = 0 To grd_view1.Rows.Count - 1
            If grd_view1.Rows(i).Cells("M_ITEM").Value = fm_04_006_oM_ITEM And grd_view1.Rows(i).Cells("S_ITEM").Value = fm_04_006_oS_ITEM Then Exit For
        Next
        If i >= grd_view1.Rows.Count Then i = grd_view1.Rows.Count - 1
        If i >= 0 Then grd_view1.CurrentCell = grd_view1.Rows(i).Cells("PRD_NAME")
        fm_04_006_OrderMeal2_dr = False

        ' These two keypad calls run only after the grid has been filled and the current cell
        ' placed.
        fm_SuperKeyBoard.Refresh_Data1()
        fm_SuperKeyBoard.Fun_MON_AMOUNT()
    End Sub

    Public Sub Show_Message(ByVal Msg As String)
        lbl_msg.Text = Msg
        lbl_msg.Visible = True
    End Sub

    Public Sub Refresh_OrderChangeData()
        fm_Order.Show_Message_OC()
    End Sub

    '點選的餐點成為功能鍵的作用對象
    Private Sub grd_view1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_view1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' The header row gives RowIndex -1 and is ignored above. The chosen line's keys are stored
        ' as text in GlobalVB, then converted to Integer for the restore fields.
        GlobalVB.GSerNo = grd_view1.Rows(e.RowIndex).Cells("SER_NO").Value.ToString
        GlobalVB.GMItem = grd_view1.Rows(e.RowIndex).Cells("M_ITEM").Value.ToString
        GlobalVB.GSItem = grd_view1.Rows(e.RowIndex).Cells("S_ITEM").Value.ToString
        fm_04_006_oM_ITEM = GlobalVB.GMItem
        fm_04_006_oS_ITEM = GlobalVB.GSItem
    End Sub
End Class
