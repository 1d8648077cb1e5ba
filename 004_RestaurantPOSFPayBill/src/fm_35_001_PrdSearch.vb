''' <summary>
''' Product lookup screen for the POS back office. Three linked combo boxes (class description,
''' product ID and product name) are filled from PRD_CLASS_DEF and PRD_MAS, and choosing a value in
''' one narrows or fills the other two through the PRD_GROUP_DEF join that links products to
''' classes. The search button builds one filtered query from those boxes, the shelf and sold-out
''' radio buttons and an optional price range, then binds the result to grd_PrdInfo. The two form
''' fields hold the result's row count and its top visible row, which the previous and next buttons
''' use to page the grid eleven rows at a time. Each input's focus handler points the shared
''' fm_TrueKeyboard form at that control, and closing this form also closes the keyboard.
''' </summary>
Public Class fm_35_001_PrdSearch

    ''' <summary>
    ''' Row index shown at the top of grd_PrdInfo. Every search and every clear resets it to 0, and
    ''' the paging buttons move it in steps of 11.
    ''' </summary>
    Dim temp_nowindex_PrdList As Integer = 0
    ''' <summary>
    ''' Row count of the last search result, or 0 after clearing. The paging buttons use it as their
    ''' upper bound and to do nothing when the grid is empty.
    ''' </summary>
    Dim temp_PrdList_quonum As Integer
    ''' <summary>
    ''' Fills the three combo lists with every class description, every product ID and every product
    ''' name. Both product lists are ordered by PRD_ID, so the Nth ID and the Nth name belong to the
    ''' same product. btn_Clean_Click also calls this with Nothing arguments to restore the full
    ''' lists.
    ''' </summary>
    Private Sub fm_35_001_PrdSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strSQL As String 'SQL字符串
        Dim i As Integer
        Dim ds_SearchProductClass As New DataSet
        cmb_PrdClass.Items.Clear()
        cmb_PrdID.Items.Clear()
        cmb_PrdName.Items.Clear()
        strSQL = "Select PRD_CLASS,CLASS_DESC From PRD_CLASS_DEF Order By PRD_CLASS"
        ' SELECT_SQL_Execute fills the DataSet passed in, and only Tables(0) is read afterwards.
        Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
        For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
            cmb_PrdClass.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("CLASS_DESC").ToString))

        Next
        ' Clear empties the rows so the same DataSet can be reused for the next query without old
        ' rows mixing into its loop.
        ds_SearchProductClass.Clear()
        cmb_PrdID.Items.Clear()
        strSQL = "Select PRD_ID From PRD_MAS Order By PRD_ID"
        Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
        For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
            cmb_PrdID.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_ID").ToString))
        Next
        ds_SearchProductClass.Clear()
        cmb_PrdName.Items.Clear()
        strSQL = "Select PRD_NAME From PRD_MAS Order By PRD_ID"
        Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
        For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
            cmb_PrdName.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_NAME").ToString))
        Next
        ds_SearchProductClass.Clear()
        cmb_PrdClass.Focus()
    End Sub

    ''' <summary>
    ''' Closes the keyboard form first. Me.Close then raises FormClosed, which closes the keyboard
    ''' again and disposes this form.
    ''' </summary>
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub

    Private Sub fm_35_001_PrdSearch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        fm_TrueKeyboard.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Narrows the ID and name lists to the products of the chosen class, and a blank class puts
    ''' all products back in both lists. Both boxes' texts are cleared first so a value picked under
    ''' the previous class does not stay in the search criteria.
    ''' </summary>
    Private Sub cmb_PrdClass_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_PrdClass.SelectedIndexChanged
        Dim strSQL As String 'SQL字符串
        Dim i As Integer
        Dim ds_SearchProductClass As New DataSet
        cmb_PrdID.Items.Clear()
        cmb_PrdID.Text = ""
        cmb_PrdName.Items.Clear()
        cmb_PrdName.Text = ""

        If (Trim(cmb_PrdClass.Text) <> "") Then
            ' Joins product to class through PRD_GROUP_DEF and matches on the class description
            ' text. Single quotes are doubled so the entered text stays inside the SQL literal.
            ' Each ID and name is added from the same row, so the two lists stay aligned index for
            ' index.
            strSQL = "SELECT b.CLASS_DESC,b.PRD_CLASS,a.* from PRD_MAS a,PRD_CLASS_DEF b,PRD_GROUP_DEF c " _
                   & " where a.PRD_ID=c.PRD_ID and b.PRD_CLASS=c.PRD_CLASS and b.CLASS_DESC = '" & Replace(Trim(cmb_PrdClass.Text), "'", "''") & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL) '查詢數據
            If (ds_SearchProductClass.Tables(0).Rows.Count > 0) Then
                For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                    cmb_PrdID.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_ID").ToString))
                    cmb_PrdName.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_NAME").ToString))
                Next
            End If
            ds_SearchProductClass.Clear()
        Else
            ' Blank class: reload all IDs and then all names, each ordered by PRD_ID as in the
            ' load handler.
            strSQL = "Select PRD_ID From PRD_MAS Order By PRD_MAS.PRD_ID "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
            If ds_SearchProductClass.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                    cmb_PrdID.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_ID").ToString))
                Next
            End If
            ds_SearchProductClass.Clear()
            strSQL = "Select PRD_NAME From PRD_MAS Order By PRD_MAS.PRD_ID "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
            If ds_SearchProductClass.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                    cmb_PrdName.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_NAME").ToString))
                Next
            End If
            ds_SearchProductClass.Clear()

        End If
    End Sub

    ''' <summary>
    ''' When an ID is chosen, fills in its name and, if no class has been chosen, its class. A
    ''' product grouped under several classes returns one row per class from the join.
    ''' </summary>
    Private Sub cmb_PrdID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_PrdID.SelectedIndexChanged
        Dim strSQL As String 'SQL字符串
        Dim i As Integer
        Dim ds_SearchProductClass As New DataSet

        If (Trim(cmb_PrdID.Text) <> "") Then
            strSQL = "SELECT b.CLASS_DESC,b.PRD_CLASS,a.* from PRD_MAS a,PRD_CLASS_DEF b,PRD_GROUP_DEF c " _
                   & " where a.PRD_ID=c.PRD_ID and b.PRD_CLASS=c.PRD_CLASS and a.PRD_ID = '" & Replace(Trim(cmb_PrdID.Text), "'", "''") & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL) '查詢數據
            If (ds_SearchProductClass.Tables(0).Rows.Count > 0) Then
                ' With a class already set, only the name is filled. i has not been assigned yet
                ' in this method, so it is 0 and Rows(i) reads the first row.
                If (Trim(cmb_PrdClass.Text) <> "") Then
                    cmb_PrdName.Text = Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_NAME").ToString)
                Else
                    ' Example: a product grouped under two classes returns two rows. The class
                    ' list is rebuilt from those two descriptions and its text is left blank so
                    ' one of them can be picked, while the name comes from the first row.
                    If ds_SearchProductClass.Tables(0).Rows.Count > 1 Then
                        cmb_PrdClass.Items.Clear()
                        cmb_PrdClass.Text = Trim(ds_SearchProductClass.Tables(0).Rows(0).Item("CLASS_DESC").ToString)
                        cmb_PrdName.Text = Trim(ds_SearchProductClass.Tables(0).Rows(0).Item("PRD_NAME").ToString)
                        For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                            cmb_PrdClass.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("CLASS_DESC").ToString))
                        Next
                        cmb_PrdClass.Text = ""
                    Else
                        ' Exactly one row: i is still 0, so both class and name come from that
                        ' row.
                        cmb_PrdClass.Text = Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("CLASS_DESC").ToString)
                        cmb_PrdName.Text = Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_NAME").ToString)
                    End If
                End If
                ds_SearchProductClass.Clear()
            End If
        Else
            ' Blank ID restores all three lists in full, including a class list that an earlier
            ' lookup may have narrowed to one product's classes.
            cmb_PrdClass.Items.Clear()
            strSQL = "Select PRD_CLASS,CLASS_DESC From PRD_CLASS_DEF Order By PRD_CLASS"
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
            If ds_SearchProductClass.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                    cmb_PrdClass.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("CLASS_DESC").ToString))
                Next
            End If
            ds_SearchProductClass.Clear()
            cmb_PrdID.Items.Clear()
            strSQL = "Select PRD_ID From PRD_MAS Order By PRD_ID "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
            If ds_SearchProductClass.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                    cmb_PrdID.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_ID").ToString))
                Next
            End If
            ds_SearchProductClass.Clear()
            cmb_PrdName.Items.Clear()
            strSQL = "Select PRD_NAME From PRD_MAS Order By PRD_MAS.PRD_ID "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
            If ds_SearchProductClass.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                    cmb_PrdName.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_NAME").ToString))
                Next
            End If
            ds_SearchProductClass.Clear()

        End If
    End Sub

    ''' <summary>
    ''' Same flow as the ID handler but keyed on product name: it fills the ID and, when no class is
    ''' set, the class. Several products sharing one name would also return several rows, and only
    ''' the first row's ID is used.
    ''' </summary>
    Private Sub cmb_PrdName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_PrdName.SelectedIndexChanged
        Dim i As Integer
        Dim ds_SearchProductClass As New DataSet
        Dim temp_prd As String = ""
        Dim strSQL As String
        ' lbl_PrdClass2 is blanked on every name change, whatever the lookup finds.
        lbl_PrdClass2.Text = ""
        If (Trim(cmb_PrdName.Text) <> "") Then
            strSQL = "SELECT b.CLASS_DESC,b.PRD_CLASS,a.* from PRD_MAS a,PRD_CLASS_DEF b,PRD_GROUP_DEF c " _
                   & " where a.PRD_ID=c.PRD_ID and b.PRD_CLASS=c.PRD_CLASS and a.PRD_NAME = '" & Replace(Trim(cmb_PrdName.Text), "'", "''") & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
            If (ds_SearchProductClass.Tables(0).Rows.Count > 0) Then
                If (Trim(cmb_PrdClass.Text) <> "") Then
                    ' i is 0 here, so the ID comes from the first matching row.
                    cmb_PrdID.Text = Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_ID").ToString)
                Else
                    If ds_SearchProductClass.Tables(0).Rows.Count > 1 Then
                        cmb_PrdClass.Items.Clear()
                        cmb_PrdClass.Text = Trim(ds_SearchProductClass.Tables(0).Rows(0).Item("CLASS_DESC").ToString)
                        cmb_PrdID.Text = Trim(ds_SearchProductClass.Tables(0).Rows(0).Item("PRD_ID").ToString)
                        For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                            cmb_PrdClass.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("CLASS_DESC").ToString))
                        Next
                        ' Leaving the class text blank after filling the list makes the user
                        ' choose among the classes this name belongs to.
                        cmb_PrdClass.Text = ""
                    Else
                        cmb_PrdClass.Text = Trim(ds_SearchProductClass.Tables(0).Rows(0).Item("CLASS_DESC").ToString)
                        cmb_PrdID.Text = Trim(ds_SearchProductClass.Tables(0).Rows(0).Item("PRD_ID").ToString)
                    End If
                End If
                ds_SearchProductClass.Clear()
            End If
        Else
            ' Blank name resets all three lists to every class, ID and name.
            cmb_PrdClass.Items.Clear()
            strSQL = "Select PRD_CLASS,CLASS_DESC From PRD_CLASS_DEF Order By PRD_CLASS"
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
            If ds_SearchProductClass.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                    cmb_PrdClass.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("CLASS_DESC").ToString))
                Next
            End If
            ds_SearchProductClass.Clear()
            cmb_PrdID.Items.Clear()
            strSQL = "Select PRD_ID From PRD_MAS Order By PRD_ID "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
            If ds_SearchProductClass.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                    cmb_PrdID.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_ID").ToString))
                Next
            End If
            ds_SearchProductClass.Clear()
            cmb_PrdName.Items.Clear()
            strSQL = "Select PRD_NAME From PRD_MAS Order By PRD_MAS.PRD_ID "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchProductClass, strSQL)
            If ds_SearchProductClass.Tables(0).Rows.Count > 0 Then
                For i = 0 To ds_SearchProductClass.Tables(0).Rows.Count - 1
                    cmb_PrdName.Items.Add(Trim(ds_SearchProductClass.Tables(0).Rows(i).Item("PRD_NAME").ToString))
                Next
            End If
            ds_SearchProductClass.Clear()
        End If
    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
        Call Show_PrdInfoList()
    End Sub

    ''' <summary>
    ''' Builds the search query, binds its rows to the grid and resets the paging state. It shows a
    ''' message box when nothing matches.
    ''' </summary>
    Private Sub Show_PrdInfoList()
        Dim strSQL As String 'SQL字符串
        Dim ds_SearchPrdInfo As New DataSet
        Dim ds_SearchPrdOptionClass As New DataSet
        Dim ds_SearchPrdOption As New DataSet

        ' Decode turns the 0/1 flag columns into display labels, so the grid shows text instead of
        ' raw flags. The trailing 1=1 lets every optional filter below start with And.
        strSQL = "SELECT b.CLASS_DESC,b.PRD_CLASS,a.PRD_ID,a.PRD_NAME,a.PRD_EG_NAME,a.PRD_CH_NAME,a.PRICE,Decode(a.ORDER_ALONE,0,'不可',1,'可') As ORDER_ALONE,Decode(a.FREE_FLAG,0,'不可',1,'可') As FREE_FLAG,Decode(a.SHELF,0,'下架',1,'上架') As SHELF" _
               & ",a.COMBO_FLAG,a.COMBO_CLASS,a.PRT_PROMPT,a.PRT_CLASS_LST,Decode(a.FORCE_FLAVOR,0,'否',1,'是') As FORCE_FLAVOR,Decode(a.SELL_OUT,0,'否',1,'是') As SELL_OUT,a.SAFE_QTY,a.CUR_QTY,a.REMARKS from PRD_MAS a,PRD_CLASS_DEF b,PRD_GROUP_DEF c " _
               & " where a.PRD_ID=c.PRD_ID and b.PRD_CLASS=c.PRD_CLASS and 1=1 "
        ' Each non-blank combo adds an exact-match condition and a blank box adds nothing. With
        ' all three blank, every class and product is searched.
        If (Trim(cmb_PrdClass.Text) <> "") Then
            strSQL = strSQL & " And b.CLASS_DESC = '" & Replace(Trim(cmb_PrdClass.Text), "'", "''") & "'"
        End If
        If (Trim(cmb_PrdID.Text) <> "") Then
            strSQL = strSQL & " And a.PRD_ID = '" & Replace(Trim(cmb_PrdID.Text), "'", "''") & "'"
        End If
        If (Trim(cmb_PrdName.Text) <> "") Then
            strSQL = strSQL & " And a.PRD_Name = '" & Replace(Trim(cmb_PrdName.Text), "'", "''") & "'"
        End If
        ' The shelf filter is always applied. Only rdi_Shelf checked with rdi_Unshelf unchecked
        ' gives SHELF = 1, and every other radio state gives SHELF = 0. The sold-out pair below
        ' works the same way.
        If (rdi_Shelf.Checked = True And rdi_Unshelf.Checked = False) Then
            strSQL = strSQL & " And a.SHELF = 1"
        Else
            strSQL = strSQL & " And a.SHELF = 0"
        End If
        If (rdi_SELL_OUT.Checked = True And rdi_NonSELL_OUT.Checked = False) Then
            strSQL = strSQL & " And a.SELL_OUT = 1"
        Else
            strSQL = strSQL & " And a.SELL_OUT = 0"
        End If
        ' Price1 adds a lower bound and Price2 an upper bound, each only when its box is not
        ' empty. For example, Price1 "100" with Price2 blank yields only PRICE>='100', and both
        ' filled yield both bounds.
        If (Not (txt_Price1.Text = "")) Then
            strSQL = strSQL & " And a.PRICE>='" & Replace(Trim(txt_Price1.Text), "'", "''") & "' "
            If (Not (txt_Price2.Text = "")) Then
                strSQL = strSQL & " And a.PRICE<='" & Replace(Trim(txt_Price2.Text), "'", "''") & "' "
            End If
        Else
            If (Not (txt_Price2.Text = "")) Then
                strSQL = strSQL & " And a.PRICE<='" & Replace(Trim(txt_Price2.Text), "'", "''") & "' "
                If (Not (txt_Price1.Text = "")) Then
                    strSQL = strSQL & " And a.PRICE>='" & Replace(Trim(txt_Price1.Text), "'", "''") & "' "
                End If
            End If
        End If
        ' Rows come grouped by class and then by product ID, so one product's rows under different
        ' classes appear in separate class groups.
        strSQL = strSQL & " ORDER BY  b.PRD_CLASS,b.CLASS_DESC,a.PRD_ID,a.PRD_NAME "
        Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchPrdInfo, strSQL) '查詢數據
        ' Binding Tables(0) directly replaces whatever the grid showed before, including when the
        ' result is empty.
        grd_PrdInfo.DataSource = ds_SearchPrdInfo.Tables(0)

        ' Paging starts from the top of the new result.
        temp_PrdList_quonum = ds_SearchPrdInfo.Tables(0).Rows.Count
        temp_nowindex_PrdList = 0
        If (ds_SearchPrdInfo.Tables(0).Rows.Count = 0) Then
            ' The message form is resized and its buttons are moved after it is built and before
            ' ShowDialog blocks until the form is closed.
            Dim frm_Msg As New fm_Message(0, "找不到查詢條件的資料，請確認查詢條件是否有誤!!!", 0)
            frm_Msg.Size = New Size(400, 150)
            frm_Msg.lbl_Msg.Size = New Size(340, 90)
            frm_Msg.btn_Ok.Location = New Point(120, 100)
            frm_Msg.btn_Cancel.Location = New Point(210, 100)
            frm_Msg.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Every cell gets the same colors. Selected cells keep the PaleGreen background and differ
    ''' only in text color, Blue instead of DarkGreen.
    ''' </summary>
    Private Sub grd_PrdInfo_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_PrdInfo.CellFormatting
        e.CellStyle.SelectionBackColor = Color.PaleGreen
        e.CellStyle.SelectionForeColor = Color.Blue
        e.CellStyle.BackColor = Color.PaleGreen
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    ''' <summary>
    ''' Moves the grid up one page of 11 rows. From index 22 it goes to 11. From 11, 11-11 is not
    ''' above 0, so the second branch sets 0. With no rows, neither branch runs.
    ''' </summary>
    Private Sub btn_FunctionList_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_FunctionList_Prev.Click
        If (temp_nowindex_PrdList - 11 > 0) Then
            temp_nowindex_PrdList = temp_nowindex_PrdList - 11
            grd_PrdInfo.FirstDisplayedScrollingRowIndex = temp_nowindex_PrdList
        ElseIf (temp_nowindex_PrdList - 11 <= 0 And temp_PrdList_quonum > 0) Then
            temp_nowindex_PrdList = 0
            grd_PrdInfo.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Moves down 11 rows while a full step stays inside the result. With 30 rows it goes 0 to 11
    ''' to 22. From 22, 33 is not below 30 and 23 is not at least 30, so nothing changes. The second
    ''' branch runs only when index+1 reaches the row count, for example a single row at index 0. It
    ''' then scrolls to the start of the last block, (1 \ 11) * 11 = 0, without updating
    ''' temp_nowindex_PrdList.
    ''' </summary>
    Private Sub btn_FunctionList_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_FunctionList_Next.Click
        If (temp_nowindex_PrdList + 11 < temp_PrdList_quonum) Then
            temp_nowindex_PrdList = temp_nowindex_PrdList + 11
            grd_PrdInfo.FirstDisplayedScrollingRowIndex = temp_nowindex_PrdList
        ElseIf (temp_nowindex_PrdList + 1 >= temp_PrdList_quonum And temp_PrdList_quonum > 0) Then
            grd_PrdInfo.FirstDisplayedScrollingRowIndex = (temp_PrdList_quonum \ 11) * 11
        End If
    End Sub

    ''' <summary>
    ''' Resets every filter to its default (on shelf, not sold out, no price range and blank class,
    ''' ID and name). It then refills the combos and empties the grid.
    ''' </summary>
    Private Sub btn_Clean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clean.Click
        Dim strSQL As String 'SQL字符串
        Dim ds_SearchPrdInfo As New DataSet
        txt_Price1.Text = ""
        txt_Price2.Text = ""
        rdi_Shelf.Checked = True
        rdi_Unshelf.Checked = False
        rdi_SELL_OUT.Checked = False
        rdi_NonSELL_OUT.Checked = True
        cmb_PrdClass.Text = ""
        cmb_PrdID.Text = ""
        cmb_PrdName.Text = ""
        ' Calling the load handler directly clears and repopulates all three combo lists.
        Call fm_35_001_PrdSearch_Load(Nothing, Nothing)
        ' The 1=2 condition returns no rows but still gives a table with the full column set, so
        ' the grid keeps its headers while showing nothing.
        strSQL = "SELECT b.CLASS_DESC,b.PRD_CLASS,a.PRD_ID,a.PRD_NAME,a.PRD_EG_NAME,a.PRD_CH_NAME,a.PRICE,Decode(a.ORDER_ALONE,0,'不可',1,'可') As ORDER_ALONE,Decode(a.FREE_FLAG,0,'不可',1,'可') As FREE_FLAG,Decode(a.SHELF,0,'下架',1,'上架') As SHELF" _
               & ",a.COMBO_FLAG,a.COMBO_CLASS,a.PRT_PROMPT,a.PRT_CLASS_LST,Decode(a.FORCE_FLAVOR,0,'否',1,'是') As FORCE_FLAVOR,Decode(a.SELL_OUT,0,'否',1,'是') As SELL_OUT,a.SAFE_QTY,a.CUR_QTY,a.REMARKS from PRD_MAS a,PRD_CLASS_DEF b,PRD_GROUP_DEF c " _
               & " where a.PRD_ID=c.PRD_ID and b.PRD_CLASS=c.PRD_CLASS and 1=2 "
        Main_Form.fOraCon.SELECT_SQL_Execute(ds_SearchPrdInfo, strSQL) '查詢數據
        grd_PrdInfo.DataSource = ds_SearchPrdInfo.Tables(0)
        ' A zero count makes both paging buttons do nothing until the next search.
        temp_PrdList_quonum = 0
        temp_nowindex_PrdList = 0
    End Sub

    ''' <summary>
    ''' Shows the keyboard form. The control it types into is set by the focus handlers below.
    ''' </summary>
    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        fm_TrueKeyboard.Show()
    End Sub

    ''' <summary>
    ''' Each focus handler stores the focused control in fm_TrueKeyboard.obj and sets NumStrFlag to
    ''' "STR". The price boxes use "STR" as well.
    ''' </summary>
    Private Sub cmb_PrdClass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_PrdClass.GotFocus
        fm_TrueKeyboard.obj = cmb_PrdClass
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub cmb_PrdID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_PrdID.GotFocus
        fm_TrueKeyboard.obj = cmb_PrdID
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub cmb_PrdName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_PrdName.GotFocus
        fm_TrueKeyboard.obj = cmb_PrdName
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub


    Private Sub txt_Price1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Price1.GotFocus
        fm_TrueKeyboard.obj = txt_Price1
        fm_TrueKeyboard.NumStrFlag = "STR"

    End Sub

    Private Sub txt_Price2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Price2.GotFocus
        fm_TrueKeyboard.obj = txt_Price2
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Price1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Price1.TextChanged
    End Sub
End Class
