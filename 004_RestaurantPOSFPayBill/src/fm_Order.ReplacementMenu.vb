' Adds ordered meals and drives the replaceable-meal menu on the order form. Add_Meal1 writes
' either one item or a combo header with its component lines into TRAN_DET_TMP inside one OLE DB
' transaction, and numbers them after the serial's current highest M_ITEM. Show_PRD_Class_OC lays
' class descriptions into Q_Line4 in rows of temp_count cells, and the Prev/Next buttons scroll
' that grid two rows at a time using temp_nowindex_Class_OC and the last-row index
' temp_prdclass_quonum_OC that it sets. Clicking a class calls Show_PRD_Name_OC3 when the left
' form is fm_04_006_OrderMeal2, and that method fills Q_Line5 with either a class's stand-alone
' products or the replacement choices for the combo line selected in that form's grid.
Partial Public Class fm_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' UserID is not read in this body. All reads and inserts go through the same transaction, so a
    ''' combo header and its components are committed together or rolled back together.
    ''' </summary>
    Private Sub Add_Meal1(ByVal SerNo As String, ByVal UserID As String, ByVal MachineNo As String, ByVal pType As Boolean, ByVal pPrdID As String)
        '2020.02.12 新增單點及套餐資料  by.原新增單品
        'pType為False時，pPrdID為套餐ID；pType為True時，pPrdID為餐點ID

        '串接之Dataset 
        Dim objDset As New DataSet
        ' Holds the per-component PRD_MAS lookups so that objDset can keep the COMBO_DATA rows
        ' while the component loop walks them.
        Dim objDset2 As New DataSet
        Dim tran_class As Integer
        Dim strsql As String
        Dim maxItem As Integer
        Dim orderTimes As Integer
        Dim loginTime As String
        Dim sPrdName As String
        Dim i As Integer
        Dim orderTime As String
        Dim maxSitem As Integer
        ' Left at its default of 0, so the single item or combo header gets S_ITEM 0, and each
        ' combo component then increments it to 1, 2, 3 and so on.
        Dim j As Integer
        ' Both stay 0 in every branch and are written into the component and single-item rows.
        Dim combo_flag, disp_flag As Integer
        '開啟 transaction
        Dim trans As System.Data.OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction()

        Dim mFm As fm_Message
        '取得最大值
        Try

            strsql = "select nvl(max(M_ITEM),0)+1 mitem,nvl(max(order_times),0) ordertimes from TRAN_DET_TMP where SER_NO='" & Replace(SerNo, "'", "''") & "' "
            Main_Form.fOraCon.SELECT_SQL_TExecute(objDset, strsql, trans)
            maxItem = CInt(objDset.Tables(0).Rows(0)("mitem"))
            orderTimes = CInt(objDset.Tables(0).Rows(0)("ordertimes"))

            ' The master row supplies LOGIN_TIME, which is copied into every detail row as a
            ' yyyymmddhh24miss string converted back with to_date.
            strsql = "select to_char(LOGIN_TIME,'yyyymmddhh24miss') lt from TRAN_MAS_TMP where SER_NO='" & Replace(SerNo, "'", "''") & "' "
            Main_Form.fOraCon.SELECT_SQL_TExecute(objDset, strsql, trans)
            If objDset.Tables(0).Rows.Count > 0 Then
                loginTime = objDset.Tables(0).Rows(0)("lt").ToString.Trim

            Else
                ' If the serial has no master row, the transaction is rolled back and the method
                ' returns without showing any message.
                trans.Rollback()    '失敗則取消交易
                Exit Sub

            End If

            ' Stays 1 and is written in the same column position for every row inserted here.
            maxSitem = 1

            If pType = False Then
                strsql = "select PRD_NAME from PRD_MAS where PRD_ID='" & Replace(pPrdID, "'", "''") & "' "
                Main_Form.fOraCon.SELECT_SQL_TExecute(objDset, strsql, trans)
                sPrdName = objDset.Tables(0).Rows(0)("PRD_NAME")

                ' Reads the database clock once so the combo header and all its components carry
                ' an identical ORDER_TIME. The single-item branch uses sysdate directly instead.
                strsql = "select to_char(sysdate,'yyyymmddhh24miss') sd from DUAL "
                Main_Form.fOraCon.SELECT_SQL_TExecute(objDset, strsql, trans)
                orderTime = objDset.Tables(0).Rows(0)("sd").ToString.Trim

                ' Combo header row: COMBO_FLAG '1', PRICE taken from PRD_MAS for the combo ID,
                ' AMOUNT 1, and S_ITEM 0. The 28 listed columns line up one to one with the 28
                ' values appended below.
                strsql = "insert into TRAN_DET_TMP (LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,MACHINE_NO,ORDER_TIME,ORDER_TIMES,M_ITEM,S_ITEM,PRD_ID,PRD_NAME,COMBO_FLAG,PRICE,AMOUNT,TRAN_CLASS,DISC_MON,DIF_MON,TAX_TYPE,TAX_MON,TAX_FREE,FLAVOR_ITEM,FLAVOR_ID,TAKEOUT,STATUS,MEAL_PRTED,ORDER_PRTED,INVALID,TOTAL_MON) values ("
                strsql = strsql & "to_date('" & loginTime & "','yyyymmddhh24miss'),"
                strsql = strsql & "'" & Replace(SerNo, "'", "''") & "',"
                strsql = strsql & "'',"
                strsql = strsql & "'',"
                strsql = strsql & "'" & Replace(MachineNo, "'", "''") & "',"
                strsql = strsql & "to_date('" & orderTime & "','yyyymmddhh24miss'),"
                strsql = strsql & "'" & orderTimes.ToString.Trim & "',"
                strsql = strsql & "'" & maxItem.ToString.Trim & "',"
                strsql = strsql & "'" & j.ToString.Trim & "',"
                strsql = strsql & "'" & Replace(pPrdID, "'", "''") & "',"
                strsql = strsql & "'" & Replace(sPrdName, "'", "''") & "',"
                strsql = strsql & "'1',"
                strsql = strsql & "'" & Get_Dsc_Trans("PRICE", "PRD_MAS", "PRD_ID", pPrdID, trans) & "',"
                strsql = strsql & "'1',"
                ' Get_Tran_Class's return value fills this slot, and the tran_class variable
                ' passed to it fills the next one.
                strsql = strsql & "'" & Get_Tran_Class(pPrdID, tran_class, trans) & "',"
                strsql = strsql & "'" & tran_class & "',"
                strsql = strsql & "'0',"
                strsql = strsql & "'',"
                strsql = strsql & "'0',"
                strsql = strsql & "'0',"
                strsql = strsql & "'',"
                strsql = strsql & "'',"
                strsql = strsql & "'" & maxSitem & "',"
                strsql = strsql & "'0',"
                strsql = strsql & "'0',"
                strsql = strsql & "'0',"
                strsql = strsql & "'0',"
                strsql = strsql & "'0'"
                strsql = strsql & ")"

                Main_Form.fOraCon.INSERT_SQL_TExecute(strsql, trans)

                ' Components are read in ITM order, so their S_ITEM numbers follow the combo
                ' definition's order.
                strsql = "select PRD_ID,ITM from COMBO_DATA where COMBO_ID='" & Replace(pPrdID, "'", "''") & "' order by ITM"
                Main_Form.fOraCon.SELECT_SQL_TExecute(objDset, strsql, trans)
                If objDset.Tables(0).Rows.Count > 0 Then
                    For i = 0 To objDset.Tables(0).Rows.Count - 1
                        j = j + 1  '項次
                        combo_flag = 0
                        disp_flag = 0
                        strsql = "select PRD_NAME from PRD_MAS where PRD_ID='" & Replace(objDset.Tables(0).Rows(i)("PRD_ID").ToString.Trim, "'", "''") & "' "
                        Main_Form.fOraCon.SELECT_SQL_TExecute(objDset2, strsql, trans)
                        sPrdName = objDset2.Tables(0).Rows(0)("PRD_NAME")

                        ' Component row: same LOGIN_TIME, ORDER_TIME, ORDER_TIMES and M_ITEM as
                        ' the header, COMBO_FLAG '1', and price '0', so the combo's charge appears
                        ' only on the header.
                        strsql = "insert into TRAN_DET_TMP (LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,MACHINE_NO,ORDER_TIME,ORDER_TIMES,M_ITEM,S_ITEM,PRD_ID,PRD_NAME,COMBO_FLAG,PRICE,AMOUNT,TRAN_CLASS,DISC_MON,DIF_MON,TAX_TYPE,TAX_MON,TAX_FREE,FLAVOR_ITEM,FLAVOR_ID,TAKEOUT,STATUS,MEAL_PRTED,ORDER_PRTED,INVALID,TOTAL_MON) values ("
                        strsql = strsql & "to_date('" & loginTime & "','yyyymmddhh24miss'),"
                        strsql = strsql & "'" & Replace(SerNo, "'", "''") & "',"
                        strsql = strsql & "'',"
                        strsql = strsql & "'',"
                        strsql = strsql & "'" & Replace(MachineNo, "'", "''") & "',"
                        strsql = strsql & "to_date('" & orderTime & "','yyyymmddhh24miss'),"
                        strsql = strsql & "'" & orderTimes.ToString.Trim & "',"
                        strsql = strsql & "'" & maxItem.ToString.Trim & "',"
                        strsql = strsql & "'" & j.ToString.Trim & "',"
                        strsql = strsql & "'" & Replace(objDset.Tables(0).Rows(i)("PRD_ID").ToString.Trim, "'", "''") & "',"
                        strsql = strsql & "'" & Replace(sPrdName, "'", "''") & "',"
                        strsql = strsql & "'1',"
                        strsql = strsql & "'0',"
                        strsql = strsql & "'1',"
                        ' Called with pPrdID, the combo's ID, so every component takes the class
                        ' values computed for the combo rather than for itself.
                        strsql = strsql & "'" & Get_Tran_Class(pPrdID, tran_class, trans) & "',"
                        strsql = strsql & "'" & tran_class & "',"
                        strsql = strsql & "'0',"
                        strsql = strsql & "'',"
                        strsql = strsql & "'0',"
                        strsql = strsql & "'0',"
                        strsql = strsql & "'',"
                        strsql = strsql & "'',"
                        strsql = strsql & "'" & maxSitem & "',"
                        strsql = strsql & "'0',"
                        strsql = strsql & "'" & disp_flag & "',"
                        strsql = strsql & "'" & combo_flag & "',"
                        strsql = strsql & "'0',"
                        strsql = strsql & "'0'"
                        strsql = strsql & ")"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(strsql, trans)
                    Next
                Else
                    ' A combo with no COMBO_DATA rows rolls back, which also discards the header
                    ' already inserted above, then tells the user no combo details were found.
                    trans.Rollback()    '失敗則取消交易
                    mFm = New fm_Message(0, "查無套餐明細!!!", 0)
                    mFm.ShowDialog()
                    Exit Sub
                End If
            Else
                ' Single-item path: one row with COMBO_FLAG '0', S_ITEM 0, and the item's own
                ' PRD_MAS price.
                If pType = True Then
                    combo_flag = 0
                    disp_flag = 0
                    strsql = "select PRD_NAME from PRD_MAS where PRD_ID='" & Replace(pPrdID, "'", "''") & "' "
                    Main_Form.fOraCon.SELECT_SQL_TExecute(objDset, strsql, trans)
                    sPrdName = objDset.Tables(0).Rows(0)("PRD_NAME")

                    strsql = "insert into TRAN_DET_TMP (LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,MACHINE_NO,ORDER_TIME,ORDER_TIMES,M_ITEM,S_ITEM,PRD_ID,PRD_NAME,COMBO_FLAG,PRICE,AMOUNT,TRAN_CLASS,DISC_MON,DIF_MON,TAX_TYPE,TAX_MON,TAX_FREE,FLAVOR_ITEM,FLAVOR_ID,TAKEOUT,STATUS,MEAL_PRTED,ORDER_PRTED,INVALID,TOTAL_MON) values ("
                    strsql = strsql & "to_date('" & loginTime & "','yyyymmddhh24miss'),"
                    strsql = strsql & "'" & Replace(SerNo, "'", "''") & "',"
                    strsql = strsql & "'',"
                    strsql = strsql & "'',"
                    strsql = strsql & "'" & Replace(MachineNo, "'", "''") & "',"
                    strsql = strsql & "sysdate,"
                    strsql = strsql & "'" & orderTimes.ToString.Trim & "',"
                    strsql = strsql & "'" & maxItem.ToString.Trim & "',"
                    strsql = strsql & "'" & j.ToString.Trim & "',"
                    strsql = strsql & "'" & Replace(pPrdID, "'", "''") & "',"
                    strsql = strsql & "'" & Replace(sPrdName, "'", "''") & "',"
                    strsql = strsql & "'0',"
                    strsql = strsql & "'" & Get_Dsc_Trans("PRICE", "PRD_MAS", "PRD_ID", pPrdID, trans) & "',"
                    strsql = strsql & "'1',"
                    strsql = strsql & "'" & Get_Tran_Class(pPrdID, tran_class, trans) & "',"
                    strsql = strsql & "'" & tran_class & "',"
                    strsql = strsql & "'0',"
                    strsql = strsql & "'',"
                    strsql = strsql & "'0',"
                    strsql = strsql & "'0',"
                    strsql = strsql & "'',"
                    strsql = strsql & "'',"
                    strsql = strsql & "'" & maxSitem & "',"
                    strsql = strsql & "'0',"
                    strsql = strsql & "'" & disp_flag & "',"
                    strsql = strsql & "'" & combo_flag & "',"
                    strsql = strsql & "'0',"
                    strsql = strsql & "'0'"
                    strsql = strsql & ")"
                    Main_Form.fOraCon.INSERT_SQL_TExecute(strsql, trans)
                End If
            End If

            ' Commit happens only after every insert has succeeded. The success message is shown
            ' after the commit.
            trans.Commit()  '成功則認可

            mFm = New fm_Message(0, "點餐成功!!!", 0)
            mFm.ShowDialog()

        Catch ex As Exception
            ' Any exception from a query, a missing PRD_MAS row, or a helper undoes all inserts,
            ' and the exception text is shown to the user.
            trans.Rollback()    '失敗則取消交易

            mFm = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            mFm.ShowDialog()

        End Try
        objDset = Nothing
        objDset2 = Nothing
    End Sub
    Private Sub Add_Meal2(ByVal SerNo As String, ByVal UserID As String, ByVal MachineNo As String, ByVal pType As Boolean, ByVal pPrdID As String)

    End Sub
    ''' <summary>
    ''' Only CLASS_DESC is read from the selected columns. Rows are laid out left to right and then
    ''' top to bottom, so class k lands at row k \ temp_count, column k Mod temp_count.
    ''' </summary>
    Private Sub Show_PRD_Class_OC()  '顯示平台上之餐點類別
        Dim i, j As Integer
        Dim conData As New DataSet
        Dim SqlStr As String

        SqlStr = "select * " & _
                    "from PRD_CLASS_DEF " & _
                    "order by PRD_CLASS"

        Main_Form.fOraCon.SELECT_SQL_Execute(conData, SqlStr)

        Q_Line4.Clear()
        If conData.Tables(0).Rows.Count Then

            ' Index of the last grid row that holds a class. For example, with 12 classes and a
            ' temp_count of 5 it is 11 \ 5 = 2, and temp = 11 Mod 5 = 1 is the column of the last
            ' class.
            temp_prdclass_quonum_OC = (conData.Tables(0).Rows.Count - 1) \ temp_count
            Dim temp As Integer = (conData.Tables(0).Rows.Count - 1) Mod temp_count
            ' Rounds the row count up to the next multiple of 4 past the last filled row. In the
            ' example, (2 \ 4 + 1) * 4 = 4 rows, so row 3 is blank padding.
            Dim temp_row As Integer = (temp_prdclass_quonum_OC \ 4 + 1) * 4

            '第一個迴圈，決定要出現幾列
            For i = 0 To temp_row - 1
                row = Q_Line4.NewRow  '新增一列

                '第二個迴圈，假設除不盡，要在最後多出一列，決定要出現幾個欄位
                For j = 0 To (temp_count - 1)

                    ' Positions past the end become empty strings. The next check stops filling
                    ' each row at column temp only in the final padded row, so the remaining
                    ' columns of that row are never assigned.
                    If ((i * temp_count) + j) >= conData.Tables(0).Rows.Count Then
                        row(Format(j, "00")) = ""
                    ElseIf conData.Tables(0).Rows(i * temp_count + j)("CLASS_DESC") = "套餐" Then
                        row(Format(j, "00")) = "預設可替換餐點"
                    Else
                        row(Format(j, "00")) = conData.Tables(0).Rows(i * temp_count + j)("CLASS_DESC")
                    End If
                    If (i = temp_row - 1) And (j = temp) Then
                        Exit For
                    End If
                Next
                Q_Line4.Rows.Add(row)
            Next
            ' Mono's grid, unlike .NET's, makes no cell current when rows are added to its bound table; the code reads CurrentRow.
            If dgv_PrdClass_OC.CurrentCell Is Nothing Then dgv_PrdClass_OC.CurrentCell = dgv_PrdClass_OC(0, 0)
            ' Scroll buttons appear only when the classes fill more than two rows of temp_count
            ' cells.
            If conData.Tables(0).Rows.Count > (temp_count * 2) Then
                btn_PrdClass_Prev_OC.Visible = True
                btn_PrdClass_Next_OC.Visible = True
            Else
                btn_PrdClass_Prev_OC.Visible = False
                btn_PrdClass_Next_OC.Visible = False
            End If
        End If
        conData = Nothing
    End Sub
    ''' <summary>
    ''' Moves the first visible row up by two and clamps at row 0. For example, from index 1 it goes
    ''' to 0 rather than -1.
    ''' </summary>
    Private Sub btn_PrdClass_Prev_OC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_PrdClass_Prev_OC.Click
        '往上捲動
        If ((temp_nowindex_Class_OC - 2)) > 0 Then
            temp_nowindex_Class_OC = temp_nowindex_Class_OC - 2
            dgv_PrdClass_OC.FirstDisplayedScrollingRowIndex = temp_nowindex_Class_OC
        ElseIf (temp_nowindex_Class_OC - 2) <= 0 Then
            temp_nowindex_Class_OC = 0
            dgv_PrdClass_OC.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Moves down two rows only while the target is before the last filled row index. Reaching it
    ''' exactly sets (quonum \ 2) * 2, which equals the target whenever quonum is even. Beyond that,
    ''' clicks do nothing.
    ''' </summary>
    Private Sub btn_PrdClass_Next_OC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_PrdClass_Next_OC.Click
        '往下捲動
        If (temp_nowindex_Class_OC + 2) < temp_prdclass_quonum_OC Then
            temp_nowindex_Class_OC = temp_nowindex_Class_OC + 2
            dgv_PrdClass_OC.FirstDisplayedScrollingRowIndex = temp_nowindex_Class_OC
        ElseIf (temp_nowindex_Class_OC + 2) = temp_prdclass_quonum_OC Then
            temp_nowindex_Class_OC = (temp_prdclass_quonum_OC \ 2) * 2
            dgv_PrdClass_OC.FirstDisplayedScrollingRowIndex = (temp_prdclass_quonum_OC \ 2) * 2
        End If
    End Sub
    ''' <summary>
    ''' Header clicks arrive with a negative row or column and are ignored. The text is read through
    ''' CurrentRow, so the clicked cell must already be current.
    ''' </summary>
    Public Sub dgv_PrdClass_OC_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdClass_OC.CellClick
        '點選餐點種類
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If Not IsDBNull(dgv_PrdClass_OC.CurrentRow.Cells(e.ColumnIndex).Value) Then

                ' The first and last two branches do nothing. Only the fm_04_006_OrderMeal2 case,
                ' which is tested against temp_old_form_l while the others test temp_old_form_r,
                ' fills the product list.
                If temp_old_form_r.Name = "fm_04_001_OrderMeal" Then
                    '清單左側新增方式為選擇欲點餐種類
                ElseIf temp_old_form_l.Name = "fm_04_006_OrderMeal2" Then
                    '清單左側餐點改為左側選單所選取之資料
                    If dgv_PrdClass_OC.CurrentRow.Cells(e.ColumnIndex).Value = "預設可替換餐點" Then
                        Show_PRD_Name_OC3(dgv_PrdClass_OC.CurrentRow.Cells(e.ColumnIndex).Value)
                    Else
                        ' Ordinary classes are translated from their displayed CLASS_DESC into a
                        ' PRD_CLASS code through Get_Dsc before listing, while the
                        ' replaceable-meal label is passed unchanged.
                        Show_PRD_Name_OC3(Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass_OC.CurrentRow.Cells(e.ColumnIndex).Value))
                    End If
                    gpb_PrdName_OC.Text = "<" & dgv_PrdClass_OC.CurrentRow.Cells(e.ColumnIndex).Value & ">  餐點  清單"
                    Show_Message_OC()
                ElseIf temp_old_form_r.Name = "fm_04_003_AddMeal" Then

                ElseIf temp_old_form_r.Name = "fm_04_004_AddMeal" Then

                End If

                ' The checkbox is ticked only for these two class descriptions and cleared for
                ' every other non-null cell.
                If dgv_PrdClass_OC.CurrentRow.Cells(e.ColumnIndex).Value = "甜點" Or dgv_PrdClass_OC.CurrentRow.Cells(e.ColumnIndex).Value = "無酒精飲料" Then
                    ''顯示副餐 
                    chk_UnderGround_OC.Checked = True
                Else
                    ''不顯示副餐
                    chk_UnderGround_OC.Checked = False
                End If
            Else
                '顯示所有餐點
                Show_PRD_Name_OC("")
            End If
        End If
    End Sub
    Public Sub Show_PRD_Name_OC(ByVal pPrd_Class As String)

    End Sub

    Public Sub Show_PRD_Name_OC1(ByVal pPrd_Class As String)


    End Sub
    Public Sub Show_PRD_Name_OC2(ByVal pPrd_Class As String)

    End Sub
    ''' <summary>
    ''' Two modes. The replaceable-meal label lists the substitutes for the combo line selected in
    ''' fm_04_006_OrderMeal2.grd_view1, and any other value is treated as a PRD_CLASS code. Both
    ''' modes rebuild Q_Line5 and set temp_prdname_quonum_OC for paging.
    ''' </summary>
    Public Sub Show_PRD_Name_OC3(ByVal pPrd_Class As String)
        Dim i, j As Integer
        Dim conData As New DataSet
        Dim SqlStr As String
        Dim H_PrdID As String
        Dim TC_PrdID As String
        Dim ITM_0_H As String
        Dim SER_NO As String
        Dim M_ITEM As String
        Dim LOGIN_TIME As String

        If pPrd_Class = "預設可替換餐點" Then
            ' Reads PRD_ID, SER_NO and M_ITEM from the row of that form's current cell, so a cell
            ' must be selected there before this runs.
            TC_PrdID = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("PRD_ID").Value
            SER_NO = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
            M_ITEM = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value

            SqlStr = "select to_char(LOGIN_TIME,'yyyymmddhh24miss') lt from TRAN_MAS_TMP where SER_NO='" & Replace(SER_NO, "'", "''") & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(conData, SqlStr)
            If conData.Tables(0).Rows.Count > 0 Then
                LOGIN_TIME = conData.Tables(0).Rows(0)("lt").ToString.Trim
            Else
                ' Without a master row there is no LOGIN_TIME to key the detail lookup, so an
                ' error is shown and the list is left unchanged.
                Dim Err_Msg As New fm_Message(0, "查無該客戶序號之資料!!!", 0)
                Err_Msg.ShowDialog()
                Exit Sub
            End If
            conData.Clear()
            ' S_ITEM 0 selects the header row of the chosen main item, whose PRD_ID is the combo
            ' ID that the replacement table is keyed by.
            SqlStr = "select PRD_ID from TRAN_DET_TMP where " & _
                "LOGIN_TIME = to_date('" & LOGIN_TIME & "','yyyymmddhh24miss') and" & _
                " SER_NO = '" & Replace(SER_NO, "'", "''") & "' and" & _
                " M_ITEM = '" & Replace(M_ITEM, "'", "''") & "' and" & _
                " S_ITEM = 0 "
            Main_Form.fOraCon.SELECT_SQL_Execute(conData, SqlStr)
            H_PrdID = conData.Tables(0).Rows(0)("PRD_ID")

            conData.Clear()
            ' Finds which combo slot (ITM) the selected item currently fills as a replacement. If
            ' it is not listed, slot 0 is used.
            SqlStr = "select ITM from COMBO_REPLACE_DATA where REPLACE_PRD_ID = '" & Replace(TC_PrdID, "'", "''") & "' and COMBO_ID = '" & Replace(H_PrdID, "'", "''") & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(conData, SqlStr)
            If conData.Tables(0).Rows.Count = 0 Then
                ITM_0_H = 0
            Else
                ITM_0_H = conData.Tables(0).Rows(0)("ITM")
            End If

            ' Clear empties the rows left by the previous query before the DataSet is reused.
            conData.Clear()
            ' Lists every replacement defined for that combo and slot, so the selected line can be
            ' swapped for any of them.
            SqlStr = "select * from COMBO_REPLACE_DATA where COMBO_ID = '" & Replace(H_PrdID, "'", "''") & "' and ITM = '" & Replace(ITM_0_H, "'", "''") & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(conData, SqlStr)
            Q_Line5.Clear()
            If conData.Tables(0).Rows.Count Then
                '判斷目前所選會有幾頁
                temp_prdname_quonum_OC = (conData.Tables(0).Rows.Count - 1) \ temp_count
                Dim temp As Integer = (conData.Tables(0).Rows.Count - 1) Mod temp_count
                Dim temp_row As Integer = (temp_prdname_quonum_OC \ 4 + 1) * 4
                For i = 0 To temp_row - 1
                    row = Q_Line5.NewRow  '新增一列
                    For j = 0 To (temp_count - 1)
                        If ((i * temp_count) + j) >= conData.Tables(0).Rows.Count Then
                            row(Format(j, "00")) = ""
                        Else
                            ' Replacement rows store a PRD_NAME, which Get_Dsc turns into the
                            ' PRD_MAS PRD_CH_NAME shown on the button grid.
                            row(Format(j, "00")) = Get_Dsc("PRD_CH_NAME", "PRD_MAS", "PRD_NAME", conData.Tables(0).Rows(i * temp_count + j)("REPLACE_PRD_NAME"))
                        End If
                        If (i = temp_row - 1) And (j = temp) Then
                            Exit For
                        End If
                    Next
                    Q_Line5.Rows.Add(row)
                Next
                ' In this mode paging buttons appear above three rows' worth of choices.
                If conData.Tables(0).Rows.Count > (temp_count * 3) Then
                    btn_PrdName_Prev_OC.Visible = True
                    btn_PrdName_Next_OC.Visible = True
                Else
                    btn_PrdName_Prev_OC.Visible = False
                    btn_PrdName_Next_OC.Visible = False
                End If
            Else
                btn_PrdName_Prev_OC.Visible = False
                btn_PrdName_Next_OC.Visible = False
            End If
        Else
            ' Only products flagged ORDER_ALONE = 1 that belong to the class through PRD_GROUP_DEF
            ' are listed, sorted by PRD_ID.
            SqlStr = "select * from PRD_MAS where PRD_ID IN (SELECT PRD_ID FROM PRD_GROUP_DEF WHERE PRD_CLASS ='" & Replace(pPrd_Class, "'", "''") & "') and ORDER_ALONE = 1 order by PRD_ID"
            Main_Form.fOraCon.SELECT_SQL_Execute(conData, SqlStr)
            Q_Line5.Clear()
            If conData.Tables(0).Rows.Count Then
                '判斷目前所選會有幾頁
                temp_prdname_quonum_OC = (conData.Tables(0).Rows.Count - 1) \ temp_count
                Dim temp As Integer = (conData.Tables(0).Rows.Count - 1) Mod temp_count
                Dim temp_row As Integer = (temp_prdname_quonum_OC \ 4 + 1) * 4
                ' Runs to temp_row inclusive, so this mode builds one more row than the
                ' replacement mode. For example, with 7 products and a temp_count of 5, temp_row
                ' is 4 and rows 0 to 4 are built, and the cutoff at column temp applies to row 4.
                For i = 0 To temp_row
                    row = Q_Line5.NewRow  '新增一列
                    For j = 0 To (temp_count - 1)
                        If ((i * temp_count) + j) >= conData.Tables(0).Rows.Count Then
                            row(Format(j, "00")) = ""
                        Else
                            row(Format(j, "00")) = conData.Tables(0).Rows(i * temp_count + j)("PRD_CH_NAME")
                        End If
                        If (i = temp_row) And (j = temp) Then
                            Exit For
                        End If
                    Next
                    Q_Line5.Rows.Add(row)
                Next
                ' Paging buttons appear here only above four rows' worth of products.
                If conData.Tables(0).Rows.Count > (temp_count * 4) Then
                    btn_PrdName_Prev_OC.Visible = True
                    btn_PrdName_Next_OC.Visible = True
                Else
                    btn_PrdName_Prev_OC.Visible = False
                    btn_PrdName_Next_OC.Visible = False
                End If
            Else
                btn_PrdName_Prev_OC.Visible = False
                btn_PrdName_Next_OC.Visible = False
            End If
        End If


        conData = Nothing
    End Sub
End Class
