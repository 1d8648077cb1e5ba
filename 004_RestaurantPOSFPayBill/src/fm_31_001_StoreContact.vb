''' <summary>
''' Edits the single store and terminal record kept in STN_DEF. On load it reads the user's
''' privileges and the table, then offers either the save-changes path or the add path, depending on
''' whether a row already exists. Both save handlers check the required fields and the digit-only ID
''' fields first. They then build one SQL statement, run it inside a transaction on the shared
''' connection, refresh the global store info and close. Every text box's GotFocus handler points
''' the on-screen keyboard form at that box, so typed keys go to whichever field has focus.
''' </summary>
Public Class fm_31_001_StoreContact


    ''' <summary>
    ''' These flags are passed to [GLOBAL].Get_Priv in Load with the code "P1-09-01". Afterwards
    ''' only pbInsert and pbEdit are read, to decide whether the add and save buttons are shown.
    ''' </summary>
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean

    Private Sub fm_31_001_StoreContact_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim ds As New DataSet

        Call [GLOBAL].Get_Priv("P1-09-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)

        ' This first visibility setting is always overwritten by one of the two branches below,
        ' once it is known whether a row exists.
        btn_Insert.Visible = pbInsert
        btn_OK.Visible = pbEdit


        Dim msSql As String
        Dim i As Integer


        ' No filter is applied, so every row of STN_DEF is returned.
        msSql = "Select * From STN_DEF "
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, msSql)


        If ds.Tables(0).Rows.Count > 0 Then
            ' Each row overwrites all the boxes, so with more than one row the form ends up
            ' showing the last row returned.
            For i = 0 To ds.Tables(0).Rows.Count - 1

                txt_StoreName.Text = ds.Tables(0).Rows(i).Item("STORE_NAME").ToString
                txt_Branch.Text = ds.Tables(0).Rows(i).Item("BRANCH").ToString
                txt_BranchID.Text = ds.Tables(0).Rows(i).Item("BRANCH_ID").ToString
                txt_TerminalNo.Text = ds.Tables(0).Rows(i).Item("TERMINAL_NO").ToString
                txt_ContactPerson.Text = ds.Tables(0).Rows(i).Item("CONTACT_PERSON").ToString
                txt_Email.Text = ds.Tables(0).Rows(i).Item("E_MAIL").ToString
                txt_Telephone1.Text = ds.Tables(0).Rows(i).Item("TEL1").ToString
                txt_Telephone2.Text = ds.Tables(0).Rows(i).Item("TEL2").ToString
                txt_FAX.Text = ds.Tables(0).Rows(i).Item("FAX").ToString
                txt_Address.Text = ds.Tables(0).Rows(i).Item("ADDRESS").ToString
                txt_ZIP.Text = ds.Tables(0).Rows(i).Item("ZIP").ToString
                txt_RcptID.Text = ds.Tables(0).Rows(i).Item("RCPTID").ToString
                ' The tax number box is bound to the FAXNO column, not FAX. Both save paths write
                ' it back to FAXNO as well.
                txt_TaxNo.Text = ds.Tables(0).Rows(i).Item("FAXNO").ToString
                txt_Remarks.Text = ds.Tables(0).Rows(i).Item("REMARKS").ToString

            Next

            ' When a row exists, the add button is hidden and the save button shows only when
            ' pbEdit allows it.
            btn_OK.Visible = pbEdit
            btn_Insert.Visible = False

            ' Setting focus raises txt_StoreName's GotFocus handler, which makes the keyboard
            ' target this box from the start.
            txt_StoreName.Focus()

        Else

            ' With no row, the boxes are emptied and only the add path is offered, and only if
            ' pbInsert allows it.
            Call CleanInfo()

            btn_OK.Visible = False
            btn_Insert.Visible = pbInsert

        End If

    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click

        ' The keyboard form is closed together with this form, because it is opened separately by
        ' pbx_Keyboard_Click.
        fm_TrueKeyboard.Close()
        Me.Close()

    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click

        Dim ds As New DataSet
        Dim otrans As OleDb.OleDbTransaction

        Dim msSql As String

        ' The three required fields are checked in order. The first blank one shows its message
        ' and stops the save, so the later checks do not run.
        If Trim(txt_StoreName.Text) = "" Then

            Dim msg As New fm_Message(0, "請輸入店名!!!", 0)
            msg.ShowDialog()
            Exit Sub

        End If

        If Trim(txt_Branch.Text) = "" Then

            Dim msg As New fm_Message(0, "請輸入分店名!!!", 0)
            msg.ShowDialog()
            Exit Sub

        End If

        If Trim(txt_BranchID.Text) = "" Then

            Dim msg As New fm_Message(0, "請輸入分店代碼!!!", 0)
            msg.ShowDialog()
            Exit Sub

        End If


        ' The receipt ID is optional and is checked only when it is not blank. Unlike the add
        ' path, no 8-character length is required here.
        If Trim(txt_RcptID.Text) <> "" Then

            ' Only plain digits pass here; text such as "-12" or "1.5E3" is refused.
            If Trim(txt_RcptID.Text) Like "*[!0-9]*" Then

                Dim msg As New fm_Message(0, "統一編號請輸入數字!!!", 0)
                msg.ShowDialog()
                Exit Sub

            End If

        End If

        If Trim(txt_TaxNo.Text) <> "" Then

            If Trim(txt_TaxNo.Text) Like "*[!0-9]*" Then

                Dim msg As New fm_Message(0, "稅籍編號請輸入數字!!!", 0)
                msg.ShowDialog()
                Exit Sub

            End If

        End If


        ' The transaction is begun before the Try, on the shared connection, and is passed to the
        ' execute call so the statement runs inside it.
        otrans = Main_Form.fOraCon.OraCon.BeginTransaction()

        Try

            ' Each value is trimmed and has its single quotes doubled, so O'Neil becomes
            ' 'O''Neil'. Blank boxes are written as empty strings. With no WHERE clause, the
            ' statement sets these columns on every row of STN_DEF.
            msSql = "Update STN_DEF Set " _
                    & "STORE_NAME = '" & Trim(txt_StoreName.Text).Replace("'", "''") & "', " _
                    & "BRANCH = '" & Trim(txt_Branch.Text).Replace("'", "''") & "', " _
                    & "BRANCH_ID = '" & Trim(txt_BranchID.Text).Replace("'", "''") & "', " _
                    & "TERMINAL_NO = '" & Trim(txt_TerminalNo.Text).Replace("'", "''") & "', " _
                    & "CONTACT_PERSON = '" & Trim(txt_ContactPerson.Text).Replace("'", "''") & "', " _
                    & "E_MAIL = '" & Trim(txt_Email.Text).Replace("'", "''") & "', " _
                    & "TEL1 = '" & Trim(txt_Telephone1.Text).Replace("'", "''") & "', " _
                    & "TEL2 = '" & Trim(txt_Telephone2.Text).Replace("'", "''") & "', " _
                    & "FAX = '" & Trim(txt_FAX.Text).Replace("'", "''") & "', " _
                    & "ADDRESS = '" & Trim(txt_Address.Text).Replace("'", "''") & "', " _
                    & "ZIP = '" & Trim(txt_ZIP.Text).Replace("'", "''") & "', " _
                    & "RCPTID = '" & Trim(txt_RcptID.Text).Replace("'", "''") & "', " _
                    & "FAXNO = '" & Trim(txt_TaxNo.Text).Replace("'", "''") & "',  " _
                    & "REMARKS = '" & Trim(txt_Remarks.Text).Replace("'", "''") & "'"


            Main_Form.fOraCon.UPDATE_SQL_TExecute(msSql, otrans)

            otrans.Commit()

            ' This line runs only after Commit succeeds. If any earlier step throws, control jumps
            ' to the Catch and the refresh is skipped.
            Call [GLOBAL].Store_Info()

            ' On success, both the keyboard form and this form close. On failure, the form stays
            ' open with the entered values so the user can retry.
            fm_TrueKeyboard.Close()

            Me.Close()

        Catch ex As Exception

            ' Rollback undoes the statement. The message then shows the exception text after the
            ' fixed prefix.
            otrans.Rollback()
            Dim msg As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            msg.ShowDialog()

        End Try


    End Sub

    ''' <summary>
    ''' Follows the same steps as btn_OK_Click, but issues an INSERT. It also requires the receipt
    ''' ID and tax number, when given, to be exactly 8 digits. For example, "1234567A" fails the
    ''' digit check and "1234567" fails the length check.
    ''' </summary>
    Private Sub btn_Insert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Insert.Click

        Dim ds As New DataSet
        Dim otrans As OleDb.OleDbTransaction

        Dim msSql As String

        If Trim(txt_StoreName.Text) = "" Then

            Dim msg As New fm_Message(0, "請輸入店名!!!", 0)
            msg.ShowDialog()
            Exit Sub

        End If

        If Trim(txt_Branch.Text) = "" Then

            Dim msg As New fm_Message(0, "請輸入分店名!!!", 0)
            msg.ShowDialog()
            Exit Sub

        End If

        If Trim(txt_BranchID.Text) = "" Then

            Dim msg As New fm_Message(0, "請輸入分店代碼!!!", 0)
            msg.ShowDialog()
            Exit Sub

        End If

        If Trim(txt_RcptID.Text) <> "" Then

            If Trim(txt_RcptID.Text) Like "*[!0-9]*" Then

                Dim msg As New fm_Message(0, "統一編號請輸入數字!!!", 0)
                msg.ShowDialog()
                Exit Sub

            End If

            ' The length check runs only after the digit check passes, so "12 34" is refused as
            ' non-digit before its length is considered.
            If Trim(txt_RcptID.Text).Length <> 8 Then

                Dim msg As New fm_Message(0, "統一編號請輸入8碼!!!", 0)
                msg.ShowDialog()
                Exit Sub

            End If


        End If

        If Trim(txt_TaxNo.Text) <> "" Then

            If Trim(txt_TaxNo.Text) Like "*[!0-9]*" Then

                Dim msg As New fm_Message(0, "稅籍編號請輸入數字!!!", 0)
                msg.ShowDialog()
                Exit Sub

            End If

            If Trim(txt_TaxNo.Text).Length <> 8 Then

                Dim msg As New fm_Message(0, "稅籍編號請輸入8碼!!!", 0)
                msg.ShowDialog()
                Exit Sub

            End If

        End If

        otrans = Main_Form.fOraCon.OraCon.BeginTransaction()

        Try

            ' The column order here must match the order in which the values are appended below.
            ' Otherwise values land in the wrong columns.
            msSql = "Insert Into STN_DEF(STORE_NAME,BRANCH,BRANCH_ID,TERMINAL_NO,CONTACT_PERSON,E_MAIL,TEL1,TEL2,FAX,ADDRESS,ZIP,RCPTID,FAXNO,REMARKS) Values ('"

            ' Each value is followed by "','", which closes its quote and opens the next one. The
            ' last value is followed by "')" instead. For example, store "A" and branch "B" give
            ' Values ('A','B',...
            msSql = msSql & Trim(txt_StoreName.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_Branch.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_BranchID.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_TerminalNo.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_ContactPerson.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_Email.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_Telephone1.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_Telephone2.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_FAX.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_Address.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_ZIP.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_RcptID.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_TaxNo.Text).Replace("'", "''") & "','"
            msSql = msSql & Trim(txt_Remarks.Text).Replace("'", "''") & "')"

            Main_Form.fOraCon.UPDATE_SQL_TExecute(msSql, otrans)

            otrans.Commit()

            Call [GLOBAL].Store_Info()

            fm_TrueKeyboard.Close()

            Me.Close()

        Catch ex As Exception


            otrans.Rollback()
            Dim msg As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            msg.ShowDialog()

        End Try

    End Sub

    ''' <summary>
    ''' Called from Load when STN_DEF has no rows, so the add path starts from empty boxes.
    ''' </summary>
    Private Sub CleanInfo()

        txt_StoreName.Text = ""
        txt_Branch.Text = ""
        txt_BranchID.Text = ""
        txt_TerminalNo.Text = ""
        txt_ContactPerson.Text = ""
        txt_Email.Text = ""
        txt_Telephone1.Text = ""
        txt_Telephone2.Text = ""
        txt_FAX.Text = ""
        txt_Address.Text = ""
        txt_ZIP.Text = ""
        txt_RcptID.Text = ""
        txt_TaxNo.Text = ""
        txt_Remarks.Text = ""


    End Sub

    ''' <summary>
    ''' The keyboard form is shown without a target. The GotFocus handlers below set its target,
    ''' along with the mode to use.
    ''' </summary>
    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click

        Dim Frm As Form

        Frm = fm_TrueKeyboard
        Frm.Show()


    End Sub

    ''' <summary>
    ''' Every GotFocus handler sets the keyboard's target box and NumStrFlag "STR". All fourteen use
    ''' "STR", including the digit-only ID fields.
    ''' </summary>
    Private Sub txt_StoreName_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_StoreName.GotFocus
        fm_TrueKeyboard.obj = txt_StoreName
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Branch_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Branch.GotFocus
        fm_TrueKeyboard.obj = txt_Branch
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_BranchID_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_BranchID.GotFocus
        fm_TrueKeyboard.obj = txt_BranchID
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_TerminalNo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_TerminalNo.GotFocus
        fm_TrueKeyboard.obj = txt_TerminalNo
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_ContactPerson_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_ContactPerson.GotFocus
        fm_TrueKeyboard.obj = txt_ContactPerson
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Email_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Email.GotFocus
        fm_TrueKeyboard.obj = txt_Email
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Telephone1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Telephone1.GotFocus
        fm_TrueKeyboard.obj = txt_Telephone1
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Telephone2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Telephone2.GotFocus
        fm_TrueKeyboard.obj = txt_Telephone2
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_FAX_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_FAX.GotFocus
        fm_TrueKeyboard.obj = txt_FAX
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Address_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Address.GotFocus
        fm_TrueKeyboard.obj = txt_Address
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_ZIP_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_ZIP.GotFocus
        fm_TrueKeyboard.obj = txt_ZIP
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    ''' <summary>
    ''' The receipt ID box also gets "STR" mode even though saving accepts only digits. Any
    ''' non-digit entry is caught by the save handlers, not by the keyboard.
    ''' </summary>
    Private Sub txt_RcptID_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_RcptID.GotFocus
        fm_TrueKeyboard.obj = txt_RcptID
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_TaxNo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_TaxNo.GotFocus
        fm_TrueKeyboard.obj = txt_TaxNo
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Remarks_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Remarks.GotFocus
        fm_TrueKeyboard.obj = txt_Remarks
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
End Class
