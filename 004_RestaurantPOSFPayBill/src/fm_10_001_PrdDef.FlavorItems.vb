' Loads and edits the flavor options for one product in the product-definition form.
' Read_PRD_FLAVOR_DEF fills Q_Line7 with one row per flavor of every flavor class. It takes the
' default flag and price difference from PRD_FLAVOR_DEF when the product has any entry in that
' class, and otherwise from the catalogue in FLAVOR_ID_DEF. The handlers map the grid's selected
' cell back to a Q_Line7 row by FFLAVOR_CLASS and the description read from Q_Line5, so Q_Line5
' must line up with dgv_FlavorItem's rows and columns. Set-default and the DIF_MON text box change
' only Q_Line7 and issue no SQL.
Partial Public Class fm_10_001_PrdDef
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each class is handled as a whole: a single product row in a class switches every flavor of
    ''' that class to product values. Example: a class has flavors A, B and C, and the product has a
    ''' row only for B, with DEFAULTED 1 and DIF_MON 5. The result is A(0,0), B(1,5) and C(0,0),
    ''' because A and C lack product rows.
    ''' </summary>
    Private Sub Read_PRD_FLAVOR_DEF(ByVal pPrd_ID As String)
        Dim i As Integer
        Dim j As Integer

        Dim DS1 As New DataSet
        Dim DS2 As New DataSet
        Dim DS3 As New DataSet
        Dim DS4 As New DataSet
        Dim DS5 As New DataSet

        Dim sSql As String
        ' Quotes are doubled only for the SQL text; the rows this branch builds receive the raw
        ' pPrd_ID.
        Dim sPrdId As String = Replace(pPrd_ID, "'", "''")


        ' Cleared first so that a call for another product replaces the rows instead of appending
        ' to them.
        Q_Line7.Clear()

        sSql = "Select * From FLAVOR_CLASS_DEF order by FLAVOR_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(DS1, sSql)

        For i = 0 To DS1.Tables(0).Rows.Count - 1

            sSql = "Select * FROM PRD_FLAVOR_DEF WHERE PRD_ID = '" & sPrdId & "' AND FLAVOR_CLASS = '" & DS1.Tables(0).Rows(i).Item("FLAVOR_CLASS").ToString.Replace("'", "''") & "' ORDER BY FLAVOR_ID"

            Main_Form.fOraCon.SELECT_SQL_Execute(DS2, sSql)

            If DS2.Tables(0).Rows.Count <> 0 Then

                sSql = "Select * FROM FLAVOR_ID_DEF WHERE FLAVOR_CLASS = '" & DS2.Tables(0).Rows(0).Item("FLAVOR_CLASS").ToString.Replace("'", "''") & "' ORDER BY FLAVOR_ID"
                Main_Form.fOraCon.SELECT_SQL_Execute(DS3, sSql)

                ' Every catalogue flavor of the class gets a row, even flavors the product never
                ' listed.
                For j = 0 To DS3.Tables(0).Rows.Count - 1
                    row = Q_Line7.NewRow
                    row.Item("FLAVOR_CLASS") = DS3.Tables(0).Rows(j).Item("FLAVOR_CLASS").ToString
                    row.Item("FLAVOR_ID") = DS3.Tables(0).Rows(j).Item("FLAVOR_ID").ToString
                    row.Item("DESCPT") = DS3.Tables(0).Rows(j).Item("DESCPT").ToString
                    row.Item("PRD_ID") = pPrd_ID

                    sSql = "Select * FROM PRD_FLAVOR_DEF WHERE PRD_ID = '" & sPrdId & "' AND FLAVOR_ID = '" & DS3.Tables(0).Rows(j).Item("FLAVOR_ID").ToString.Replace("'", "''") & "' AND DEFAULTED = '1' "
                    Main_Form.fOraCon.SELECT_SQL_Execute(DS4, sSql)

                    ' In this branch a flavor is default only if its product row is flagged 1; the
                    ' catalogue flag is ignored.
                    If DS4.Tables(0).Rows.Count <> 0 Then
                        row.Item("DEFAULTED") = "1"
                    Else
                        row.Item("DEFAULTED") = "0"
                    End If

                    sSql = "Select * FROM PRD_FLAVOR_DEF WHERE PRD_ID = '" & sPrdId & "' AND FLAVOR_ID = '" & DS3.Tables(0).Rows(j).Item("FLAVOR_ID").ToString.Replace("'", "''") & "'"
                    Main_Form.fOraCon.SELECT_SQL_Execute(DS5, sSql)

                    ' Without a product row the difference is 0, not the catalogue value.
                    If DS5.Tables(0).Rows.Count <> 0 Then
                        row.Item("DIF_MON") = DS5.Tables(0).Rows(0).Item("DIF_MON").ToString
                    Else
                        row.Item("DIF_MON") = "0"
                    End If

                    Q_Line7.Rows.Add(row)
                Next
            Else
                sSql = "Select * FROM FLAVOR_ID_DEF WHERE FLAVOR_CLASS = '" & DS1.Tables(0).Rows(i).Item("FLAVOR_CLASS").ToString.Replace("'", "''") & "' ORDER BY FLAVOR_ID"
                Main_Form.fOraCon.SELECT_SQL_Execute(DS3, sSql)

                ' The product has no rows in this class, so the catalogue DEFAULTED and DIF_MON
                ' are copied as they are.
                For j = 0 To DS3.Tables(0).Rows.Count - 1
                    row = Q_Line7.NewRow
                    row.Item("FLAVOR_CLASS") = DS3.Tables(0).Rows(j).Item("FLAVOR_CLASS").ToString
                    row.Item("FLAVOR_ID") = DS3.Tables(0).Rows(j).Item("FLAVOR_ID").ToString
                    row.Item("DESCPT") = DS3.Tables(0).Rows(j).Item("DESCPT").ToString
                    row.Item("PRD_ID") = FPRD_ID
                    row.Item("DEFAULTED") = DS3.Tables(0).Rows(j).Item("DEFAULTED").ToString 'default setting if Prd_Flavor_Def is empty 
                    row.Item("DIF_MON") = DS3.Tables(0).Rows(j).Item("DIF_MON").ToString 'default setting if Prd_Flavor_Def is empty 
                    Q_Line7.Rows.Add(row)
                Next
            End If

        Next

    End Sub

    Private Sub btn_SetDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_SetDefault.Click
        ' Mono's grid, unlike .NET's, makes no row current when it is filled again; the code reads CurrentRow.
        If dgv_FlavorItem.CurrentCell Is Nothing AndAlso dgv_FlavorItem.RowCount > 0 Then dgv_FlavorItem.CurrentCell = dgv_FlavorItem(0, 0)
        If dgv_FlavorItem.CurrentRow IsNot Nothing AndAlso dgv_FlavorItem.CurrentRow.Index >= 0 Then
            If Not IsDBNull(dgv_FlavorItem.CurrentRow.Cells(dgv_FlavorItem.CurrentCell.ColumnIndex).Value) Then
                If dgv_FlavorItem.CurrentRow.Cells(dgv_FlavorItem.CurrentCell.ColumnIndex).Value <> "" Then
                    ' Only the first defaulted row of the class is cleared before the chosen one
                    ' is flagged, so a class holding one default keeps exactly one.
                    Dim Drs As DataRow() = Q_Line7.Select("FLAVOR_CLASS='" & Replace(FFLAVOR_CLASS, "'", "''") & "' and DEFAULTED='1' ")
                    ' The cell text is read from Q_Line5 at the grid's row and column, then
                    ' matched to Q_Line7 by description within FFLAVOR_CLASS.
                    Dim Drs2 As DataRow() = Q_Line7.Select("FLAVOR_CLASS='" & Replace(FFLAVOR_CLASS, "'", "''") & "' and DESCPT='" & Q_Line5.Rows(dgv_FlavorItem.CurrentRow.Index).Item(dgv_FlavorItem.CurrentCell.ColumnIndex).ToString.Replace("'", "''") & "' ")
                    If Drs.Length > 0 Then
                        Q_Line7.Rows(Q_Line7.Rows.IndexOf(Drs(0)))("DEFAULTED") = "0"
                    End If
                    Q_Line7.Rows(Q_Line7.Rows.IndexOf(Drs2(0)))("DEFAULTED") = "1"
                End If
            End If

            ' Hiding and showing the grid makes it repaint with the changed flags.
            dgv_FlavorItem.Visible = False
            dgv_FlavorItem.Visible = True
        End If
    End Sub

    Private Sub txt_FlavorItemDifMon_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_FlavorItemDifMon.TextChanged
        ' Edits apply only while DIF_MON_FLAG is set, and go to the flavor under the grid's
        ' current cell.
        If DIF_MON_FLAG Then
            Dim Drs2 As DataRow() = Q_Line7.Select("FLAVOR_CLASS='" & Replace(FFLAVOR_CLASS, "'", "''") & "' and DESCPT='" & Q_Line5.Rows(dgv_FlavorItem.CurrentRow.Index).Item(dgv_FlavorItem.CurrentCell.ColumnIndex).ToString.Replace("'", "''") & "' ")

            ' An emptied box stores "0" rather than an empty string.
            If txt_FlavorItemDifMon.Text = "" Then
                Q_Line7.Rows(Q_Line7.Rows.IndexOf(Drs2(0)))("DIF_MON") = "0"
            Else
                Q_Line7.Rows(Q_Line7.Rows.IndexOf(Drs2(0)))("DIF_MON") = txt_FlavorItemDifMon.Text
            End If
        End If
    End Sub

    Private Sub txt_FlavorItemDifMon_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_FlavorItemDifMon.KeyPress
        Number_Only(e)
    End Sub

    Private Sub btn_SetFlavorClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SetFlavorClass.Click
        ' The button colour holds the toggle state; any colour other than these two leaves
        ' FSetFlavorClass unchanged.
        If btn_SetFlavorClass.ForeColor = Color.DarkGreen Then
            btn_SetFlavorClass.ForeColor = Color.Yellow
            FSetFlavorClass = 1
        ElseIf btn_SetFlavorClass.ForeColor = Color.Yellow Then
            btn_SetFlavorClass.ForeColor = Color.DarkGreen
            FSetFlavorClass = 0
        End If
    End Sub

End Class
