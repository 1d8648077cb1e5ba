' Sets up the VIP discount settings form. On load it fills two grids with per-product and
' per-class discounts, then copies the tiered amount and balance settings into text boxes, then
' shows or hides buttons by privilege. Each refresh runs a SELECT through
' Main_Form.fOraCon.SELECT_SQL_Execute and reads the result from Tables(0). The tier and balance
' refreshes pick the update or insert button by whether a settings row exists.
Imports MyFunction.CommOraDB
Imports System.Data.OleDb

Partial Public Class fm_16_001_VIPDiscSet
    Inherits System.Windows.Forms.Form

#Region "Initial"

    Private Sub fm_16_001_VIPDiscSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Left = 10
        Me.Top = 10

        ' The refreshes must run before the privilege block below, because those later assignments
        ' replace the button visibility they set.
        Call gdv_VipDisc_Refresh()
        Call StepMon_Refresh()
        Call BalanceMon_Refresh()
        ' Get_Priv fills the pb flags for privilege code "P1-37-01". Since this runs after the
        ' refreshes, btn_Insert, btn_OK2, btn_Insert2 and btn_OK3 end up following privileges, not
        ' row counts.
        Call Get_Priv("P1-37-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Edit.Visible = pbEdit
        btn_Insert.Visible = pbInsert
        btn_OK.Visible = pbExec
        btn_OK2.Visible = pbExec
        btn_OK3.Visible = pbExec
        btn_Insert2.Visible = pbInsert
        btn_Edit.Enabled = False
    End Sub

#End Region

#Region "Disc List"

    Private Sub gdv_VipDisc_Refresh()
        Dim tempds1, tempds2 As New DataSet
        Dim da As DataSet

        da = New DataSet

        Dim sqlstring As String

        temp_TableCount = 10
        ' Ten rows fill the visible grid area. For example, a 330-pixel grid with a 30-pixel
        ' header gives (330-30)/10 = 30-pixel rows.
        Me.grd_PrdIdDisc.RowTemplate.Height = CInt((grd_PrdIdDisc.Height - grd_PrdIdDisc.ColumnHeadersHeight) / temp_TableCount)
        temp_TableCount2 = 10
        Me.grd_PrdClassDisc.RowTemplate.Height = CInt((grd_PrdClassDisc.Height - grd_PrdClassDisc.ColumnHeadersHeight) / temp_TableCount2)
        ' The left join from PRD_MAS lists every product, even one with no VIP_DISC_DEF row. In
        ' that case nvl shows amount and percent as 0, while START_TIME and END_TIME stay null.
        sqlstring = "select nvl(b.DISC_MON,0) DISC_MON,nvl(b.DISC_PRECENT,0) DISC_PRECENT,a.PRD_ID,a.PRD_NAME,a.PRICE," & _
                    "b.START_TIME,b.END_TIME from (select * from PRD_MAS) a left join " & _
                    "(select PRD_ID,DISC_MON,DISC_PRECENT,START_TIME,END_TIME from VIP_DISC_DEF)b " & _
                    "on a.PRD_ID=b.PRD_ID order by a.PRD_ID"

        ' The query result is read from Tables(0) of tempds1 after this call.
        Call Main_Form.fOraCon.SELECT_SQL_Execute(tempds1, sqlstring)

        grd_PrdIdDisc.DataSource = tempds1.Tables(0)

        ' Same pattern for product classes, with class '99999' left out of the list.
        sqlstring = "select nvl(b.DISC_MON,0) DISC_MON,nvl(b.DISC_PRECENT,0) DISC_PRECENT,a.PRD_CLASS,a.CLASS_DESC,b.START_TIME,b.END_TIME from " & _
                    "(select * from PRD_CLASS_DEF where PRD_CLASS not in ('99999')) a left join (select PRD_CLASS,DISC_MON,DISC_PRECENT,START_TIME,END_TIME from VIP_DISC_DEF)b " & _
                    "on a.PRD_CLASS=b.PRD_CLASS order by a.PRD_CLASS"

        Call Main_Form.fOraCon.SELECT_SQL_Execute(tempds2, sqlstring)

        grd_PrdClassDisc.DataSource = tempds2.Tables(0)

        ' Row counts are kept in class fields for use outside this method.
        temp_TableList_quonum = tempds1.Tables(0).Rows.Count
        temp_TableList_quonum2 = tempds2.Tables(0).Rows.Count


        ' Only the local references are cleared; the grids still hold their tables through
        ' DataSource.
        tempds1 = Nothing
        tempds2 = Nothing
    End Sub

#End Region

    ''' <summary>
    ''' Hides the product edit group and clears its fields without saving anything.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.gpb_3.Visible = False
        txt_Prd_ID.Text = ""
        txt_PrdName.Text = ""
        txt_Price.Text = ""
        txt_DiscMon.Text = ""
    End Sub

#Region "Step Mon"
    Private Sub StepMon_Refresh()
        Dim temp_i As Integer
        Dim tempds As New DataSet
        Dim sqlstring As String
        sqlstring = "Select * From VIP_STEP_MON_DEF"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(tempds, sqlstring)
        If tempds.Tables(0).Rows.Count > 0 Then
            ' Each row overwrites the same text boxes, so with more than one row the last row's
            ' values remain.
            For temp_i = 0 To tempds.Tables(0).Rows.Count - 1
                txt_Step1_mon.Text = format0D0(tempds.Tables(0).Rows(temp_i).Item("STEP1_MON").ToString)
                txt_Step2_mon.Text = format0D0(tempds.Tables(0).Rows(temp_i).Item("STEP2_MON").ToString)
                txt_Step3_mon.Text = format0D0(tempds.Tables(0).Rows(temp_i).Item("STEP3_MON").ToString)
                txt_Step4_mon.Text = format0D0(tempds.Tables(0).Rows(temp_i).Item("STEP4_MON").ToString)
                txt_Step5_mon.Text = format0D0(tempds.Tables(0).Rows(temp_i).Item("STEP5_MON").ToString)
                txt_DiscPrecent1.Text = format0(tempds.Tables(0).Rows(temp_i).Item("DISC_PRECENT_1").ToString)
                txt_DiscPrecent2.Text = format0(tempds.Tables(0).Rows(temp_i).Item("DISC_PRECENT_2").ToString)
                txt_DiscPrecent3.Text = format0(tempds.Tables(0).Rows(temp_i).Item("DISC_PRECENT_3").ToString)
                txt_DiscPrecent4.Text = format0(tempds.Tables(0).Rows(temp_i).Item("DISC_PRECENT_4").ToString)
                txt_DiscPrecent5.Text = format0(tempds.Tables(0).Rows(temp_i).Item("DISC_PRECENT_5").ToString)

            Next
            ' With existing settings, the update button is offered instead of insert.
            btn_OK2.Visible = True
            btn_Insert.Visible = False
            txt_Step1_mon.Focus()
        Else
            ' With no row, every tier shows 0 and only insert is offered.
            Call CleanInfo()
            btn_OK2.Visible = False
            btn_Insert.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Resets all five tier amounts and percents to "0".
    ''' </summary>
    Private Sub CleanInfo()
        txt_Step1_mon.Text = "0"
        txt_Step2_mon.Text = "0"
        txt_Step3_mon.Text = "0"
        txt_Step4_mon.Text = "0"
        txt_Step5_mon.Text = "0"
        txt_DiscPrecent1.Text = "0"
        txt_DiscPrecent2.Text = "0"
        txt_DiscPrecent3.Text = "0"
        txt_DiscPrecent4.Text = "0"
        txt_DiscPrecent5.Text = "0"

    End Sub
#End Region

#Region "Balance Mon"
    Private Sub BalanceMon_Refresh()
        Dim temp_i As Integer
        Dim tempds As New DataSet
        Dim sqlstring As String
        sqlstring = "Select * From VIP_BALANCE_DEF"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(tempds, sqlstring)
        ' Same pattern as the tier settings, for the single MON_RADIX value. An empty table shows
        ' 0 and offers insert.
        If tempds.Tables(0).Rows.Count > 0 Then
            For temp_i = 0 To tempds.Tables(0).Rows.Count - 1
                txt_MonRadix.Text = format0(tempds.Tables(0).Rows(temp_i).Item("MON_RADIX").ToString)
            Next

            btn_OK3.Visible = True
            btn_Insert2.Visible = False

            txt_MonRadix.Focus()
        Else
            txt_MonRadix.Text = "0"
            btn_OK3.Visible = False
            btn_Insert2.Visible = True
        End If
    End Sub
#End Region
End Class
