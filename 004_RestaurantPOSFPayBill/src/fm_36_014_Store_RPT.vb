' Builds an on-screen stock list of products grouped by product class and prints it through a
' Crystal Reports file. On load, the class combo box is filled and the string-only table Q_Line1
' is bound to the grid. A search query, optionally filtered by class, fills Q_Line1 with one
' header row per class followed by that class's product rows. Printing reuses Q_Line1 and
' temp_QueryStr exactly as the last search left them, so a search must run before printing.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports CrystalDecisions

Public Class fm_36_014_Store_RPT

    ''' <summary>
    ''' Shared between the grid, the search and the report; its columns are built once by
    ''' CreatTable_Q_Line1.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")
    ''' <summary>
    ''' Scratch fields reused while building columns and rows.
    ''' </summary>
    Dim column As DataColumn
    Dim row As DataRow

    ''' <summary>
    ''' Set on every search to a printable filter description and sent to the report's QueryStr
    ''' parameter; stays empty when all classes are chosen.
    ''' </summary>
    Dim temp_QueryStr As String = ""

    ' 權限設定用變數 --- start
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean
    ' 權限設定用變數 --- end     

    Private Sub fm_36_014_Store_RPT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Frees the form's resources as soon as it closes.
        Me.Dispose()
    End Sub

    Private Sub fm_36_014_Store_RPT_Load(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim DS_SQLString As String
        Dim q_ds As New DataSet

        ' Builds and binds the table before any search can fill it.
        Call CreatTable_Q_Line1()

        ' Ordering by class code makes the combo list follow code order rather than description
        ' order.
        DS_SQLString = "select distinct CLASS_DESC,PRD_CLASS" & _
                       " from PRD_CLASS_DEF" & _
                       " order by PRD_CLASS"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(q_ds, DS_SQLString)

        cmb_PrdClass.Items.Clear()
        ' This first item acts as the "all classes" choice; Refresh_Store_Data compares the combo
        ' text against this exact string.
        cmb_PrdClass.Items.Add("所有產品類別")

        For i = 0 To q_ds.Tables(0).Rows.Count - 1
            cmb_PrdClass.Items.Add(q_ds.Tables(0).Rows(i).Item("CLASS_DESC").ToString)

        Next

        ' Selecting the first item makes an unfiltered search the default.
        cmb_PrdClass.SelectedIndex = 0

        q_ds = Nothing

        ' 權限設定呼叫   --- start
        Call Get_Priv("P1-25-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        ' The print button is shown only when Get_Priv grants print rights for "P1-25-01".
        btn_Print.Visible = pbPrint
        ' 權限設定呼叫   --- end

    End Sub

    Private Sub CreatTable_Q_Line1()
        ' Columns already present means the table was built; adding a column with a name that
        ' already exists would throw.
        If Q_Line1.Columns.Count > 0 Then
            Exit Sub
        End If

        ' 建立 PRD_CLASS 資料行。 

        column = New DataColumn()
        ' Every column, including the quantities, is String so that blank cells and shelf labels
        ' can share the columns with numbers.
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_CLASS"
        column.AutoIncrement = False
        column.Caption = "PRD_CLASS"
        column.ReadOnly = False
        column.Unique = False
        ' 將資料行加入至 DataColumnCollection (資料表的資料行集合)。 
        Q_Line1.Columns.Add(column)

        ' 建立 CLASS_DESC 資料行。 
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "CLASS_DESC"
        column.AutoIncrement = False
        column.Caption = "CLASS_DESC"
        column.ReadOnly = False
        column.Unique = False
        ' 將資料行加入至 DataColumnCollection 。 
        Q_Line1.Columns.Add(column)

        ' 建立 PRD_ID 資料行。 
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_ID"
        column.AutoIncrement = False
        column.Caption = "PRD_ID"
        column.ReadOnly = False
        column.Unique = False
        ' 將資料行加入至 DataColumnCollection 。 
        Q_Line1.Columns.Add(column)

        ' 建立 PRD_NAME 資料行。 
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_NAME"
        column.AutoIncrement = False
        column.Caption = "PRD_NAME"
        column.ReadOnly = False
        column.Unique = False
        ' 將資料行加入至 DataColumnCollection 。 
        Q_Line1.Columns.Add(column)

        ' 建立 SAFE_QTY 資料行。 
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SAFE_QTY"
        column.AutoIncrement = False
        column.Caption = "SAFE_QTY"
        column.ReadOnly = False
        column.Unique = False
        ' 將資料行加入至 DataColumnCollection 。 
        Q_Line1.Columns.Add(column)

        ' 建立 CUR_QTY 資料行。 
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "CUR_QTY"
        column.AutoIncrement = False
        column.Caption = "CUR_QTY"
        column.ReadOnly = False
        column.Unique = False
        ' 將資料行加入至 DataColumnCollection 。 
        Q_Line1.Columns.Add(column)

        ' 建立 SHELF 資料行。 
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SHELF"
        column.AutoIncrement = False
        column.Caption = "SHELF"
        column.ReadOnly = False
        column.Unique = False
        ' 將資料行加入至 DataColumnCollection 。 
        Q_Line1.Columns.Add(column)

        ' Binding the empty table lets later row changes appear in the grid without extra setup.
        grd_Store.DataSource = Q_Line1

    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click

        Me.Close()

    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click

        Call Refresh_Store_Data()
    End Sub


    Sub Refresh_Store_Data()
        Dim i As Integer
        Dim DS_SQLString As String
        Dim q_ds As New DataSet
        Dim Last_Class As String

        ' "XXXXX" forces a header before the first classed row; "YYYYY" later marks that the
        ' header for rows without a class is already added. This only works while no real class
        ' code equals either marker.
        Last_Class = "XXXXX"

        DS_SQLString = "select A.PRD_CLASS,"
        DS_SQLString = DS_SQLString + "B.CLASS_DESC,"
        DS_SQLString = DS_SQLString + "A.PRD_ID,"
        DS_SQLString = DS_SQLString + "C.PRD_NAME,"
        DS_SQLString = DS_SQLString + "C.SAFE_QTY,"
        DS_SQLString = DS_SQLString + "C.CUR_QTY,"
        ' The Oracle (+) outer joins keep a group row with no class definition, and keep a PRD_MAS
        ' product with no group row, which then comes back with a null PRD_CLASS.
        DS_SQLString = DS_SQLString + "C.SHELF" & _
                                      " from PRD_GROUP_DEF A,PRD_CLASS_DEF B,PRD_MAS C" & _
                                      " where A.PRD_CLASS = B.PRD_CLASS (+)" & _
                                      " and C.PRD_ID = A.PRD_ID (+) "

        If cmb_PrdClass.Text <> "所有產品類別" Then
            ' Get_Dsc turns the selected description into the value compared with A.PRD_CLASS;
            ' appending "" turns a missing result into an empty string, and doubled quotes keep
            ' the literal valid.
            DS_SQLString = DS_SQLString + " and A.PRD_CLASS = '" & Replace(Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", cmb_PrdClass.Text) & "", "'", "''") & "' "
            temp_QueryStr = "產品類別: " + cmb_PrdClass.Text
        Else
            temp_QueryStr = ""
        End If

        ' Ordering by class keeps each class's rows together, so each class gets one header.
        ' Oracle sorts null classes last by default, so the no-class group also forms one block at
        ' the end.
        DS_SQLString = DS_SQLString + " order by A.PRD_CLASS,A.PRD_ID "
        Call Main_Form.fOraCon.SELECT_SQL_Execute(q_ds, DS_SQLString)

        ' Clear removes rows only; the columns and the grid binding stay.
        Q_Line1.Clear()
        For i = 0 To q_ds.Tables(0).Rows.Count - 1

            ' Rows with no class share one "無所屬類別" header, which is added only once because of the
            ' "YYYYY" marker.
            If IsDBNull(q_ds.Tables(0).Rows(i).Item("PRD_CLASS")) Then
                If Last_Class <> "YYYYY" Then
                    row = Q_Line1.NewRow
                    row.Item("CLASS_DESC") = "無所屬類別"
                    Q_Line1.Rows.Add(row)
                    Last_Class = "YYYYY"
                End If
            Else
                ' A header is added whenever the class changes; for classes A, A, B this gives
                ' header A, two products, header B, one product.
                If Last_Class <> q_ds.Tables(0).Rows(i).Item("PRD_CLASS") Then
                    row = Q_Line1.NewRow
                    ' A null description gives an empty header, while a blank one gives "無所屬類別".
                    If IsDBNull(q_ds.Tables(0).Rows(i).Item("CLASS_DESC")) Then
                        row.Item("CLASS_DESC") = ""
                    Else
                        If Trim(q_ds.Tables(0).Rows(i).Item("CLASS_DESC")) = "" Then
                            row.Item("CLASS_DESC") = "無所屬類別"
                        Else
                            row.Item("CLASS_DESC") = q_ds.Tables(0).Rows(i).Item("CLASS_DESC")
                        End If

                    End If
                    Q_Line1.Rows.Add(row)
                    Last_Class = q_ds.Tables(0).Rows(i).Item("PRD_CLASS")

                End If
            End If

            ' Product rows leave CLASS_DESC blank so the description shows only on header rows;
            ' PRD_CLASS is never filled on either kind of row.
            row = Q_Line1.NewRow
            row.Item("CLASS_DESC") = ""

            If IsDBNull(q_ds.Tables(0).Rows(i).Item("PRD_ID")) Then
                row.Item("PRD_ID") = ""
            Else
                row.Item("PRD_ID") = q_ds.Tables(0).Rows(i).Item("PRD_ID")
            End If

            If IsDBNull(q_ds.Tables(0).Rows(i).Item("PRD_NAME")) Then
                row.Item("PRD_NAME") = ""
            Else
                row.Item("PRD_NAME") = q_ds.Tables(0).Rows(i).Item("PRD_NAME")
            End If

            If IsDBNull(q_ds.Tables(0).Rows(i).Item("SAFE_QTY")) Then
                row.Item("SAFE_QTY") = ""
            Else
                row.Item("SAFE_QTY") = q_ds.Tables(0).Rows(i).Item("SAFE_QTY")
            End If

            If IsDBNull(q_ds.Tables(0).Rows(i).Item("CUR_QTY")) Then
                row.Item("CUR_QTY") = ""
            Else
                row.Item("CUR_QTY") = q_ds.Tables(0).Rows(i).Item("CUR_QTY")
            End If

            ' A null or 0 shelf value shows as "下架", and any other value, such as 1, shows as
            ' "上架".
            If IsDBNull(q_ds.Tables(0).Rows(i).Item("SHELF")) Then
                row.Item("SHELF") = "下架"
            Else
                If q_ds.Tables(0).Rows(i).Item("SHELF") = 0 Then
                    row.Item("SHELF") = "下架"
                Else
                    row.Item("SHELF") = "上架"
                End If
            End If

            Q_Line1.Rows.Add(row)
        Next
        grd_Store.DataSource = Q_Line1

        ' Tells the user when nothing matched, so an empty grid is not taken for a failed search.
        If grd_Store.Rows.Count = 0 Then
            Dim fm_Msg As New fm_Message(0, "查無符合條件資料!!!", 0)
            fm_Msg.ShowDialog()
        End If

        q_ds = Nothing


    End Sub

    ''' <summary>
    ''' Selected and unselected cells share the PaleGreen background, so only the text color (Blue
    ''' versus DarkGreen) shows a selection.
    ''' </summary>
    Private Sub grd_Store_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_Store.CellFormatting

        '改變選取的顏色
        e.CellStyle.SelectionBackColor = Color.PaleGreen
        '選取顏色下的文字顏色
        e.CellStyle.SelectionForeColor = Color.Blue
        '改變未選取時顏色
        e.CellStyle.BackColor = Color.PaleGreen
        '未選取時的文字顏色
        e.CellStyle.ForeColor = Color.DarkGreen

    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim q_ds As New DataSet
        Dim Rpt_Doc As New ReportDocument
        Dim Rpt_Name As String = ""
        Dim printer_name As String = ""
        Dim printer_server As String = ""
        Dim myDiscreteValue As ParameterDiscreteValue
        Dim paramFields As ParameterValues

        Try
        ' Printing does nothing until a search has filled the table.
        If Q_Line1.Rows.Count <= 0 Then
            Exit Sub
        End If

        ' Get_InstalledPrinters_Info fills both printer variables by reference; if it returns
        ' False, printing stops after a message.
        If Get_InstalledPrinters_Info(printer_name, printer_server) = True Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & printer_server & "」")
        Else
            Dim fm_Msg As New fm_Message(0, "查無預設印表機!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If


        ' The report path is Rpt_Pwd joined directly to the file name.
        Rpt_Name = Rpt_Pwd + "RPT_36_014_Store_RPT.rpt"

        Rpt_Doc.Load(Rpt_Name)

        ' The report prints Q_Line1 as it is, with its class header rows and blank cells.
        Rpt_Doc.SetDataSource(Q_Line1)

        myDiscreteValue = New ParameterDiscreteValue
        myDiscreteValue.Value = temp_QueryStr

        paramFields = New ParameterValues
        paramFields.Add(myDiscreteValue)

        ' This passes the filter text from the last search into the report's QueryStr parameter.
        Rpt_Doc.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(paramFields)

        ' Prints one uncollated copy; a page range of 0 to 0 means all pages.
        Rpt_Doc.PrintToPrinter(1, False, 0, 0)

        q_ds = Nothing

        Finally
            ' Runs on the early Exit Sub paths and on exceptions too, so the report document is
            ' always released.
            Rpt_Doc.Close()
            Rpt_Doc.Dispose()
        End Try

    End Sub
End Class
