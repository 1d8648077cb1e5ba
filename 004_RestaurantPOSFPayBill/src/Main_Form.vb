' Main window of the bill-payment POS app. Load refuses a second instance, reads settings and sets
' up the customer display. Show_Main_Form then logs in a default account, embeds two forms in the
' split halves and loads that account's privileges into Q_Line_User. The form is also a message
' filter that steers keyboard focus on every key press. A timer compares the time to the minute
' with a backup time read from DB_BACKUP and, on a match, runs a dump tool through a second timer.
Imports System.Text
Imports System.Windows.Forms
Imports Restaurant_POS_F_PayBill.RES_POS_Module
Imports System.Management
Imports System.Drawing.Printing
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Security.Principal

Public Class Main_Form
   Implements System.Windows.Forms.IMessageFilter

   Const WM_KEYDOWN = 256
   ''' <summary>
   ''' Set after a Shift or '?' keydown. A following ';' then moves focus to txt_Info, and any other
   ''' non-Enter key clears it.
   ''' </summary>
   Dim CreditFlag As Boolean = False
   ''' <summary>
   ''' This field initializer runs DBConn_Loading(0) before Load calls DBConn_Loading(100).
   ''' </summary>
   Public DBLoading As New Restaurant_POS_F_PayBill.DBLoading_M.DBLoading(0)
   Public fOraCon As New DBmodule(0)
   Public myProcesses() As Process
   Public myProcess As Process
   Private XX As Integer = 1

   Private objIniFile As New IniFile("c:\RES_POS\POS.conf")



   Private Sub Main_Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Dim CPULoad As String


      [GLOBAL].DBConn_Loading(100)


      ' The result includes this process too, so one other running copy gives a count of 2.
      myProcesses = Process.GetProcessesByName("Restaurant_POS_F_PayBill")


      If myProcesses.Length >= 2 Then
         Dim fm As New fm_Message(0, "系統已開啟!!!", 0)
         fm.ShowDialog()
         End
      End If

      CPULoad = ""

      ''=====抓取電腦編號============================================
      '機器編號
      [GLOBAL].MachineNO = objIniFile.GetString("機器設定", "機器編號", "")
      [GLOBAL].Get_CoustomDisplay_Conf()
      [GLOBAL].Ini_CustomDisplay_Comm()
      GlobalVB.In_port = Trim("4B8")
      GlobalVB.Out_port = Trim("4B8")
      GlobalVB.P1_Open = Trim("06")
      GlobalVB.P1_Close = Trim("00")
      GlobalVB.P2_Open = Trim("09")
      GlobalVB.P2_Close = Trim("00")
      GlobalVB.P1_SBit = Trim("10")
      GlobalVB.P2_SBit = Trim("20")

      '------顯示歡迎詞---------------------------------------------
      [GLOBAL].CustomDisplay(2, Chr(14) & "歡迎光臨", "<<請點餐>>", "", "")
      '-------------------------------------------------------------
      [GLOBAL].Store_Info() '讀取店家資料
      setup_ini() '讀取設定檔
      [GLOBAL].Get_Bill_Printer_Conf()
      [GLOBAL].Get_Lable_Printer_Conf()
      Show_Main_Form()
      [GLOBAL].Get_Check_Regedit()
      Get_Backup_Time()
      ' Uses the same HHmm format that Get_Time_Tick compares against GBackup_Time.
      GlobalVB.GSystem_Time = Format(DateAndTime.Now, "HHmm")
      ' Only "1" disables check_AC; any other value, including empty, enables it.
      If GlobalVB.gActiveCode = "1" Then
         fm_Order.check_AC.Enabled = False
      Else
         fm_Order.check_AC.Enabled = True
      End If
      '=========================================================================================
      Application.AddMessageFilter(Me)

   End Sub
   Public Sub Show_Main_Form()


      '------設定螢幕寬高-----------------------------------
      [GLOBAL].pScreen_w = Me.Width
      [GLOBAL].pScreen_h = Me.Height

      '-----------------------------------------------------
      '-------------------Line_loading ----------------------
      [GLOBAL].Loading_Progress(0)
      '-----------------------------------------------------

      Dim pScreen As String
      pScreen = pScreen_w * 50 / 100


      [GLOBAL].CreatTable_Q_Line_User() '匯入使用者權限到QTable
      '-----------------------------------------------------
      '-------------------Line_loading ----------------------
      [GLOBAL].Loading_Progress(10)
      '-----------------------------------------------------
      SplitContainer1.Visible = True
      ' Half the width: for a width of 1023, 511.5 rounds to even, giving 512.
      SplitContainer1.SplitterDistance = pScreen_w * 50 / 100

      ' Must come before the Priv_Reload call below, which looks up UCODE from the username this
      ' sets. If login fails, username keeps its earlier value.
      Login_Default()

      [GLOBAL].SHIFT_SETUP_INI() '讀取班別設定檔

      '-----------------------------------------------------
      '-------------------Line_loading ----------------------
      [GLOBAL].Loading_Progress(20)
      '-----------------------------------------------------

      [GLOBAL].temp_old_form_l = fm_04_006_OrderMeal2
      [GLOBAL].temp_old_form_r = fm_Order

      ' TopLevel must be False before Parent is set, because WinForms does not allow a top-level
      ' form as a child control.
      fm_Order.TopLevel = False
      fm_Order.Parent = SplitContainer1.Panel2
      fm_Order.WindowState = FormWindowState.Maximized
      fm_Order.Dock = DockStyle.Fill
      fm_Order.Show()
      fm_Order.gpb_Order.Visible = True
      fm_Order.gpb_OrderChange.Visible = False
      fm_Order.gpb_Order.Dock = DockStyle.Fill
      fm_Order.gpb_OrderChange.Dock = DockStyle.None
      '-----------------------------------------------------
      '-------------------Line_loading ----------------------
      [GLOBAL].Loading_Progress(50)
      '-----------------------------------------------------
      fm_04_006_OrderMeal2.TopLevel = False
      fm_04_006_OrderMeal2.Parent = SplitContainer1.Panel1
      fm_04_006_OrderMeal2.WindowState = FormWindowState.Maximized
      fm_04_006_OrderMeal2.Dock = DockStyle.Fill
      fm_04_006_OrderMeal2.Show()

      '-----------------------------------------------------
      '-------------------Line_loading ----------------------
      [GLOBAL].Loading_Progress(70)
      '-----------------------------------------------------
      '-----------------------------------------------------
      '-------------------Line_loading ----------------------
      [GLOBAL].Loading_Progress(90)
      '-----------------------------------------------------
      '-----------------------------------------------------
      '-------------------Line_loading ----------------------
      [GLOBAL].Loading_Progress(100)
      '-----------------------------------------------------
      Priv_Reload([GLOBAL].Get_Dsc("UCODE", T_ACCOUNT, "UNAME", username))


   End Sub
   ''' <summary>
   ''' Looks up the role row by UCODE and uses only the first row's ROLE_ID. It then copies that
   ''' role's privileges, ordered by PCODE, into Q_Line_User. Quotes are doubled inside literals.
   ''' With no role row it shows a message and leaves Q_Line_User unchanged.
   ''' </summary>
   Public Sub Priv_Reload(ByVal UCODE As String)
      Dim ds As New DataSet
      Dim drQ As DataRow
      Dim sSql As String
      Dim i As Integer
      sSql = "SELECT * FROM " & T_PRIV_ROLE & " WHERE UCODE = '" & Replace(UCODE, "'", "''") & "'"
      fOraCon.SELECT_SQL_Execute(ds, sSql)
      If ds.Tables(0).Rows.Count = 0 Then
         Dim fm As New fm_Message(2, "帳號資料有誤。請聯絡資訊部門!!!", 0)
         fm.ShowDialog()
         Exit Sub
      End If
      sSql = "SELECT * FROM " & T_PRIV & " WHERE ROLE_ID = '" & Replace(ds.Tables(0).Rows(0)("ROLE_ID").ToString, "'", "''") & "' order by PCODE"
      ' The same DataSet is reused and Tables(0) is read again, so this relies on the second
      ' query's rows replacing the role rows there.
      fOraCon.SELECT_SQL_Execute(ds, sSql)
      '匯入資料
      Q_Line_User.Clear()
      For i = 0 To ds.Tables(0).Rows.Count - 1
         drQ = Q_Line_User.NewRow
         ' ToString turns DBNull into an empty string in each copied column.
         drQ("PCODE") = ds.Tables(0).Rows(i)("PCODE").ToString
         drQ("ROLE_ID") = ds.Tables(0).Rows(i)("ROLE_ID").ToString
         drQ("P_QUERY") = ds.Tables(0).Rows(i)("P_QUERY").ToString
         drQ("P_INSERT") = ds.Tables(0).Rows(i)("P_INSERT").ToString
         drQ("P_EDIT") = ds.Tables(0).Rows(i)("P_EDIT").ToString
         drQ("P_DELETE") = ds.Tables(0).Rows(i)("P_DELETE").ToString
         drQ("P_EXEC") = ds.Tables(0).Rows(i)("P_EXEC").ToString
         drQ("P_PRINT") = ds.Tables(0).Rows(i)("P_PRINT").ToString
         drQ("P_TRANS") = ds.Tables(0).Rows(i)("P_TRANS").ToString
         drQ("P_EMAIL") = ds.Tables(0).Rows(i)("P_EMAIL").ToString
         Q_Line_User.Rows.Add(drQ)
      Next
      ds = Nothing
   End Sub
   ''' <summary>
   ''' Only sets username when the fixed account exists and DISABLE is not "Y". On either failure it
   ''' shows a message, and Show_Main_Form still continues.
   ''' </summary>
   Public Sub Login_Default()
      Dim ds As New DataSet
      Dim sSql As String
      sSql = "SELECT * FROM " & T_ACCOUNT & " WHERE UNAME = 'DUser' and PASS = '123'"
      fOraCon.SELECT_SQL_Execute(ds, sSql)
      If ds.Tables(0).Rows.Count = 0 Then
         Dim fm As New fm_Message(4, "帳號密碼輸入錯誤，請重新輸入!!!", 0)
         fm.ShowDialog()
         Exit Sub
      ElseIf ds.Tables(0).Rows(0)("DISABLE") = "Y" Then
         Dim fm As New fm_Message(4, "本帳號已經暫停使用，請聯絡系統管理員!!!", 0)
         fm.ShowDialog()
         Exit Sub
      Else
         username = "DUser"
      End If
   End Sub
   Public Sub Get_Backup_Time()
      Dim ds As New DataSet
      Dim sSql As String
      sSql = "Select * From DB_BACKUP"
      fOraCon.SELECT_SQL_Execute(ds, sSql)
      ' With no rows, the backup and retain globals keep their earlier values.
      If ds.Tables(0).Rows.Count > 0 Then

         GlobalVB.GBackup_Time = ds.Tables(0).Rows(0)("BACKUP_TIME").ToString
         GlobalVB.GRetain_Time = ds.Tables(0).Rows(0)("RETAIN_TIME").ToString
      End If


   End Sub
   ''' <summary>
   ''' Every path returns False, so no message is swallowed and the filter only moves focus. While
   ''' fm_InputActiveCode is open it does nothing.
   ''' </summary>
   Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
      For Each frm As Form In My.Application.OpenForms
         If frm Is fm_InputActiveCode Then
            Exit Function
         End If
      Next

      Select Case m.Msg
         Case WM_KEYDOWN
            ' Unless txt_Info already has focus, every keydown first moves focus to Panel2.
            If Not fm_SuperKeyBoard.txt_Info.Focused Then
               Me.Panel2.Focus()
            End If
            ' Enter always returns focus to Panel2 and leaves CreditFlag unchanged.
            If m.WParam.ToInt32() = Keys.Enter Then

               Me.Panel2.Focus()
            Else
               ' Trace: Shift sets the flag; '?' clears it and sets it again; ';' then focuses
               ' txt_Info.
               If m.WParam.ToInt32() = Keys.OemSemicolon And CreditFlag = True Then
                  fm_SuperKeyBoard.txt_Info.Focus()
               Else
                  CreditFlag = False
               End If
               If m.WParam.ToInt32() = Keys.ShiftKey Or m.WParam.ToInt32() = Keys.OemQuestion Then
                  CreditFlag = True
               End If
            End If
      End Select

   End Function

    Private Sub Get_Time_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Get_Time.Tick

       GlobalVB.GSystem_Time = Format(DateAndTime.Now, "HHmm")

       ' The match is to the minute, so each tick within that minute re-enables Timer4.
       If GlobalVB.GBackup_Time = GlobalVB.GSystem_Time Then

          fm_SuperKeyBoard.Fun_PopupMessage("執行資料庫備份，請稍候!")
          ' The backup is left to Timer4's next tick, so the popup appears before the blocking
          ' Shell call.
          Timer4.Enabled = True

       End If


   End Sub

   Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
       ' With Wait=True the UI thread blocks until the tool exits; the retain time is passed as
       ' its argument. Disabling the timer afterwards makes it run once each time it is enabled.
       Shell("c:\\RES_POS\\AutoDumpDB.exe " + GlobalVB.GRetain_Time, AppWinStyle.Hide, True)
       Timer4.Enabled = False
   End Sub
End Class
