Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO

Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Threading.Thread
Imports System.Security.Cryptography
Imports System.Text
Imports System.Drawing.Printing
Imports System.Management

''' <summary>
''' Shared state and helper routines used across the point-of-sale forms. Every database helper here
''' builds a SQL string and runs it through Main_Form.fOraCon. A helper that takes an
''' OleDbTransaction uses the T-prefixed execute methods, so its reads and writes join the caller's
''' transaction. A helper without one runs its statement on its own. The module-level fields are
''' process-wide globals that any form can read or overwrite.
''' </summary>
Module [GLOBAL]
    ''' <summary>
    ''' WinIo.dll entry points are declared with the same names as their aliases. GetPortVal takes
    ''' PortVal ByRef so the library can write the value it reads into the caller's variable, while
    ''' SetPortVal takes the value ByVal. bSize is the access width passed through to the library.
    ''' </summary>
    Declare Function InitializeWinIo Lib "WinIo.dll" Alias "InitializeWinIo" () As Boolean
    Declare Function ShutdownWinIo Lib "WinIo.dll" Alias "ShutdownWinIo" () As Boolean
    Declare Function GetPortVal Lib "WinIo.dll" Alias "GetPortVal" (ByVal PortAddr As UInt16, ByRef PortVal As UInt32, ByVal bSize As Byte) As Boolean
    Declare Function SetPortVal Lib "WinIo.dll" Alias "SetPortVal" (ByVal PortAddr As UInt16, ByVal PortVal As UInt32, ByVal bSize As Byte) As Boolean
    Public pColor As System.Drawing.Color
    Public MachineNO As String
    Public role As String            '員工角色
    ''' <summary>
    ''' Defaults to "TEST" until login code assigns it. Get_Priv grants every permission when this
    ''' equals "SUPER", and Write_Open_CashBox_Log and Get_Open_CashBox store it in SETTLE_ID.
    ''' </summary>
    Public username As String = "TEST" '登入者代碼
    ''' <summary>
    ''' VB array bounds are inclusive, so this is a 101 by 10 grid of strings, indexed 0..100 and
    ''' 0..9.
    ''' </summary>
    Public PrivData(100, 9) As String '用來放使用者權限
    ''' <summary>
    ''' Evaluated once when the module is first touched. It resolves this machine's own host name
    ''' and keeps whichever address the resolver lists first as text. If the lookup throws, the
    ''' failure surfaces during module initialisation rather than at a later call.
    ''' </summary>
    Public GIP As String = System.Net.Dns.GetHostEntry(My.Computer.Name).AddressList(0).ToString() 'user machine ip address

    Public pScreen_w As String
    Public pScreen_h As String
    Public pTimeOut As Integer = 15      '登入逾時時間
    Public pTimeOut_Hour As Integer = 4      '登入逾時時間
    Public pChoiceTableTemp As String   '單號
    Public pMsg As String
    Public pFlag_AddMeal As Boolean = False '用來紀錄是不是加點後離開
    ''' <summary>
    ''' Holds the order serial that Get_VIP_Det passes to fm_04_006_OrderMeal2.Refresh_Data after
    ''' recalculating discounts.
    ''' </summary>
    Public pSerNo_AddMeal As String = ""
    Public temp_old_form_l As Form
    Public temp_old_form_r As Form
    ''' <summary>
    ''' Declared as String but initialised with the integer 80. Option Strict Off lets the number
    ''' convert silently, so the stored value is the text "80".
    ''' </summary>
    Public pMonth_y As String = 80

    ''' <summary>
    ''' Field initialisers run in textual order, so this reader exists before pMenuLocation below
    ''' reads from it. The same instance is reused by Get_VIP_Det, Write_Open_CashBox_Log and
    ''' Get_Open_CashBox, and all of them read the single fixed configuration path.
    ''' </summary>
    Dim objIniFile As New IniFile("c:\RES_POS\POS.conf")
    ''' <summary>
    ''' Reads MENU_LOC from the INI file when the module initialises. Under Option Strict Off the
    ''' returned value is converted implicitly to Integer, so a non-numeric entry would fail at that
    ''' moment.
    ''' </summary>
    Public pMenuLocation As Integer = objIniFile.GetString("MENU_LOC", "MENU_LOC", 0)
    Public Rpt_Pwd As String = "rassdk://C:\RES_POS\Report\"
    Public T_PRIV As String = "POS_PRIV"
    Public T_PROG As String = "POS_PROG"
    Public T_ACCOUNT As String = "POS_ACCOUNT"
    Public T_PRIV_ROLE As String = "POS_PRIV_ROLE"

    ''' <summary>
    ''' Permission table keyed by PCODE, with one row per program code. It starts with no columns:
    ''' CreatTable_Q_Line_User must run before Get_Form_Priv or Get_Priv filter on PCODE, because
    ''' DataTable.Select on a column that does not exist raises an error.
    ''' </summary>
    Public Q_Line_User As DataTable = New DataTable("ParentTable") '所有權限
    Public CRLF As String = vbCrLf
    Public PopupMessage_Count As Integer = 0
    Public PopupMessage_Now_Count As Integer = 0

    ''' <summary>
    ''' Scratch column reference reused by CreatTable_Q_Line_User. It is reassigned to a fresh
    ''' DataColumn before each Add.
    ''' </summary>
    Private column As DataColumn

    ''' <summary>
    ''' Pairs a numeric statement kind with the SQL text to run.
    ''' </summary>
    Structure JALNOVEX_DB_SQL
        Dim pSQL_TYPE As Integer '種類 1:其他
        Dim pSQLSTR As String
    End Structure

    ''' <summary>
    ''' Idempotent. If the table already has any column it returns at once, so a second call cannot
    ''' hit a duplicate column name. Otherwise it adds ten String columns: PCODE, ROLE_ID, and the
    ''' eight P_ permission flags that Get_Priv reads by name.
    ''' </summary>
    Sub CreatTable_Q_Line_User()
        If Q_Line_User.Columns.Count > 0 Then
            Exit Sub
        End If

        ' A new DataColumn is built for each block because one DataColumn instance can belong to
        ' only one table. Adding the same object again would throw.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PCODE"
        column.AutoIncrement = False
        column.Caption = "PCODE"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "ROLE_ID"
        column.AutoIncrement = False
        column.Caption = "ROLE_ID"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_QUERY"
        column.AutoIncrement = False
        column.Caption = "P_QUERY"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_INSERT"
        column.AutoIncrement = False
        column.Caption = "P_INSERT"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_EDIT"
        column.AutoIncrement = False
        column.Caption = "P_EDIT"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_DELETE"
        column.AutoIncrement = False
        column.Caption = "P_DELETE"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_EXEC"
        column.AutoIncrement = False
        column.Caption = "P_EXEC"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_PRINT"
        column.AutoIncrement = False
        column.Caption = "P_PRINT"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_TRANS"
        column.AutoIncrement = False
        column.Caption = "P_TRANS"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_EMAIL"
        column.AutoIncrement = False
        column.Caption = "P_EMAIL"
        column.ReadOnly = False
        column.Unique = False
        Q_Line_User.Columns.Add(column)

    End Sub

    ''' <summary>
    ''' Returns the S1 column of the first row where column S3 equals the text S4, or "" when
    ''' nothing matches. Only S4 is wrapped in quotes; S1, S2 and S3 are pasted in as raw SQL. For
    ''' example, ("PRD_NAME","PRD_MAS","PRD_ID","A01") runs select PRD_NAME from PRD_MAS where
    ''' PRD_ID = 'A01'. With no As clause and Option Strict Off, the result is an Object, so a NULL
    ''' cell comes back as DBNull rather than "".
    ''' </summary>
    Function Get_Dsc(ByVal S1 As String, ByVal S2 As String, ByVal S3 As String, ByVal S4 As String)
        Dim mDS As New DataSet
        Dim mStr As String
        Get_Dsc = ""

        '例select CARR_ID_NAME from TRAY_TYPE where CARR_ID_TYPE = 'PD_TR'
        mStr = "select " + S1 + " from " + S2 + " where " + S3 + " = '" + S4 + "'"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        ' The value is read back with Rows(0)(S1), using the same text that went into the select
        ' list. S1 must therefore be a plain column name; an expression such as count(*) would not
        ' produce a column of that name.
        If mDS.Tables(0).Rows.Count <> 0 Then
            Get_Dsc = mDS.Tables(0).Rows(0)(S1)
        Else
            Get_Dsc = ""
        End If

        mDS = Nothing
    End Function

    ''' <summary>
    ''' Same lookup as Get_Dsc, but run inside the caller's transaction. It therefore reads that
    ''' transaction's own uncommitted changes.
    ''' </summary>
    Function Get_Dsc_Trans(ByVal S1 As String, ByVal S2 As String, ByVal S3 As String, ByVal S4 As String, ByVal trans As OleDbTransaction)
        Dim mDS As New DataSet
        Dim mStr As String
        Get_Dsc_Trans = ""

        '例select CARR_ID_NAME from TRAY_TYPE where CARR_ID_TYPE = 'PD_TR'
        mStr = "select " + S1 + " from " + S2 + " where " + S3 + " = '" + S4 + "'"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        If mDS.Tables(0).Rows.Count <> 0 Then
            Get_Dsc_Trans = mDS.Tables(0).Rows(0)(S1)
        Else
            Get_Dsc_Trans = ""
        End If

        mDS = Nothing
    End Function

    ''' <summary>
    ''' Existence test: any row in table S1 where S2 equals the text S3. It returns the strings
    ''' "True" or "False" rather than a Boolean, so callers must compare against those strings.
    ''' </summary>
    Function Check_VIP_Card_Trans(ByVal S1 As String, ByVal S2 As String, ByVal S3 As String, ByVal trans As OleDbTransaction)
        Dim mDS As New DataSet
        Dim mStr As String
        Check_VIP_Card_Trans = ""

        mStr = "select * from " + S1 + " where " + S2 + " = '" + S3 + "'"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        If mDS.Tables(0).Rows.Count <> 0 Then
            Check_VIP_Card_Trans = "True"
        Else
            Check_VIP_Card_Trans = "False"
        End If

        mDS = Nothing
    End Function

    ''' <summary>
    ''' Same existence test as Check_VIP_Card_Trans, run outside any transaction.
    ''' </summary>
    Function Check_VIP_Card(ByVal S1 As String, ByVal S2 As String, ByVal S3 As String)
        Dim mDS As New DataSet
        Dim mStr As String
        Check_VIP_Card = ""

        mStr = "select * from " + S1 + " where " + S2 + " = '" + S3 + "'"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        If mDS.Tables(0).Rows.Count <> 0 Then
            Check_VIP_Card = "True"
        Else
            Check_VIP_Card = "False"
        End If

        mDS = Nothing
    End Function

    ''' <summary>
    ''' Takes the time from the database server's SYSDATE rather than the local clock, so all
    ''' terminals agree on it. The DUAL form is Oracle syntax.
    ''' </summary>
    Function Get_DBDateTime() As DateTime
        Dim mDS As New DataSet
        Dim mStr As String

        mStr = "SELECT SYSDATE AS D1 FROM DUAL"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        Get_DBDateTime = mDS.Tables(0).Rows(0).Item("D1")
    End Function

    ''' <summary>
    ''' Reads the VAL text stored under the EqpName parameter. If that row is missing, Rows(0)
    ''' throws instead of returning an empty value.
    ''' </summary>
    Function Get_STK() As String
        Dim mDS As New DataSet
        Dim mStr As String

        mStr = "select VAL from SC_PARAM where VAR_NAME = 'EqpName'"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        Get_STK = mDS.Tables(0).Rows(0).Item("VAL")

    End Function

    ''' <summary>
    ''' Each call draws the next value of the SC_SEQNO sequence. Sequence values are consumed even
    ''' if the surrounding transaction later rolls back, so command IDs can have gaps.
    ''' </summary>
    Function Get_CMD_ID(ByVal trans As OleDbTransaction) As String
        Dim mDS As New DataSet
        Dim mStr As String

        mStr = "select SC_SEQNO.nextval as CMD_ID from dual"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        Get_CMD_ID = mDS.Tables(0).Rows(0).Item("CMD_ID")
        mDS = Nothing
    End Function

    ''' <summary>
    ''' True when Q_Line_User holds at least one row for program psProg. The individual permission
    ''' flags are not examined. The result is an Object that holds a Boolean.
    ''' </summary>
    Function Get_Form_Priv(ByVal psProg As String)
        Dim dbRow() As DataRow
        Get_Form_Priv = False
        dbRow = Q_Line_User.Select("PCODE='" & psProg & "'")
        If dbRow.Length > 0 Then
            Get_Form_Priv = True
        End If
    End Function

    ''' <summary>
    ''' Fills the seven ByRef flags for program psProg. Each flag is first reset so stale caller
    ''' values never survive. Only the first matching row is read, and a flag becomes True only when
    ''' its column holds exactly "Y".
    ''' </summary>
    Sub Get_Priv(ByVal psProg As String, ByRef pbInsert As Boolean, _
                 ByRef pbEdit As Boolean, ByRef pbDelete As Boolean, _
                 ByRef pbExec As Boolean, ByRef pbPrint As Boolean, _
                 ByRef pbTrans As Boolean, ByRef pbEmail As Boolean)
        pbInsert = False
        pbEdit = False
        pbDelete = False
        pbExec = False
        pbPrint = False
        pbTrans = False
        pbEmail = False
        Dim dbRow() As DataRow

        dbRow = Q_Line_User.Select("PCODE='" & psProg & "'")
        If dbRow.Length > 0 Then
            ' Because the flag was just set to False, the Or leaves exactly the result of the "Y"
            ' comparison.
            pbInsert = pbInsert Or (dbRow(0).Item("P_INSERT") = "Y")
            pbEdit = pbEdit Or (dbRow(0).Item("P_EDIT") = "Y")
            pbDelete = pbDelete Or (dbRow(0).Item("P_DELETE") = "Y")
            pbExec = pbExec Or (dbRow(0).Item("P_EXEC") = "Y")
            pbPrint = pbPrint Or (dbRow(0).Item("P_PRINT") = "Y")
            pbTrans = pbTrans Or (dbRow(0).Item("P_TRANS") = "Y")
            pbEmail = pbEmail Or (dbRow(0).Item("P_EMAIL") = "Y")
        End If
        '20101020 新增------------------
        If username = "SUPER" Then
            ' This override runs after the table lookup. The SUPER login therefore gets every
            ' right even when Q_Line_User has no row for the program.
            pbInsert = True
            pbEdit = True
            pbDelete = True
            pbExec = True
            pbPrint = True
            pbTrans = True
            pbEmail = True
        End If
        '-----------------------------
    End Sub


    ''' <summary>
    ''' Returns the text before the first space, for example "A01 Coffee" gives "A01". A string with
    ''' no space, or one that starts with a space, gives "".
    ''' </summary>
    Function Return_Space(ByVal str As String) As String
        Dim mLen As Integer
        Return_Space = ""
        ' Mid is 1-based, so mLen is the position of the current character and mLen - 1 is the
        ' length of the prefix before the space.
        For mLen = 1 To Len(str)
            If Mid(str, mLen, 1) = " " Then
                Return_Space = Mid(str, 1, mLen - 1)
                Exit For
            End If
        Next mLen
    End Function

    ''' <summary>
    ''' Returns the text after the first space. For "A01 Coffee" the space is at position 4, so
    ''' Mid(str, 5, 10 - 4) yields "Coffee". A string with no space gives "", and so does one whose
    ''' only space is last.
    ''' </summary>
    Function Return_Space2(ByVal str As String) As String
        Dim mLen As Integer
        Return_Space2 = ""
        For mLen = 1 To Len(str)

            If Mid(str, mLen, 1) = " " Then
                Return_Space2 = Mid(str, mLen + 1, Len(str) - mLen)
                Exit For
            End If
        Next mLen
    End Function
    ''' <summary>
    ''' LOC_STS is written as an unquoted number and LOC_ID as a quoted literal, inside the caller's
    ''' transaction.
    ''' </summary>
    Sub Update_Loc_Sts(ByVal sLOC_ID As String, ByVal iSTS As Integer, ByVal trans As OleDbTransaction)
        Dim mSql As String = ""
        mSql = "update LOC_MAS set LOC_STS=" & iSTS & " where LOC_ID='" & sLOC_ID & "' "
        Call Main_Form.fOraCon.UPDATE_SQL_TExecute(mSql, trans)
    End Sub

    ''' <summary>
    ''' Besides setting TABLE_EVENT, it stamps the global MachineNO on the row. A MachineNO of
    ''' Nothing concatenates as an empty string. The statement runs without a transaction.
    ''' </summary>
    Sub Update_Table_Event(ByVal sTableSeq As String, ByVal iEvent As Integer)
        Dim mSql As String = ""
        mSql = "update TABLE_INFO set TABLE_EVENT=" & iEvent & ", MACHINE_NO='" & MachineNO & "'" & " where TABLE_SEQ='" & sTableSeq & "' "
        Call Main_Form.fOraCon.UPDATE_SQL_Execute(mSql)
    End Sub

    '檢查是否有打開過
    Sub CheckForm(ByVal MDIChildForm As Form, ByVal MDIChildFormName As String)
        ' Brings an MDI child to the front if one with the given Name is already open; otherwise
        ' it shows the supplied instance. When a match exists, the MDIChildForm argument is never
        ' shown.
        Dim SearchForm As Form
        Dim Formfound As Boolean
        Dim i As Integer

        ' With no children there is nothing to search, so the form is shown directly.
        If Main_Form.MdiChildren.Length < 1 Then
            Call ShowForm(MDIChildForm)
        Else
            For i = 0 To Main_Form.MdiChildren.Length - 1
                SearchForm = Main_Form.MdiChildren(i)
                If SearchForm.Name = MDIChildFormName Then
                    Formfound = True
                    Exit For
                Else
                    Formfound = False
                End If
            Next

            If Formfound = False Then
                ShowForm(MDIChildForm)
            Else
                ' Exit For leaves i at the index of the match, so this fetches the same child the
                ' loop found.
                SearchForm = Main_Form.MdiChildren(i)
                SearchForm.Activate()
            End If
        End If
    End Sub

    ''' <summary>
    ''' MdiParent must be set before Show so the form opens inside Main_Form. This requires
    ''' Main_Form to be an MDI container; otherwise setting MdiParent throws.
    ''' </summary>
    Sub ShowForm(ByVal MDIChildForm As Form)
        With MDIChildForm
            .MdiParent = Main_Form
            .Show()
        End With
    End Sub

    'INSERT_MCSCMD_TABLE
    Sub Insert_MCSCMD(ByVal sCOMMAND_ID As String, ByVal sCMD_TYPE As String, ByVal sPRIORITY As String, ByVal sCARRIER_ID As String, ByVal sSOURCE As String, ByVal sDEST As String, ByVal sJOBOWNER As String, ByVal sSTS As String, ByVal sSEQ_NO As String, ByVal trans As OleDbTransaction)
        ' Every one of the nine values, including PRIORITY and SEQ_NO, is written as a quoted text
        ' literal. The insert runs inside the caller's transaction.
        Dim mDS As New DataSet
        Dim mStr As String
        mStr = "insert into MCS_COMMAND" & _
                "(COMMAND_ID,CMD_TYPE,PRIORITY,CARRIER_ID,SOURCE,DEST,JOBOWNER,STS,SEQ_NO)" & _
                " values ( " & _
                "'" & sCOMMAND_ID & "', " & _
                "'" & sCMD_TYPE & "', " & _
                "'" & sPRIORITY & "', " & _
                "'" & sCARRIER_ID & "', " & _
                "'" & sSOURCE & "', " & _
                "'" & sDEST & "', " & _
                "'" & sJOBOWNER & "', " & _
                "'" & sSTS & "', " & _
                "'" & sSEQ_NO & "' " & _
                ")"

        Call Main_Form.fOraCon.INSERT_SQL_TExecute(mStr, trans)
        mDS = Nothing
    End Sub

    Sub Insert_Tracking(ByVal sCOMMAND_ID As String, ByVal sTRK_TYPE As String, ByVal sTRK_STEP As String, ByVal sTRK_STS As String, ByVal sFIRST_STEP As String, ByVal sLAST_STEP As String, ByVal sSRC_BIN As String, ByVal sDST_BIN As String, ByVal sSRC_POS As String, ByVal sDST_POS As String, ByVal sCARRIER_ID As String, ByVal trans As OleDbTransaction)
        ' Writes one TRACKING row whose eleven values follow the parameter order, all as quoted
        ' literals, inside the caller's transaction.
        Dim mDS As New DataSet
        Dim mStr As String
        mStr = "insert into TRACKING" & _
                "(COMMAND_ID,TRK_TYPE,TRK_STEP,TRK_STS,FIRST_STEP,LAST_STEP,SRC_BIN,DST_BIN,SRC_POS,DST_POS,CARRIER_ID)" & _
                " values ( " & _
                "'" & sCOMMAND_ID & "', " & _
                "'" & sTRK_TYPE & "', " & _
                "'" & sTRK_STEP & "', " & _
                "'" & sTRK_STS & "', " & _
                "'" & sFIRST_STEP & "', " & _
                "'" & sLAST_STEP & "', " & _
                "'" & sSRC_BIN & "', " & _
                "'" & sDST_BIN & "', " & _
                "'" & sSRC_POS & "', " & _
                "'" & sDST_POS & "', " & _
                "'" & sCARRIER_ID & "' " & _
                ")"

        Call Main_Form.fOraCon.INSERT_SQL_TExecute(mStr, trans)
        mDS = Nothing
    End Sub

    'INSERT_UI_COMMAND_ONLINE_TABLE
    Sub Insert_UICMDOnline(ByVal sCMD_ID As String, ByVal sVAL As String, ByVal sPARAM1 As String, ByVal sPARAM2 As String, ByVal sPARAM3 As String, ByVal sPARAM4 As String, ByVal trans As OleDbTransaction)
        ' Writes one UI_COMMAND_ONLINE row: a command ID, a value and four parameters, all quoted,
        ' inside the caller's transaction.
        Dim mDS As New DataSet
        Dim mStr As String
        mStr = "insert into UI_COMMAND_ONLINE" & _
                "(CMD_ID,VAL,PARAM1,PARAM2,PARAM3,PARAM4)" & _
                " values ( " & _
                "'" & sCMD_ID & "', " & _
                "'" & sVAL & "', " & _
                "'" & sPARAM1 & "', " & _
                "'" & sPARAM2 & "', " & _
                "'" & sPARAM3 & "', " & _
                "'" & sPARAM4 & "' " & _
                ")"

        Call Main_Form.fOraCon.INSERT_SQL_TExecute(mStr, trans)
        mDS = Nothing
    End Sub

    ''' <summary>
    ''' Writes a grid to a CSV file named SRCNAME_timestamp.CSV in a fixed export folder, then shows
    ''' the path. The first line holds the column headers and each further line holds one row's
    ''' values. Fields are joined with commas exactly as ToString gives them, with no quoting or
    ''' escaping.
    ''' </summary>
    Sub LAYCSV(ByRef DST As DataGridView, ByRef SRCNAME As String)
        Dim aFileStream As FileStream
        Dim aStreamWriter As StreamWriter

        Dim mLine As String
        Dim X As Integer
        Dim j As Integer
        Dim mCurTime As String
        ' The hh pattern is the 12-hour clock, so an export at 01:05 AM and one at 01:05 PM carry
        ' the same hour digits.
        mCurTime = Format(Now, "yyyyMMddhhmmss")
        If Not System.IO.Directory.Exists("C:\LANBEZA_MCS\SC\EXPORT") Then
            System.IO.Directory.CreateDirectory("C:\LANBEZA_MCS\SC\EXPORT")
        End If

        ' FileMode.Create replaces any file already at this name, for example a second export of
        ' the same SRCNAME within one second.
        aFileStream = New FileStream("C:\LANBEZA_MCS\SC\EXPORT" & "\" & SRCNAME & "_" & mCurTime & ".CSV", FileMode.Create)

        aStreamWriter = New StreamWriter(aFileStream, System.Text.Encoding.GetEncoding(950)) '轉換成big5的格式
        mLine = ""
        ' Every grid column contributes its header, visible or not, in the grid's column order.
        For X = 0 To DST.Columns.Count - 1
            If mLine = "" Then
                mLine = mLine & "" & DST.Columns(X).HeaderText.ToString & ""
            Else
                mLine = mLine & "," & DST.Columns(X).HeaderText.ToString & ""
            End If
        Next
        aStreamWriter.WriteLine("" & mLine & "")

        For X = 0 To DST.Rows.Count - 1
            mLine = ""
            For j = 0 To DST.Columns.Count - 1
                If mLine = "" Then
                    ' Values come from the row's bound data item, indexed by position j, not from
                    ' the grid cells. Each row must therefore have a bound item, and the source's
                    ' column order must line up with the grid's headers. The access is late-bound
                    ' under Option Strict Off.
                    mLine = mLine & "" & DST.Rows(X).DataBoundItem.Item(j).ToString & ""
                Else
                    mLine = mLine & "," & DST.Rows(X).DataBoundItem.Item(j).ToString & ""
                End If
            Next
            aStreamWriter.WriteLine("" & mLine & "")
        Next X
        ' Closing the StreamWriter flushes the buffered Big5 bytes and also closes the FileStream.
        ' The extra FileStream.Close afterwards has no further effect.
        aStreamWriter.Close()
        aFileStream.Close()

        MsgBox("匯出成功!!" + Chr(34) + "路徑: C:\LANBEZA_MCS\SC\EXPORT" & "\" & SRCNAME & "_" & mCurTime & ".CSV", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "訊息")
    End Sub


    ''' <summary>
    ''' Same CSV export as LAYCSV, but it reads the first table of a DataSet directly. Headers come
    ''' from ColumnName, and every DataRow value is taken by index.
    ''' </summary>
    Sub LAYCSV1(ByRef DST As DataSet, ByRef SRCNAME As String)
        Dim aFileStream As FileStream
        Dim aStreamWriter As StreamWriter

        Dim mLine As String
        Dim X As Integer
        Dim j As Integer
        Dim mCurTime As String
        mCurTime = Format(Now, "yyyyMMddhhmmss")
        If Not System.IO.Directory.Exists("C:\LANBEZA_MCS\SC\EXPORT") Then
            System.IO.Directory.CreateDirectory("C:\LANBEZA_MCS\SC\EXPORT")
        End If

        aFileStream = New FileStream("C:\LANBEZA_MCS\SC\EXPORT" & "\" & SRCNAME & "_" & mCurTime & ".CSV", FileMode.Create)

        aStreamWriter = New StreamWriter(aFileStream, System.Text.Encoding.GetEncoding(950)) '轉換成big5的格式
        mLine = ""
        ' Only Tables(0) is exported; any further tables in the DataSet are ignored.
        For X = 0 To DST.Tables(0).Columns.Count - 1
            If mLine = "" Then
                mLine = mLine & "" & DST.Tables(0).Columns(X).ColumnName & ""
            Else
                mLine = mLine & "," & DST.Tables(0).Columns(X).ColumnName & ""
            End If
        Next
        aStreamWriter.WriteLine("" & mLine & "")

        For X = 0 To DST.Tables(0).Rows.Count - 1
            mLine = ""
            For j = 0 To DST.Tables(0).Columns.Count - 1
                If mLine = "" Then
                    mLine = mLine & "" & DST.Tables(0).Rows(X).Item(j).ToString & ""
                Else
                    mLine = mLine & "," & DST.Tables(0).Rows(X).Item(j).ToString & ""
                End If
            Next
            aStreamWriter.WriteLine("" & mLine & "")
        Next X
        aStreamWriter.Close()
        aFileStream.Close()

        MsgBox("匯出成功!!" + Chr(34) + "路徑: C:\LANBEZA_MCS\SC\EXPORT" & "\" & SRCNAME & "_" & mCurTime & ".CSV", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "訊息")
    End Sub

    '20120310
    Sub Number_Only(ByVal e As System.Windows.Forms.KeyPressEventArgs) '限制只能輸入數字
        ' Intended for a KeyPress handler: setting Handled to True drops the keystroke. Backspace
        ' is let through so the user can still delete. Char.IsNumber also accepts non-ASCII
        ' numeric characters such as full-width digits.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Then
            ' Allow the key. It is a numeric digit.
        Else
            ' Ignore the key. Prevent it from being 
            ' entered into the textbox.
            e.Handled = True
        End If
    End Sub

    Sub Number_Only2(ByVal e As System.Windows.Forms.KeyPressEventArgs) '限制只能輸入數字
        ' Also lets "." through. Each keystroke is judged on its own, so how many dots end up in
        ' the text, or where they sit, is not checked here.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "." Then
            ' Allow the key. It is a numeric digit.
        Else
            ' Ignore the key. Prevent it from being 
            ' entered into the textbox.
            e.Handled = True
        End If
    End Sub

    Sub Number_Only3(ByVal e As System.Windows.Forms.KeyPressEventArgs) '限制只能輸入數字 包含大寫

        ' Accepts digits, backspace and any character Char.IsUpper reports as uppercase, including
        ' non-ASCII capitals. Lowercase letters are dropped, not converted.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or Char.IsUpper(e.KeyChar) Then
            ' Allow the key. It is a numeric digit.
        Else
            ' Ignore the key. Prevent it from being 
            ' entered into the textbox.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Appends one line to an hourly log file under a per-day folder. The folder is created on
    ''' first use each day. Each line holds a timestamp, the padded user ID, the padded program name
    ''' and the trimmed message.
    ''' </summary>
    Sub Write_Trace_Log(ByVal puser_id As String, ByVal pprog As String, ByVal ptxt As String)
        Dim mstr_ex_file As String = ""
        Dim mstr_path As String
        Dim SaveFileDialog1 As New SaveFileDialog
        Dim mstr_yyyymmdd As String
        Dim mstr_hh As String
        Dim mstr_file_full As String
        Dim mCurTime As String
        ' A 24-hour stamp yyyyMMddHHmmss is 14 characters. Characters 1-8 name the day folder and
        ' characters 9-10 pick the hour file, so any call made during hour 13 writes to
        ' SYSTEM_EVENT_13.txt.
        mCurTime = Format(Now, "yyyyMMddHHmmss")
        mstr_yyyymmdd = Mid(mCurTime, 1, 8)
        mstr_hh = Mid(mCurTime, 9, 2)
        If Not System.IO.Directory.Exists("C:\LANBEZA_Restaurant_POS_F_PayBill\SYSTEM_EVENT\SYSTEM_EVENT_" & mstr_yyyymmdd) Then
            System.IO.Directory.CreateDirectory("C:\LANBEZA_Restaurant_POS_F_PayBill\SYSTEM_EVENT\SYSTEM_EVENT_" & mstr_yyyymmdd)
        End If
        '-----
        mstr_file_full = "C:\LANBEZA_Restaurant_POS_F_PayBill\SYSTEM_EVENT\SYSTEM_EVENT_" & mstr_yyyymmdd & "\SYSTEM_EVENT_" & mstr_hh & ".txt"
        '-----
        Dim FileStream As FileStream
        ' Append positions at the end of an existing file, so earlier entries from the same hour
        ' are kept.
        If Not System.IO.File.Exists(mstr_file_full) Then
            FileStream = New FileStream(mstr_file_full, FileMode.Create)
        Else
            FileStream = New FileStream(mstr_file_full, FileMode.Append)
        End If
        Dim StreamWriter As StreamWriter
        StreamWriter = New StreamWriter(FileStream, System.Text.Encoding.GetEncoding(950)) '轉換成big5的格式
        StreamWriter = New StreamWriter(FileStream)
        ' formats pads or cuts the user ID to 15 characters and the program name to 20, so the
        ' message column starts at the same offset on every line. A ptxt of Nothing fails at
        ' .Trim.
        StreamWriter.WriteLine("" & "[" & Format(Now, "yyyy/MM/dd HH:mm:ss") & "]" & " UserID:" & formats(puser_id, 15) & " " & formats(pprog, 20) & " " & ptxt.Trim & "")
        StreamWriter.Close()
    End Sub

    ''' <summary>
    ''' Produces a fixed-width field for widths 15, 20 and 24 by appending that many spaces and then
    ''' cutting to no characters. For example, ("ADMIN", 15) gives "ADMIN" followed by 10 spaces.
    ''' Any other width gets no padding and is only truncated, so ("ABC", 10) stays "ABC".
    ''' </summary>
    Public Function formats(ByVal str As String, ByVal no As Integer) As String
        Dim x As String = ""
        Dim y As String = ""
        Select Case no
            Case 20
                x = "                    "
            Case 15
                x = "               "
            Case 24
                x = "                        "
        End Select
        ' Mid with length no keeps the first no characters of str plus padding, so longer input is
        ' cut, for example a 30-character program name becomes its first 20 characters.
        y = Mid(str + x, 1, no)
        formats = y
    End Function

    ''' <summary>
    ''' Same as Get_Dsc but with two equality conditions joined by AND, both values quoted. It
    ''' returns "" when no row matches.
    ''' </summary>
    Function Get_Dsc1(ByVal S1 As String, ByVal S2 As String, ByVal S3 As String, ByVal S4 As String, ByVal S5 As String, ByVal S6 As String)
        Dim mDS As New DataSet
        Dim mStr As String
        Get_Dsc1 = ""

        mStr = "select " + S1 + " from " + S2 + " where " + S3 + " = '" + S4 + "' and " + S5 + " = '" + S6 + "' "
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        If mDS.Tables(0).Rows.Count <> 0 Then
            Get_Dsc1 = mDS.Tables(0).Rows(0)(S1)
        Else
            Get_Dsc1 = ""
        End If
        mDS = Nothing
    End Function
    'sLOC_ID:更新的Column,DISABLE:更新的值,TYPE:永久or暫停,sUser_ID:登入者ID,sReason:暫停原因
    Sub Insert_DisableLog(ByVal sLOC_ID As String, ByVal sDISABLE As String, ByVal sTYPE As String, ByVal sUSER_ID As String, ByVal sREASON As String, ByVal trans As OleDbTransaction)
        ''DISABLE_LOG
        Dim mstr As String
        ' Writes one DISABLE_LOG row with all five values quoted, inside the caller's transaction.
        Dim mDS As New DataSet
        mstr = "INSERT INTO DISABLE_LOG (LOC_ID,DISABLE,TYPE,USER_ID,REASON)" & _
               " values ( " & _
               "'" & sLOC_ID & "', " & _
               "'" & sDISABLE & "', " & _
               "'" & sTYPE & "', " & _
               "'" & sUSER_ID & "', " & _
               "'" & sREASON & "' " & _
               ")"
        Call Main_Form.fOraCon.INSERT_SQL_TExecute(mstr, trans)
        mDS = Nothing
    End Sub

    ''' <summary>
    ''' True only when the ControlState parameter's VAL is exactly "EQ_OFFLINE". A missing
    ''' ControlState row makes Rows(0) throw.
    ''' </summary>
    Function Check_Contorl_Mode() As Boolean
        Dim mstr As String
        Dim mDS As New DataSet
        Check_Contorl_Mode = False
        mstr = "SELECT * FROM SC_PARAM WHERE VAR_NAME = 'ControlState'"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mstr)
        If mDS.Tables(0).Rows(0).Item("VAL") = "EQ_OFFLINE" Then
            Check_Contorl_Mode = True
        Else
            Check_Contorl_Mode = False
        End If
        mDS = Nothing
    End Function

    ''' <summary>
    ''' Same ControlState test as Check_Contorl_Mode, run inside the caller's transaction.
    ''' </summary>
    Function Check_Contorl_TMode(ByVal trans As OleDbTransaction) As Boolean
        Dim mstr As String
        Dim mDS As New DataSet
        Check_Contorl_TMode = False
        mstr = "SELECT * FROM SC_PARAM WHERE VAR_NAME = 'ControlState'"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mstr, trans)
        If mDS.Tables(0).Rows(0).Item("VAL") = "EQ_OFFLINE" Then
            Check_Contorl_TMode = True
        Else
            Check_Contorl_TMode = False
        End If
        mDS = Nothing
    End Function

    '20100129
    Function Check_Handoff(ByVal pbinno As String, ByVal trans As OleDbTransaction) As Boolean
        ' True when the location's ZONE_INDEX equals 0. The comparison is late-bound, so a numeric
        ' or numeric-text column both work. An unknown LOC_ID throws at Rows(0).
        Dim mstr As String
        Dim mDS As New DataSet
        Check_Handoff = False
        mstr = "select ZONE_INDEX from LOC_MAS where LOC_ID = '" & pbinno & "'"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mstr, trans)
        If mDS.Tables(0).Rows(0).Item("ZONE_INDEX") = 0 Then
            Check_Handoff = True
        Else
            Check_Handoff = False
        End If
        mDS = Nothing
    End Function

    ''' <summary>
    ''' Reads START_BAY and END_BAY from the first row of INTERVENTION_LOC_DEF. There is no WHERE or
    ''' ORDER BY, so with several rows the database decides which one is first.
    ''' </summary>
    Sub Get_Handoff_Def(ByRef pstart_bay As Integer, ByRef pend_bay As Integer)
        Dim mstr As String
        Dim mDS As New DataSet
        mstr = "select * from INTERVENTION_LOC_DEF"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mstr)
        pstart_bay = mDS.Tables(0).Rows(0).Item("START_BAY")
        pend_bay = mDS.Tables(0).Rows(0).Item("END_BAY")
        mDS = Nothing
    End Sub

    ''' <summary>
    ''' pcrn_no is concatenated unquoted, so CRN_NO is compared as a number. Only the first matching
    ''' row's bays are returned.
    ''' </summary>
    Sub Get_MaintenanceArea_Def(ByVal pcrn_no As Integer, ByRef pstart_bay As Integer, ByRef pend_bay As Integer)
        Dim mstr As String
        Dim mDS As New DataSet
        mstr = "select * from MAINTENANCE_AREA_DEF where CRN_NO = " & pcrn_no & ""
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mstr)
        pstart_bay = mDS.Tables(0).Rows(0).Item("START_BAY")
        pend_bay = mDS.Tables(0).Rows(0).Item("END_BAY")
        mDS = Nothing
    End Sub

    ''' <summary>
    ''' The ZONE_INDEX value is converted to String on return. An unknown zone throws at Rows(0).
    ''' </summary>
    Function Get_ZoneIndex(ByVal pZoneID As String, ByVal trans As OleDbTransaction) As String
        Dim mDS As New DataSet
        Dim mStr As String
        mStr = "select ZONE_INDEX from ZONE_DEF where ZONE_ID = '" & pZoneID & "' "
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        Get_ZoneIndex = mDS.Tables(0).Rows(0).Item("ZONE_INDEX")
    End Function


    ''' <summary>
    ''' Multiplies two amount strings after stripping thousands separators. Either input empty gives
    ''' "0". For example, "1,200" and "3" give 1200 * 3 = "3600". Val stops at the first non-numeric
    ''' character, so "12abc" counts as 12.
    ''' </summary>
    Function calculate_cheng(ByVal pval1 As String, ByVal pval2 As String) As String
        If pval1 = "" Or pval2 = "" Then
            calculate_cheng = "0"
            Exit Function
        End If
        calculate_cheng = Val(formatClearDOT(pval1)) * Val(formatClearDOT(pval2))
    End Function

    ''' <summary>
    ''' Divides after stripping separators. A divisor that evaluates to 0 produces a Double infinity
    ''' or NaN rather than an exception, and its text form is what comes back.
    ''' </summary>
    Function calculate_div(ByVal pval1 As String, ByVal pval2 As String) As String
        If pval1 = "" Or pval2 = "" Then
            calculate_div = "0"
            Exit Function
        End If
        calculate_div = Val(formatClearDOT(pval1)) / Val(formatClearDOT(pval2))
    End Function

    ''' <summary>
    ''' Adds five amount strings. formatClearDOT turns an empty input into "0", so unused slots can
    ''' be passed as "". For example, "1,000", "250", "", "", "" gives "1250".
    ''' </summary>
    Function calculate_sum(ByVal pval1 As String, ByVal pval2 As String, ByVal pval3 As String, ByVal pval4 As String, ByVal pval5 As String) As String
        calculate_sum = Val(formatClearDOT(pval1)) + Val(formatClearDOT(pval2)) + Val(formatClearDOT(pval3)) + Val(formatClearDOT(pval4)) + Val(formatClearDOT(pval5))
    End Function

    ''' <summary>
    ''' Subtracts the second amount from the first, treating empty inputs as 0 through
    ''' formatClearDOT.
    ''' </summary>
    Function calculate_sub(ByVal pval1 As String, ByVal pval2 As String) As String
        calculate_sub = Val(formatClearDOT(pval1)) - Val(formatClearDOT(pval2))
    End Function

    ''' <summary>
    ''' Groups thousands with no decimals, rounding the value. For example, "1234.6" gives "1,235".
    ''' Val stops at a comma, so input must not already carry separators: "1,234" becomes 1 and
    ''' prints "1".
    ''' </summary>
    Function format0(ByVal pval As String) As String
        If pval = "" Then
            format0 = "0"
            Exit Function
        End If
        format0 = Format(Val(pval), "###,###,###,###,###,##0")
    End Function

    ''' <summary>
    ''' Same grouping with at most one decimal digit. "12.34" gives "12.3", and "12" gives "12"
    ''' because # prints no trailing zero.
    ''' </summary>
    Function format0D0(ByVal pval As String) As String
        If pval = "" Then
            format0D0 = "0"
            Exit Function
        End If
        format0D0 = Format(Val(pval), "###,###,###,###,###,##0.#")
    End Function

    ''' <summary>
    ''' At most two decimal digits: "3.14159" gives "3.14".
    ''' </summary>
    Function format0D00(ByVal pval As String) As String
        If pval = "" Then
            format0D00 = "0"
            Exit Function
        End If
        format0D00 = Format(Val(pval), "###,###,###,###,###,##0.##")
    End Function

    ''' <summary>
    ''' At most four decimal digits, with trailing zeros dropped, so "2.5000" prints "2.5".
    ''' </summary>
    Function format0D0000(ByVal pval As String) As String
        If pval = "" Then
            format0D0000 = "0"
            Exit Function
        End If
        format0D0000 = Format(Val(pval), "###,###,###,###,###,##0.####")
    End Function

    ''' <summary>
    ''' Strips existing commas before Val so already-formatted input survives. For example,
    ''' "1,234.5" becomes 1234.5 and prints "1,234.5".
    ''' </summary>
    Function formatDOT(ByVal pval As String) As String
        If pval = "" Then
            formatDOT = "0"
            Exit Function
        End If
        formatDOT = Format(Val(pval.Replace(",", "")), "###,###,###,###,###,##0.####")
    End Function

    ''' <summary>
    ''' Removes commas only. Empty input returns "0" so Val always has a number to read. A Nothing
    ''' argument also takes that branch, because VB treats Nothing = "" as True.
    ''' </summary>
    Function formatClearDOT(ByVal pval As String) As String
        If pval = "" Then
            formatClearDOT = "0"
            Exit Function
        End If
        formatClearDOT = pval.Replace(",", "")
    End Function

    ''' <summary>
    ''' Closes the default instance of one of three known forms by name. Any other name is ignored.
    ''' A closed default instance is disposed, and the next reference to it creates a new one.
    ''' </summary>
    Sub Check_Close_Form(ByVal NowFm As String)
        Select Case NowFm

            Case "fm_01_001_OrderData"
                fm_01_001_OrderData.Close()
            Case "fm_04_006_OrderMeal2"
                fm_04_006_OrderMeal2.Close()
            Case "fm_Order"
                fm_Order.Close()
        End Select
    End Sub

    '取得空桌的數量
    Function Get_Empty_Num() As String
        ' Fetches every row with STATUS 0 and counts them on the client. The count is returned as
        ' text.
        Dim mDS As New DataSet
        Dim mStr As String

        mStr = "select * from TABLE_INFO where STATUS = 0"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        Get_Empty_Num = mDS.Tables(0).Rows.Count
        mDS = Nothing
    End Function

    '取得桌號狀態
    Function Check_Table_Status(ByVal pTable As String) As String
        Dim mDS As New DataSet
        Dim mStr As String

        ' Looks the table up by TABLE_DESC, not TABLE_SEQ. An unknown description throws at
        ' Rows(0).
        mStr = "select STATUS from TABLE_INFO where TABLE_DESC = '" & pTable & "'"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        Check_Table_Status = mDS.Tables(0).Rows(0).Item("STATUS")
        mDS = Nothing
    End Function

    '取得單號
    Function Get_SerNo(ByVal sTable As String) As String
        ' Returns the current order serial for a table, looked up by TABLE_SEQ. It returns "" both
        ' when no row matches and when SER_NO is NULL, so callers cannot tell the two apart.
        Get_SerNo = ""
        Dim mDS As New DataSet
        Dim mStr As String

        mStr = "select distinct SER_NO from TABLE_INFO where TABLE_SEQ = '" & sTable & "'"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        If mDS.Tables(0).Rows.Count = 0 Then
            Get_SerNo = ""
        ElseIf (IsDBNull(mDS.Tables(0).Rows(0).Item("SER_NO"))) Then
            Get_SerNo = ""
        Else
            Get_SerNo = mDS.Tables(0).Rows(0).Item("SER_NO")
        End If
    End Function

    Function Chk_MealPrt(ByVal pPrdID As String, ByVal trans As OleDbTransaction) As Integer

        Dim mDS As New DataSet
        Dim mStr As String
        '`PRT_PROMPT`       TINYINT     COMMENT '0:要印單1:不印單2:不印單帶過' 

        mStr = "select PRT_PROMPT from PRD_MAS where PRD_ID = '" & pPrdID & "'"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        ' Maps PRT_PROMPT 0 to the result 2 and every other value to 0. For example, PRT_PROMPT 1
        ' or 2 both return 0. An unknown PRD_ID throws at Rows(0).
        If mDS.Tables(0).Rows(0).Item("PRT_PROMPT") = 0 Then
            Chk_MealPrt = 2
        Else
            Chk_MealPrt = 0
        End If

        mDS = Nothing
    End Function

    'INSERT_TRACE_LOG_TABLE
    Sub Ins_Trace_Log(ByVal sFunctionName As String, ByVal sUserID As String, ByVal sMemo As String, ByVal sType As String)
        ' Writes a TRACE_LOG row stamped with the global MachineNO, without a transaction.
        Dim mDS As New DataSet
        Dim mStr As String
        mStr = "insert into TRACE_LOG" & _
                "(FUNCTION_NAME,USER_ID,MACHINE_NO,MEMO,TYPE)" & _
                " values ( " & _
                "'" & sFunctionName & "', " & _
                "'" & sUserID & "', " & _
                "'" & MachineNO & "', " & _
                "'" & sMemo & "', " & _
                "'" & sType & "' " & _
                ")"

        Call Main_Form.fOraCon.INSERT_SQL_Execute(mStr)
        mDS = Nothing
    End Sub

    '檢查格式是否正確
    '統一發票專用
    '檢查發票編號
    Function ChkRCPTID(ByVal RcptID As String) As Boolean
        ' Checks an 8-digit number: each digit is multiplied by the matching digit of RID, and the
        ' digits of each product are added. The total must end in 0, with a special case for
        ' position 7. Ary2 is created fresh for each call, so for products under 10 its entry
        ' stays 0 and Ary3 is just the product.
        Dim RID As String
        Dim I As Integer
        Dim G As Integer
        Dim Ary(8) As Byte
        Dim Ary2(8) As Byte
        Dim Ary3(8) As Byte
        Dim Sum As Integer
        Dim Flag As Boolean

        ' Per-position multipliers, read one character at a time with Mid alongside the input
        ' digits.
        RID = "12121241"
        ChkRCPTID = False
        If Len(RcptID) <> 8 Then Exit Function
        For I = 1 To 8
            If Mid(RcptID, I, 1) > "9" Or Mid(RcptID, I, 1) < "0" Then Exit Function
        Next

        Flag = False
        For I = 1 To 8
            ' Example for "12345678": the products are 1,4,3,8,5,12,28,8. Their digit sums are
            ' 1,4,3,8,5,3,10,8.
            G = Val(Mid(RcptID, I, 1)) * Val(Mid(RID, I, 1))
            If G < 10 Then
                Ary(I) = G
            Else
                Dim S1 As String = Format(G, "0")
                Ary(I) = Val(Right(S1, 1))
                Ary2(I) = Val(Left(S1, 1))
            End If
            Ary3(I) = Ary(I) + Ary2(I)
            ' With multiplier 4, only a seventh digit of 7 gives a digit sum of 10 (28 gives 2+8).
            ' Such a sum counts as 1 and sets Flag, so the total can be tried both with and
            ' without it.
            If I = 7 And Ary3(I) >= 10 Then
                Flag = True
                Sum = Sum + 1
            Else
                Sum = Sum + Ary3(I)
            End If
        Next I

        '如果和的個位數為0，則格式無誤，否則就會有錯誤。
        If Right(Format(Sum, "0"), 1) = "0" Then
            ChkRCPTID = True
            '如果第七位乘數之積為二位數時，則檢查和的十位數+1後的個位數是否為0
        Else
            ' Flag means position 7 contributed 1 but could also count as 0. For "12345678" the
            ' total is 33; subtracting 1 gives 32, which still does not end in 0, so the result is
            ' False.
            If Flag = True Then
                Sum = Sum - 1
                If Right(Format(Sum, "0"), 1) = "0" Then
                    ChkRCPTID = True
                    Exit Function
                End If
            End If
            ChkRCPTID = False
        End If
    End Function

    ''' <summary>
    ''' Valid when the string has exactly 10 characters: two ASCII letters in either case, then
    ''' eight ASCII digits. For example, "AB12345678" passes and "A112345678" fails.
    ''' </summary>
    Function ChkRCPTNumber(ByVal RcptNumber As String) As Boolean '發票號碼
        Dim I As Integer

        ChkRCPTNumber = False
        If Len(RcptNumber) <> 10 Then
            ChkRCPTNumber = False
            Exit Function
        End If
        For I = 1 To 2
            ' A character is rejected only when it is outside both A-Z (65-90) and a-z (97-122).
            If (Asc(Mid(RcptNumber, I, 1)) > 90 Or Asc(Mid(RcptNumber, I, 1)) < 65) And (Asc(Mid(RcptNumber, I, 1)) > 122 Or Asc(Mid(RcptNumber, I, 1)) < 97) Then Exit Function
        Next I
        For I = 3 To 10
            If Mid(RcptNumber, I, 1) > "9" Or Mid(RcptNumber, I, 1) < "0" Then Exit Function
        Next I

        ChkRCPTNumber = True
    End Function

    ''' <summary>
    ''' Returns the next number in sequence by keeping the two-letter prefix and incrementing the
    ''' eight digits. Input that is not 10 characters returns False, which Option Strict Off turns
    ''' into the text "False".
    ''' </summary>
    Function AddRCPTNumber(ByVal RcptNumber As String) As String
        Dim I As Integer

        If Len(RcptNumber) <> 10 Then
            AddRCPTNumber = False
            Exit Function
        End If
        For I = 1 To 2
            If (Asc(Mid(RcptNumber, I, 1)) > 90 Or Asc(Mid(RcptNumber, I, 1)) < 65) And (Asc(Mid(RcptNumber, I, 1)) > 122 Or Asc(Mid(RcptNumber, I, 1)) < 97) Then Exit For
        Next I
        For I = 3 To 10
            If Mid(RcptNumber, I, 1) > "9" Or Mid(RcptNumber, I, 1) < "0" Then Exit For
        Next I

        ' Under Option Strict Off, the digit text plus 1 is numeric addition. "AB12345678" becomes
        ' "AB12345679". "AB99999999" becomes 100000000, which the "00000000" pattern prints in
        ' full as nine digits, giving an 11-character result.
        AddRCPTNumber = Mid(RcptNumber, 1, 2) & Format(Int(Mid(RcptNumber, 3, 8) + 1), "00000000")

    End Function

    ''' <summary>
    ''' Accepts at most three ASCII digits whose value is 0..99. For example, "45" passes, while
    ''' "150" fails the range check and "1000" fails the length check.
    ''' </summary>
    Function ChkDiscMon(ByVal DiscMon As String) As Boolean
        Dim I As Integer

        '銷售金額欄位，如第一筆為銷售勾稽比數(DiscountSales)，例： 
        '惟該金額不得超過總數量之1%，並為>=0 及<=99.99
        '後補小數結果。+ 整數3位數+小數2位數=共5位數
        '也就是說 此欄位筆數必需為5筆 百位 十位 個位 兩位小數

        ChkDiscMon = False
        If Len(DiscMon) > 3 Then Exit Function

        For I = 1 To Len(DiscMon)
            If Mid(DiscMon, I, 1) > "9" Or Mid(DiscMon, I, 1) < "0" Then Exit Function
        Next I

        '判斷金額
        If Int(DiscMon) > 99 Or Int(DiscMon) < 0 Then
            ' Int of a digit string can never be negative here, so only the upper limit of 99 can
            ' actually reject a value.
            ChkDiscMon = False
        Else
            ChkDiscMon = True
        End If

    End Function


    ''' <summary>
    ''' True when every character is a digit or "-". An empty string also returns True because the
    ''' loop never runs.
    ''' </summary>
    Function ChkDifMon(ByVal DifMon As String) As Boolean
        Dim I As Integer

        ChkDifMon = False
        For I = 1 To Len(DifMon)
            ' And binds tighter than Or. A character fails if it is above "9", or if it is below
            ' "0" and not "-". Since "-" sorts below "0", a minus sign anywhere passes, so "1-2"
            ' is accepted.
            If Mid(DifMon, I, 1) > "9" Or Mid(DifMon, I, 1) < "0" And Mid(DifMon, I, 1) <> "-" Then Exit Function
        Next I
        ChkDifMon = True
    End Function

    ''' <summary>
    ''' Returns the next x-digit, zero-padded ID for COLUMNNAME in TABLENAME, inside the caller's
    ''' transaction. With x = 4 the pad pattern is "0000" and the ceiling is "9999". An empty table
    ''' gives "0001", and a top value of 42 gives "0043". Only when the top value is exactly 9999
    ''' does it look for a free value.
    ''' </summary>
    Function Get_TableID(ByVal TABLENAME As String, ByVal COLUMNNAME As String, ByVal x As Integer, ByVal trans As OleDbTransaction) As String

        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim i As Integer
        Dim mTimes As String = ""
        Dim mTimes2 As String = ""
        Dim mStr As String
        Get_TableID = ""
        ' Builds the pad pattern and the all-nines ceiling one character per digit. For x = 3
        ' these are "000" and "999".
        For i = 1 To x
            mTimes = mTimes & "0"
            mTimes2 = mTimes2 & "9"
        Next


        mStr = "select * from " + TABLENAME + " ORDER BY " + COLUMNNAME + " DESC "
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        ' No rows at all starts numbering at 1.
        If mDS.Tables(0).Rows.Count = 0 Then
            Get_TableID = Format(1, mTimes)
        ElseIf Format(Int(mDS.Tables(0).Rows(0).Item("" + COLUMNNAME + "").ToString()), "") <> (mTimes2) Then
            ' Format with an empty pattern gives the plain number, so the top value is compared
            ' with the all-nines ceiling as text.
            Get_TableID = Format(Int(mDS.Tables(0).Rows(0).Item("" + COLUMNNAME + "").ToString()) + 1, mTimes)
        Else
            ' Lists every value + 1 that is not already in the column, and takes the first row
            ' returned. With no ORDER BY, the database decides which free value that is.
            mStr = "select (" + COLUMNNAME + " + 1) AS " + COLUMNNAME + "  from " + TABLENAME + " WHERE (" + COLUMNNAME + " + 1) NOT IN (select " + COLUMNNAME + " from " + TABLENAME + " ) "
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mStr, trans)

            Get_TableID = Format(Int(mDS2.Tables(0).Rows(0).Item("" + COLUMNNAME + "").ToString()), mTimes)
        End If
    End Function

    '取得序號
    Function Get_SerNo(ByVal trans As OleDbTransaction) As String
        ' Builds a serial from the local date plus the next trans_seq_no value padded to five
        ' digits. For example, sequence value 37 appends "00037". Values past 99999 print in full,
        ' which makes the serial longer.
        Dim mDS As New DataSet
        Dim mStr As String

        mStr = "select trans_seq_no.nextval serno from DUAL "
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        ' The date part comes from the local clock (Now), not the database's SYSDATE.
        Get_SerNo = Format(Now, "yyyyMMdd") & Format(mDS.Tables(0).Rows(0).Item("serno"), "00000")
        mDS = Nothing
    End Function


    ''' <summary>
    ''' Same numbering as Get_TableID, but the top value is searched only among rows where
    ''' COLUMNNAME2 equals the text S1. This lets each group keep its own sequence.
    ''' </summary>
    Function Get_TableID2(ByVal TABLENAME As String, ByVal COLUMNNAME2 As String, ByVal S1 As String, ByVal COLUMNNAME As String, ByVal x As Integer, ByVal trans As OleDbTransaction) As String

        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim i As Integer
        Dim mTimes As String = ""
        Dim mTimes2 As String = ""
        Dim mStr As String
        Get_TableID2 = ""
        For i = 1 To x
            mTimes = mTimes & "0"
            mTimes2 = mTimes2 & "9"
        Next


        mStr = "select * from " + TABLENAME + " where " + COLUMNNAME2 + " = '" + S1 + "' ORDER BY " + COLUMNNAME + " DESC "
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        If mDS.Tables(0).Rows.Count = 0 Then
            Get_TableID2 = Format(1, mTimes)
        ElseIf Format(Int(mDS.Tables(0).Rows(0).Item("" + COLUMNNAME + "").ToString()), "") <> (mTimes2) Then
            Get_TableID2 = Format(Int(mDS.Tables(0).Rows(0).Item("" + COLUMNNAME + "").ToString()) + 1, mTimes)
        Else
            ' This free-value search is ordered ascending, so it returns the smallest free value.
            ' For example, with 1, 2, 4 ... 9999 present it gives 3.
            mStr = "select (" + COLUMNNAME + " + 1) AS " + COLUMNNAME + "  from " + TABLENAME + " WHERE (" + COLUMNNAME + " + 1) NOT IN (select " + COLUMNNAME + " from " + TABLENAME + " )" + " ORDER BY " + COLUMNNAME + ""
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mStr, trans)
            Get_TableID2 = Format(Int(mDS2.Tables(0).Rows(0).Item("" + COLUMNNAME + "").ToString()), mTimes)
        End If
        mDS = Nothing
        mDS2 = Nothing
    End Function

    ''' <summary>
    ''' Same numbering as Get_TableID, run outside any transaction. When the ceiling is reached it
    ''' also returns the smallest free value.
    ''' </summary>
    Function Get_TableID3(ByVal TABLENAME As String, ByVal COLUMNNAME As String, ByVal x As Integer) As String

        Dim mDS As New DataSet

        Dim mDS2 As New DataSet
        Dim i As Integer
        Dim mTimes As String = ""
        Dim mTimes2 As String = ""

        Dim mStr As String
        Get_TableID3 = ""
        For i = 1 To x
            mTimes = mTimes & "0"
            mTimes2 = mTimes2 & "9"
        Next


        mStr = "select * from " + TABLENAME + " ORDER BY " + COLUMNNAME + " DESC "
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        If mDS.Tables(0).Rows.Count = 0 Then
            Get_TableID3 = Format(1, mTimes)
        ElseIf Format(Int(mDS.Tables(0).Rows(0).Item("" + COLUMNNAME + "").ToString()), "") <> (mTimes2) Then
            Get_TableID3 = Format(Int(mDS.Tables(0).Rows(0).Item("" + COLUMNNAME + "").ToString()) + 1, mTimes)
        Else
            mStr = "select (" + COLUMNNAME + " + 1) AS " + COLUMNNAME + "  from " + TABLENAME + " WHERE (" + COLUMNNAME + " + 1) NOT IN (select " + COLUMNNAME + " from " + TABLENAME + " )" + " ORDER BY " + COLUMNNAME + ""
            Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS2, mStr)
            Get_TableID3 = Format(Int(mDS2.Tables(0).Rows(0).Item("" + COLUMNNAME + "").ToString()), mTimes)
        End If

    End Function

    ''' <summary>
    ''' Drives fm_Loading from a caller that reports percentages while doing blocking work. The form
    ''' is shown only when exactly 0 is passed, so a sequence must start at 0. It is closed on any
    ''' value of 100 or more.
    ''' </summary>
    Sub Loading_Progress(ByVal dPercent As Double)

        If dPercent = 0 Then fm_Loading.Show()
        fm_Loading.lbl_msg.Text = "系統載入中..請稍候"
        fm_Loading.MPB_Progress.Value = dPercent
        ' DoEvents lets the label and progress bar repaint even though the caller keeps the UI
        ' thread busy.
        Application.DoEvents()
        If dPercent >= 100 Then
            ' Sleep is Thread.Sleep, through the Threading.Thread import. It holds the full bar on
            ' screen for 100 ms before the form closes.
            Sleep(100)
            fm_Loading.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same lifecycle as Loading_Progress, on the same fm_Loading form, but with the export
    ''' message.
    ''' </summary>
    Sub Export_Progress(ByVal dPercent As Double)

        If dPercent = 0 Then fm_Loading.Show()
        fm_Loading.lbl_msg.Text = "資料匯出中..請稍候"
        fm_Loading.MPB_Progress.Value = dPercent
        Application.DoEvents()
        If dPercent >= 100 Then
            Sleep(100)
            fm_Loading.Close()
        End If
    End Sub

    ''' <summary>
    ''' Finds the best time-based discount for product S1. It reads the price, then checks the
    ''' PRD_DISC_DEF rules for TIME_UNIT 1-4 against the database clock and keeps the largest
    ''' per-unit discount. A rule with nonzero DISC_MON offers that amount; otherwise it offers (100
    ''' - DISC_PERCENT)% of the price. The discount is returned through S2, and the function returns
    ''' "1" when any discount applies, else "0".
    ''' </summary>
    Function Get_Tran_Class(ByVal S1 As String, ByRef S2 As Integer, ByVal trans As OleDbTransaction) As String
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mDS3 As New DataSet
        Dim mDS4 As New DataSet
        Dim mDS5 As New DataSet

        Dim i As Integer
        Dim mStr As String
        Dim mMatch_Week As Integer
        Dim mMatch_Time As String
        Dim mMatch_Date As String
        Dim mMatch_Month As String
        Dim mMatch_Year As String
        Dim mMatch_Mon_Date As String
        Dim mDiscStartime_min As Integer
        Dim mDiscprice As Integer


        Dim fm09001_DISC_MON As Integer
        Dim mDS10 As New DataSet


        Dim mDate As Date
        Dim mWeek As String

        '取得現在日期        
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS10, "select sysdate sd from DUAL ", trans)
        ' mDate is used only for the weekday. It is parsed back from the value's text form, while
        ' the Format calls below read the raw value directly.
        mDate = mDS10.Tables(0).Rows(0).Item("" + "sd" + "").ToString().Trim()

        '年
        mMatch_Year = Format(mDS10.Tables(0).Rows(0).Item(0), "yyyy")
        '月
        mMatch_Month = Format(mDS10.Tables(0).Rows(0).Item(0), "MM")
        '日
        mMatch_Date = Format(mDS10.Tables(0).Rows(0).Item(0), "dd")
        '月日
        mMatch_Mon_Date = Format(mDS10.Tables(0).Rows(0).Item(0), "yyyy/MM/dd")
        '時分秒
        mMatch_Time = Format(mDS10.Tables(0).Rows(0).Item(0), "HH:mm:ss")
        '星期幾
        mMatch_Week = Weekday(mDate, vbSunday)
        ' Weekday with vbSunday gives Sunday=1 through Saturday=7. Choose remaps this so Monday is
        ' "1" and Sunday is "7", the codes used by the TIME_UNIT 3 query.
        mWeek = Choose(mMatch_Week, "7", "1", "2", "3", "4", "5", "6")

        Get_Tran_Class = "0"

        mStr = "select * from PRD_MAS where PRD_ID = '" & S1 & "'"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        ' PRICE is converted to Integer, so a fractional price is rounded. An unknown PRD_ID
        ' throws at Rows(0).
        mDiscprice = mDS.Tables(0).Rows(0).Item("" + "PRICE" + "").ToString()

        ' Keeps the caller's incoming S2. It is returned unchanged when no rule yields a discount.
        mDiscStartime_min = S2
        fm09001_DISC_MON = 0
        '1.取得每天的
        mStr = "select * from PRD_DISC_DEF where PRD_ID = '" & S1 & "' AND TIME_UNIT = '1' AND START_TIME <= '" & mMatch_Month & "' AND END_TIME >= '" & mMatch_Month & "'"
        ' TIME_UNIT 1 rules match when the two-digit month text falls between START_TIME and
        ' END_TIME. These are text comparisons, so the stored values need the same zero padding,
        ' for example "03" through "10".
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mStr, trans)

        If mDS2.Tables(0).Rows.Count() <> 0 Then

            For i = 0 To mDS2.Tables(0).Rows.Count() - 1
                ' An Integer compared with the string "0" is compared as numbers under Option
                ' Strict Off. A rule with DISC_MON 0 falls through to the percentage branch.
                If Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) <> "0" Then
                    If Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) > fm09001_DISC_MON Then
                        fm09001_DISC_MON = Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                    End If
                Else
                    ' Example: with price 120, a rule with DISC_MON 20 offers 20, and a rule with
                    ' DISC_PERCENT 80 offers (100-80)/100*120 = 24, so 24 is kept. Storing into an
                    ' Integer rounds half to even, so 12.5 becomes 12.
                    If ((100 - Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice > fm09001_DISC_MON) Then
                        fm09001_DISC_MON = (100 - Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice
                    End If
                End If
            Next

        End If

        '2.取得日期時間
        mStr = "select * from PRD_DISC_DEF where PRD_ID = '" & S1 & "' AND TIME_UNIT = '2' AND '" & mMatch_Mon_Date & "' BETWEEN START_TIME AND END_TIME"
        ' TIME_UNIT 2 rules compare today's date as "yyyy/MM/dd" text. The stored START_TIME and
        ' END_TIME must use that same layout for BETWEEN to order correctly.
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS3, mStr, trans)
        If mDS3.Tables(0).Rows.Count() <> 0 Then

            For i = 0 To mDS3.Tables(0).Rows.Count() - 1
                If Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) <> "0" Then
                    If Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) > fm09001_DISC_MON Then
                        fm09001_DISC_MON = Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                    End If
                Else
                    If ((100 - Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice > fm09001_DISC_MON) Then
                        fm09001_DISC_MON = (100 - Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice
                    End If

                End If
            Next
        End If


        '3.取得每週的
        mStr = "select * from PRD_DISC_DEF where PRD_ID = '" & S1 & "' AND TIME_UNIT = '3' AND START_TIME = '" & Int(mWeek) & "' AND END_TIME = '" & Int(mWeek) & "'"
        ' A TIME_UNIT 3 rule matches only when both START_TIME and END_TIME equal today's weekday
        ' code. A rule spanning several days, such as 1 to 5, never matches.
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS4, mStr, trans)

        If mDS4.Tables(0).Rows.Count() <> 0 Then

            For i = 0 To mDS4.Tables(0).Rows.Count() - 1
                If Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) <> "0" Then
                    If Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) > fm09001_DISC_MON Then
                        fm09001_DISC_MON = Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                    End If
                Else
                    If ((100 - Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice > fm09001_DISC_MON) Then
                        fm09001_DISC_MON = (100 - Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice
                    End If
                End If
            Next
        End If


        '4.取得時間带的
        mStr = "select * from PRD_DISC_DEF where PRD_ID = '" & S1 & "' AND TIME_UNIT = '4' AND '" & mMatch_Time & "' BETWEEN START_TIME AND END_TIME"
        ' TIME_UNIT 4 compares "HH:mm:ss" text with BETWEEN, which needs START_TIME <= END_TIME. A
        ' window that crosses midnight, such as 22:00:00 to 02:00:00, does not match at any hour.
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS5, mStr, trans)
        If mDS5.Tables(0).Rows.Count() <> 0 Then

            For i = 0 To mDS5.Tables(0).Rows.Count() - 1
                If Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) <> "0" Then
                    If Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) > fm09001_DISC_MON Then
                        fm09001_DISC_MON = Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                    End If
                Else

                    If ((100 - Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice > fm09001_DISC_MON) Then
                        fm09001_DISC_MON = (100 - Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice

                    End If
                End If
            Next
        End If

        ' Any nonzero best discount marks the line as "1". Otherwise the initial "0" stands.
        If fm09001_DISC_MON <> 0 Then
            Get_Tran_Class = "1"

        End If
        ' S2 returns the best discount. When no rule applied and the caller passed a nonzero
        ' amount, that amount is handed back instead.
        S2 = fm09001_DISC_MON
        If fm09001_DISC_MON = 0 And mDiscStartime_min <> 0 Then
            S2 = mDiscStartime_min
        End If

        mDS = Nothing

    End Function


    ''' <summary>
    ''' Like Get_Tran_Class, with one extra case. When S3 is "99999" and S1 is in PRD_GROUP_DEF with
    ''' FREE_FLAG '1', the discount is the product's full price and the result is "4". Check_Takeout
    ''' treats TRAN_CLASS "4" with PRD_CLASS "99999" as a line it must leave alone.
    ''' </summary>
    Function Get_Tran_Class2(ByVal S1 As String, ByRef S2 As Integer, ByVal S3 As String, ByVal trans As OleDbTransaction) As String
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mDS3 As New DataSet
        Dim mDS4 As New DataSet
        Dim mDS5 As New DataSet

        Dim i As Integer
        Dim mStr As String
        Dim mMatch_Week As Integer
        Dim mMatch_Time As String
        Dim mMatch_Date As String
        Dim mMatch_Month As String
        Dim mMatch_Year As String
        Dim mMatch_Mon_Date As String
        Dim mDiscStartime_min As Integer
        Dim mDiscprice As Integer
        Dim mCOMBINATION As String = "0"

        Dim fm09001_DISC_MON As Integer
        Dim mDS10 As New DataSet


        Dim mDate As Date
        Dim mWeek As String

        '取得現在日期        
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS10, "select sysdate sd from DUAL ", trans)
        mDate = mDS10.Tables(0).Rows(0).Item("" + "sd" + "").ToString().Trim()

        '年
        mMatch_Year = Format(mDS10.Tables(0).Rows(0).Item(0), "yyyy")
        '月
        mMatch_Month = Format(mDS10.Tables(0).Rows(0).Item(0), "MM")
        '日
        mMatch_Date = Format(mDS10.Tables(0).Rows(0).Item(0), "dd")
        '月日
        mMatch_Mon_Date = Format(mDS10.Tables(0).Rows(0).Item(0), "yyyy/MM/dd")
        '時分秒
        mMatch_Time = Format(mDS10.Tables(0).Rows(0).Item(0), "HH:mm:ss")
        '星期幾
        mMatch_Week = Weekday(mDate, vbSunday)
        mWeek = Choose(mMatch_Week, "7", "1", "2", "3", "4", "5", "6")

        Get_Tran_Class2 = "0"

        ' The subquery already restricts to PRD_ID = S1, so every returned row is that one
        ' product.
        mStr = "select * from PRD_MAS where PRD_ID IN (SELECT PRD_ID FROM PRD_GROUP_DEF WHERE FREE_FLAG='1' and PRD_ID='" & S1 & "') " & " order by PRD_ID"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)

        ' And is not short-circuiting, but both sides are simple tests here. Both must hold for
        ' the free-item path.
        If mDS.Tables(0).Rows.Count <> 0 And S3 = "99999" Then
            '組合免費價格顯示
            mCOMBINATION = "1"
            ' The discount equals the full price, so the item costs nothing. For example, a PRICE
            ' of 50 returns S2 = 50 and the result "4".
            For i = 0 To mDS.Tables(0).Rows.Count - 1
                fm09001_DISC_MON = Int(mDS.Tables(0).Rows(i).Item("" + "PRICE" + "").ToString())
            Next
        Else
            mStr = "select * from PRD_MAS where PRD_ID = '" & S1 & "'"
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
            mDiscprice = mDS.Tables(0).Rows(0).Item("" + "PRICE" + "").ToString()

            ' The caller's S2 is captured only on this path. In the free-item path it stays 0, so
            ' that path never falls back to the incoming amount.
            mDiscStartime_min = S2
            fm09001_DISC_MON = 0
            '1.取得每天的
            mStr = "select * from PRD_DISC_DEF where PRD_ID = '" & S1 & "' AND TIME_UNIT = '1' AND START_TIME <= '" & mMatch_Month & "' AND END_TIME >= '" & mMatch_Month & "'"
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mStr, trans)

            If mDS2.Tables(0).Rows.Count() <> 0 Then

                For i = 0 To mDS2.Tables(0).Rows.Count() - 1
                    If Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) <> "0" Then
                        If Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) > fm09001_DISC_MON Then
                            fm09001_DISC_MON = Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                        End If
                    Else
                        If ((100 - Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice > fm09001_DISC_MON) Then
                            fm09001_DISC_MON = (100 - Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice
                        End If
                    End If
                Next

            End If

            '2.取得日期時間
            mStr = "select * from PRD_DISC_DEF where PRD_ID = '" & S1 & "' AND TIME_UNIT = '2' AND '" & mMatch_Mon_Date & "' BETWEEN START_TIME AND END_TIME"
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS3, mStr, trans)
            If mDS3.Tables(0).Rows.Count() <> 0 Then

                For i = 0 To mDS3.Tables(0).Rows.Count() - 1
                    If Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) <> "0" Then
                        If Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) > fm09001_DISC_MON Then
                            fm09001_DISC_MON = Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                        End If
                    Else
                        If ((100 - Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice > fm09001_DISC_MON) Then
                            fm09001_DISC_MON = (100 - Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice
                        End If

                    End If
                Next
            End If


            '3.取得每週的
            mStr = "select * from PRD_DISC_DEF where PRD_ID = '" & S1 & "' AND TIME_UNIT = '3' AND START_TIME = '" & Int(mWeek) & "'" & " AND END_TIME = '" & Int(mWeek) & "'"
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS4, mStr, trans)

            If mDS4.Tables(0).Rows.Count() <> 0 Then

                For i = 0 To mDS4.Tables(0).Rows.Count() - 1
                    If Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) <> "0" Then
                        If Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) > fm09001_DISC_MON Then
                            fm09001_DISC_MON = Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                        End If
                    Else
                        If ((100 - Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice > fm09001_DISC_MON) Then
                            fm09001_DISC_MON = (100 - Int(mDS4.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice
                        End If
                    End If
                Next
            End If


            '4.取得時間带的
            mStr = "select * from PRD_DISC_DEF where PRD_ID = '" & S1 & "' AND TIME_UNIT = '4' AND '" & mMatch_Time & "' BETWEEN START_TIME AND END_TIME"
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS5, mStr, trans)
            If mDS5.Tables(0).Rows.Count() <> 0 Then

                For i = 0 To mDS5.Tables(0).Rows.Count() - 1
                    If Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) <> "0" Then
                        If Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString()) > fm09001_DISC_MON Then
                            fm09001_DISC_MON = Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                        End If
                    Else

                        If ((100 - Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice > fm09001_DISC_MON) Then
                            fm09001_DISC_MON = (100 - Int(mDS5.Tables(0).Rows(i).Item("" + "DISC_PERCENT" + "").ToString())) / 100 * mDiscprice

                        End If
                    End If
                Next
            End If
        End If

        ' mCOMBINATION distinguishes a free-combination price ("4") from an ordinary time discount
        ' ("1"). Both require a nonzero amount.
        If fm09001_DISC_MON <> 0 Then
            If mCOMBINATION = "1" Then
                Get_Tran_Class2 = "4"
            Else
                Get_Tran_Class2 = "1"
            End If

        End If
        S2 = fm09001_DISC_MON
        If fm09001_DISC_MON = 0 And mDiscStartime_min <> 0 Then
            S2 = mDiscStartime_min
        End If

        mDS = Nothing

    End Function

    '獲取會員折扣金額
    Function Get_VIP_Disc(ByVal S1 As String, ByVal S2 As String, ByVal S3 As String, ByVal S4 As String, ByVal S5 As String, ByRef S6 As Integer, ByVal trans As OleDbTransaction) As String
        ' Applies member discounts for product S1 in class S2 at price S3, starting from the
        ' discount S4. Mode S5 "0" keeps whichever is larger; "1" adds the larger member discount
        ' on top. The result comes back only through S6, capped at the price; the function itself
        ' always returns "". S4 is ByVal, so callers may pass the same variable as S4 and S6.
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mDS3 As New DataSet
        Dim mDS4 As New DataSet
        Dim i As Integer
        Dim mStr As String
        Dim mMatch_Mon_Date As String
        Dim mDiscStartime_min As Integer
        Dim mVIPDISC_1 As Integer
        Dim mVIPDISC_2 As Integer
        Dim mVIPDISC_1_Mon As Integer
        Dim mVIPDISC_2_Mon As Integer
        Dim mDiscprice As String
        Dim mDiscclass As String = ""

        Dim mDS10 As New DataSet

        Dim mDate As Date

        ' mDiscprice keeps the price as text. The arithmetic and the comparison with S3 below rely
        ' on Option Strict Off converting it to a number.
        mDiscprice = S3
        mDiscStartime_min = S4
        mDiscclass = S5

        '取得現在日期        
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS10, "select sysdate sd from DUAL ", trans)
        mDate = mDS10.Tables(0).Rows(0).Item("" + "sd" + "").ToString().Trim()

        '月日
        mMatch_Mon_Date = Format(mDS10.Tables(0).Rows(0).Item(0), "yyyy/MM/dd")

        '1.取得商品折扣
        mStr = "select * from VIP_DISC_DEF where PRD_ID = '" & S1 & "' AND VIP_DISC_TYPE=2 AND '" & mMatch_Mon_Date & "' BETWEEN START_TIME AND END_TIME"
        ' VIP_DISC_TYPE 2 rules belong to the product and are filtered by today's "yyyy/MM/dd"
        ' text between START_TIME and END_TIME.
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mStr, trans)


        If mDS2.Tables(0).Rows.Count() <> 0 Then

            ' With several matching rows, each overwrites the previous one, so the last row
            ' returned supplies the amount and the percentage.
            For i = 0 To mDS2.Tables(0).Rows.Count() - 1
                mVIPDISC_1_Mon = Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                mVIPDISC_1 = Int(mDS2.Tables(0).Rows(i).Item("" + "DISC_PRECENT" + "").ToString())
            Next
        End If

        '2.取得商品類別折扣
        mStr = "select * from VIP_DISC_DEF where PRD_CLASS = '" & S2 & "' AND VIP_DISC_TYPE=1 AND '" & mMatch_Mon_Date & "' BETWEEN START_TIME AND END_TIME"
        ' VIP_DISC_TYPE 1 rules belong to the product class and use the same date test. Again the
        ' last row wins.
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS3, mStr, trans)
        If mDS3.Tables(0).Rows.Count() <> 0 Then

            For i = 0 To mDS3.Tables(0).Rows.Count() - 1
                mVIPDISC_2_Mon = Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_MON" + "").ToString())
                mVIPDISC_2 = Int(mDS3.Tables(0).Rows(i).Item("" + "DISC_PRECENT" + "").ToString())
            Next
        End If


        ' A positive percentage replaces the rule's fixed amount with price times percent. For
        ' example, price 155 at 10 gives 15.5, which rounds half to even to 16 when stored in an
        ' Integer.
        If mVIPDISC_2 > 0 Then
            mVIPDISC_2_Mon = mDiscprice * (Val(mVIPDISC_2) / 100)
        End If

        If mVIPDISC_1 > 0 Then
            mVIPDISC_1_Mon = mDiscprice * (Val(mVIPDISC_1) / 100)
        End If


        ' Mode "0" example: with an incoming 20, a product amount of 20 and a class amount of 15,
        ' the larger member amount is 20, which does not exceed 20, so 20 stays. Other numeric
        ' modes such as "2" leave the incoming discount unchanged.
        If mDiscclass = 0 Then
            If mVIPDISC_2_Mon < mVIPDISC_1_Mon Then
                If mVIPDISC_1_Mon > mDiscStartime_min Then
                    mDiscStartime_min = mVIPDISC_1_Mon

                End If
            Else
                If mVIPDISC_2_Mon > mDiscStartime_min Then
                    mDiscStartime_min = mVIPDISC_2_Mon

                End If
            End If
        ElseIf mDiscclass = 1 Then
            ' Mode "1" example: with an incoming 20 and a larger member amount of 20, the result
            ' is 40. On a tie the class amount is the one added.
            If mVIPDISC_2_Mon < mVIPDISC_1_Mon Then
                mDiscStartime_min = mDiscStartime_min + mVIPDISC_1_Mon
            Else
                mDiscStartime_min = mDiscStartime_min + mVIPDISC_2_Mon
            End If
        End If
        ' Caps the discount at the price S3, so a line can never go below zero.
        If mDiscStartime_min > S3 Then
            mDiscStartime_min = S3
        End If
        S6 = mDiscStartime_min
        Get_VIP_Disc = ""

        mDS2 = Nothing
        mDS3 = Nothing

    End Function


    ''' <summary>
    ''' Recomputes discounts for every main line of order S1 in a single transaction. For each line,
    ''' Get_Tran_Class finds the best time rule, Get_VIP_Disc layers member rules on top, and
    ''' DISC_MON is set to AMOUNT times the per-unit result. Any exception rolls back every update.
    ''' The trailing reset, popup and form refresh run whether or not the commit succeeded.
    ''' </summary>
    Function Get_VIP_Det(ByVal S1 As String) As String
        Dim mstr1 As String
        Dim mDS As New DataSet
        Dim i As Integer
        Dim mprice As Integer
        Dim mclass As String
        Dim mprdid As String
        Dim mseq As Integer
        Dim mseq2 As Integer
        Dim mseq3 As Integer
        Dim mCost As Integer
        Dim VIP_Disc_Type As Integer
        Dim mVIP_DISC As String = ""

        ' The mode passed to Get_VIP_Disc comes from the INI file. It defaults to "" when the
        ' entry is absent.
        mVIP_DISC = objIniFile.GetString("折扣設定：擇優:0、累進:1", "計算方式", "")


        ' The transaction is opened directly on the connection object exposed as fOraCon.OraCon.
        ' Every read and update below is passed oleTran, so they commit or roll back together.
        Dim oleTran As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            '依單號查詢TRAN_DET_TMP的資料
            mstr1 = "select * from TRAN_DET_TMP where SER_NO = '" & S1 & "' order by PRD_ID,M_ITEM,S_ITEM"
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mstr1, oleTran)
            If mDS.Tables(0).Rows.Count() <> 0 Then
                For i = 0 To mDS.Tables(0).Rows.Count() - 1

                    ' Only lines with FLAVOR_ITEM "0" are priced; other lines are skipped.
                    If mDS.Tables(0).Rows(i).Item("" + "FLAVOR_ITEM" + "").ToString() = "0" Then
                        mprdid = mDS.Tables(0).Rows(i).Item("" + "PRD_ID" + "").ToString()
                        mclass = mDS.Tables(0).Rows(i).Item("" + "PRD_CLASS" + "").ToString()
                        mprice = mDS.Tables(0).Rows(i).Item("" + "PRICE" + "").ToString()
                        mseq = mDS.Tables(0).Rows(i).Item("" + "M_ITEM" + "").ToString()
                        mseq2 = mDS.Tables(0).Rows(i).Item("" + "S_ITEM" + "").ToString()
                        mseq3 = mDS.Tables(0).Rows(i).Item("" + "AMOUNT" + "").ToString()
                        mCost = 0
                        ' mCost starts at 0 and is passed ByRef, so it comes back holding the best
                        ' time-rule discount per unit, or 0.
                        VIP_Disc_Type = Get_Tran_Class(mprdid, mCost, oleTran)
                        ' mCost goes in as the starting discount S4 and comes back through S6.
                        ' That is why Get_Tran_Class must run first.
                        Call Get_VIP_Disc(mprdid, mclass, mprice, mCost, mVIP_DISC, mCost, oleTran)
                        '以下解開會員優惠將更新回去tran_det_tmp檔
                        mstr1 = "update TRAN_DET_TMP set DISC_MON =  '" & mseq3 * mCost & "' where SER_NO = '" & S1 & "' and M_ITEM = '" & mseq & "' and S_ITEM = '" & mseq2 & "' AND FLAVOR_ITEM ='0' "
                        ' Example: AMOUNT 3 with a per-unit discount of 24 writes DISC_MON '72'.
                        ' The row is addressed by SER_NO, M_ITEM, S_ITEM and FLAVOR_ITEM '0'.
                        Main_Form.fOraCon.UPDATE_SQL_TExecute(mstr1, oleTran)
                    End If

                Next
            End If

            ' The commit is reached only after every line has been updated, so partial
            ' recalculations are not kept.
            oleTran.Commit()
        Catch ex As Exception

            ' Undoes every DISC_MON update from this call, then reports the exception text in a
            ' modal fm_Message.
            oleTran.Rollback()
            Dim msg As New fm_Message(2, "請連絡系統人員" + ex.Message, 0)
            msg.ShowDialog()

        End Try

        ' Runs after both success and failure: it clears the shared fm09001_DISC_MON, pops a
        ' notice and reloads the order grid for pSerNo_AddMeal.
        Get_VIP_Det = ""
        mDS = Nothing
        fm09001_DISC_MON = 0
        fm_SuperKeyBoard.Fun_PopupMessage("取消一般折扣! 請重新選擇!")
        fm_04_006_OrderMeal2.Refresh_Data(pSerNo_AddMeal)
    End Function
    ''' <summary>
    ''' Sets the shared fm09001_VIP_DISC_MON from the shared fm09001_TOTAL_MON using tiered
    ''' thresholds. The highest tier reached supplies the percentage, and the result is truncated
    ''' with Int. With no VIP_STEP_MON_DEF row, every threshold and percentage stays 0, so the
    ''' result is 0.
    ''' </summary>
    Sub Fun_VIP_STEP()


        Dim mVIP_DISC_STEP1_MON As Integer
        Dim mVIP_DISC_STEP1 As Integer
        Dim mVIP_DISC_STEP2_MON As Integer
        Dim mVIP_DISC_STEP2 As Integer
        Dim mVIP_DISC_STEP3_MON As Integer
        Dim mVIP_DISC_STEP3 As Integer
        Dim mVIP_DISC_STEP4_MON As Integer
        Dim mVIP_DISC_STEP4 As Integer
        Dim mVIP_DISC_STEP5_MON As Integer
        Dim mVIP_DISC_STEP5 As Integer
        Dim i As Integer
        Dim mStr As String

        Dim mDS As New DataSet

        '======VIP升級--------------
        '1.取得會員折扣
        mStr = "Select * From VIP_STEP_MON_DEF "
        ' Thresholds and percentages come from VIP_STEP_MON_DEF. With several rows, each
        ' overwrites the previous one, so the last row returned is used.
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)

        If mDS.Tables(0).Rows.Count() <> 0 Then


            For i = 0 To mDS.Tables(0).Rows.Count() - 1
                mVIP_DISC_STEP1_MON = mDS.Tables(0).Rows(i).Item("" + "STEP1_MON" + "").ToString()
                mVIP_DISC_STEP2_MON = mDS.Tables(0).Rows(i).Item("" + "STEP2_MON" + "").ToString()
                mVIP_DISC_STEP3_MON = mDS.Tables(0).Rows(i).Item("" + "STEP3_MON" + "").ToString()
                mVIP_DISC_STEP4_MON = mDS.Tables(0).Rows(i).Item("" + "STEP4_MON" + "").ToString()
                mVIP_DISC_STEP5_MON = mDS.Tables(0).Rows(i).Item("" + "STEP5_MON" + "").ToString()

                mVIP_DISC_STEP1 = mDS.Tables(0).Rows(i).Item("" + "DISC_PRECENT_1" + "").ToString()
                mVIP_DISC_STEP2 = mDS.Tables(0).Rows(i).Item("" + "DISC_PRECENT_2" + "").ToString()
                mVIP_DISC_STEP3 = mDS.Tables(0).Rows(i).Item("" + "DISC_PRECENT_3" + "").ToString()
                mVIP_DISC_STEP4 = mDS.Tables(0).Rows(i).Item("" + "DISC_PRECENT_4" + "").ToString()
                mVIP_DISC_STEP5 = mDS.Tables(0).Rows(i).Item("" + "DISC_PRECENT_5" + "").ToString()

            Next
        End If

        ' Tiers are tested from the top down. Thresholds are expected to rise from STEP1_MON to
        ' STEP5_MON. Example: with STEP3_MON 3000, STEP4_MON 5000 and DISC_PRECENT_3 of 3, a total
        ' of 4500 gives Int(135.0) = 135.
        If fm09001_TOTAL_MON >= mVIP_DISC_STEP5_MON Then
            fm09001_VIP_DISC_MON = Int(fm09001_TOTAL_MON * (Val(mVIP_DISC_STEP5) / 100))
        ElseIf fm09001_TOTAL_MON >= mVIP_DISC_STEP4_MON And fm09001_TOTAL_MON < mVIP_DISC_STEP5_MON Then
            fm09001_VIP_DISC_MON = Int(fm09001_TOTAL_MON * (Val(mVIP_DISC_STEP4) / 100))
        ElseIf fm09001_TOTAL_MON >= mVIP_DISC_STEP3_MON And fm09001_TOTAL_MON < mVIP_DISC_STEP4_MON Then
            fm09001_VIP_DISC_MON = Int(fm09001_TOTAL_MON * (Val(mVIP_DISC_STEP3) / 100))
        ElseIf fm09001_TOTAL_MON >= mVIP_DISC_STEP2_MON And fm09001_TOTAL_MON < mVIP_DISC_STEP3_MON Then
            fm09001_VIP_DISC_MON = Int(fm09001_TOTAL_MON * (Val(mVIP_DISC_STEP2) / 100))
        ElseIf fm09001_TOTAL_MON >= mVIP_DISC_STEP1_MON Then
            fm09001_VIP_DISC_MON = Int(fm09001_TOTAL_MON * (Val(mVIP_DISC_STEP1) / 100))
        ElseIf fm09001_TOTAL_MON < mVIP_DISC_STEP1_MON Then
            ' Below the first threshold there is no member discount.
            fm09001_VIP_DISC_MON = 0
        End If

        '======VIP升級end--------------
    End Sub

    ''' <summary>
    ''' Credits loyalty points for a purchase inside the caller's transaction. Points are Int(S3 /
    ''' MON_RADIX). They are added to the member's ACCUMULATION and BALANCE, and a VIP_TRANS row
    ''' records them with S4 stored as STN_NO. Example: 1250 spent with radix 100 gives 12.5, so 12
    ''' points.
    ''' </summary>
    Sub Fun_VIP_TRANS(ByVal S1 As String, ByVal S2 As String, ByVal S3 As Integer, ByVal S4 As String, ByVal trans As OleDbTransaction)

        Dim mDS As New DataSet
        Dim i As Integer
        Dim mStr As String
        Dim mVIP_ACCUMULATION As Integer
        Dim mVIP_AMOUNT As Integer
        Dim mVIP_BALANCE As Integer
        Dim mVIP_SER_NO As String
        Dim mVIP_NO As String
        Dim mVIP_MON As Integer
        Dim VIP_MON_RADIX As Integer
        Dim mVIP_Type As String


        mVIP_SER_NO = S1
        mVIP_NO = S2
        mVIP_MON = S3
        mVIP_Type = S4


        ' No member number or a zero amount means nothing is written.
        If S2 = "" Then
            Exit Sub
        End If
        If S3 = 0 Then
            Exit Sub
        End If

        '取得現在基數
        mStr = "select * from VIP_BALANCE_DEF "
        ' The radix comes from the last VIP_BALANCE_DEF row. With no row it stays 0, the division
        ' yields infinity, and converting that to Integer throws inside the caller's transaction.
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        If mDS.Tables(0).Rows.Count() <> 0 Then
            For i = 0 To mDS.Tables(0).Rows.Count() - 1
                VIP_MON_RADIX = mDS.Tables(0).Rows(i).Item("" + "MON_RADIX" + "").ToString()
            Next
        End If

        '取得現在點數
        mStr = "select * from VIP_DATA where VIP_NO= '" & S2 & "' "
        ' An unknown VIP_NO leaves both totals at 0. The UPDATE then changes no row, but a
        ' VIP_TRANS row is still inserted with BALANCE equal to the new points.
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        If mDS.Tables(0).Rows.Count() <> 0 Then
            For i = 0 To mDS.Tables(0).Rows.Count() - 1
                mVIP_ACCUMULATION = mDS.Tables(0).Rows(i).Item("" + "ACCUMULATION" + "").ToString()
                mVIP_BALANCE = mDS.Tables(0).Rows(i).Item("" + "BALANCE" + "").ToString()
            Next
        End If

        '更新累計，防止亂改，把精度在逐一更新才正確
        mVIP_AMOUNT = Int(S3 / VIP_MON_RADIX)
        ' The new totals are worked out in memory from the values just read, then written back as
        ' absolute numbers.
        mVIP_ACCUMULATION = mVIP_ACCUMULATION + mVIP_AMOUNT
        mVIP_BALANCE = mVIP_BALANCE + mVIP_AMOUNT

        ' The totals are written as quoted literals for the member's row, inside the caller's
        ' transaction.
        mStr = "update VIP_DATA set ACCUMULATION =  '" & (mVIP_ACCUMULATION) & "', BALANCE =  '" & (mVIP_BALANCE) & "' where VIP_NO = '" & S2 & "' "
        Call Main_Form.fOraCon.UPDATE_SQL_TExecute(mStr, trans)


        '插入交易
        mStr = "insert into VIP_TRANS (SER_NO,PUR_TIME,VIP_NO,CREDIT,MON,STN_NO,BALANCE) values ("
        ' PUR_TIME uses the database's sysdate. CREDIT is the points just earned and BALANCE is
        ' the new balance after adding them.
        mStr = mStr & "'" & mVIP_SER_NO & "',"
        mStr = mStr & "sysdate,"
        mStr = mStr & "'" & mVIP_NO & "',"
        mStr = mStr & "'" & mVIP_AMOUNT & "',"
        mStr = mStr & "'" & mVIP_MON & "',"
        mStr = mStr & "'" & mVIP_Type & "',"
        mStr = mStr & "'" & mVIP_BALANCE & "'"
        mStr = mStr & ")"
        Call Main_Form.fOraCon.INSERT_SQL_TExecute(mStr, trans)

    End Sub


    '寫入開始收錢金額log
    Sub Write_Open_CashBox_Log(ByVal iType As Integer, ByVal sSer_No As String, ByVal iAR_MON As Integer, ByVal iCASH_MON As Integer, ByVal iCREDIT_CD_MON As Integer, ByVal iTICKET_MON As Integer, ByVal iCREDIT_MON As Integer, ByVal iREFUND_MON As Integer)
        ' Logs a cash-drawer event with its amounts to BILL_TRAY_ACT_LOG, outside any transaction.
        ' For type 0 the time is the open order's LOGIN_TIME; for other types it is the database's
        ' current time. COUNTER_NO comes from the INI file and SETTLE_ID from the logged-in
        ' username.
        Dim mDS As New DataSet
        Dim mStr As String
        Dim sLogin_Time As String
        Dim S1 As String

        ' The counter number is an INI entry. It defaults to "" when missing, and that empty
        ' string is then stored.
        S1 = objIniFile.GetString("機器設定", "收銀機號", "")

        ' The time goes through to_char and then back through to_date with the same mask, so it
        ' survives being embedded in SQL text.
        If iType = 0 Then
            mStr = "select to_char(LOGIN_TIME,'yyyymmddhh24miss') sd from TRAN_MAS_TMP WHERE SER_NO = '" & sSer_No & "' "
            Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
            sLogin_Time = mDS.Tables(0).Rows(0).Item("" + "sd" + "").ToString().Trim()
        Else
            mStr = "select to_char(sysdate,'yyyymmddhh24miss') sd from DUAL "
            Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
            sLogin_Time = mDS.Tables(0).Rows(0).Item("" + "sd" + "").ToString().Trim()
        End If
        ' Sets the shared fm09001_REFUND_MON to 0 when it is negative. The REFUND_MON value
        ' inserted below is the iREFUND_MON parameter.
        If fm09001_REFUND_MON < 0 Then
            fm09001_REFUND_MON = 0
        End If

        mStr = "insert into BILL_TRAY_ACT_LOG(ACT_TYPE,LOGIN_TIME,SER_NO,COUNTER_NO,SETTLE_ID,AR_MON,CASH_MON,CREDIT_CD_MON,TICKET_MON,CREDIT_MON,REFUND_MON)" & _
                " values ( " & _
                "'" & iType & "', " & _
                "to_date('" & sLogin_Time & "','yyyymmddhh24miss'), " & _
                "'" & sSer_No & "', " & _
                "'" & S1 & "', " & _
                "'" & username & "', " & _
                "'" & iAR_MON & "', " & _
                "'" & iCASH_MON & "', " & _
                "'" & iCREDIT_CD_MON & "', " & _
                "'" & iTICKET_MON & "', " & _
                "'" & iCREDIT_MON & "', " & _
                "'" & iREFUND_MON & "' " & _
                ")"
        Call Main_Form.fOraCon.INSERT_SQL_Execute(mStr)

        mDS = Nothing
    End Sub


    '寫入開始收錢金額log
    Sub Get_Open_CashBox(ByVal iType As Integer, ByVal sSer_No As String, ByVal iAR_MON As Integer, ByVal iCASH_MON As Integer, ByVal iCREDIT_CD_MON As Integer, ByVal iTICKET_MON As Integer, ByVal iCREDIT_MON As Integer, ByVal iREFUND_MON As Integer, ByVal iEXCEED_TICKET As Integer, ByVal trans As OleDbTransaction)
        ' Same log row as Write_Open_CashBox_Log, plus EXCEED_TICKET, written inside the caller's
        ' transaction. For type 0 the order's LOGIN_TIME is read through the same transaction.
        Dim mDS As New DataSet
        Dim mStr As String
        Dim sLogin_Time As String
        Dim S1 As String

        S1 = objIniFile.GetString("機器設定", "收銀機號", "")

        If iType = 0 Then
            mStr = "select to_char(LOGIN_TIME,'yyyymmddhh24miss') sd from TRAN_MAS_TMP WHERE SER_NO = '" & sSer_No & "' "
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
            sLogin_Time = mDS.Tables(0).Rows(0).Item("" + "sd" + "").ToString().Trim()
        Else
            mStr = "select to_char(sysdate,'yyyymmddhh24miss') sd from DUAL "
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
            sLogin_Time = mDS.Tables(0).Rows(0).Item("" + "sd" + "").ToString().Trim()
        End If

        ' The same clamp of the shared fm09001_REFUND_MON as in Write_Open_CashBox_Log.
        If fm09001_REFUND_MON < 0 Then
            fm09001_REFUND_MON = 0
        End If

        mStr = "insert into BILL_TRAY_ACT_LOG(ACT_TYPE,LOGIN_TIME,SER_NO,COUNTER_NO,SETTLE_ID,AR_MON,CASH_MON,CREDIT_CD_MON,TICKET_MON,CREDIT_MON,REFUND_MON,EXCEED_TICKET)" & _
                " values ( " & _
                "'" & iType & "', " & _
                "to_date('" & sLogin_Time & "','yyyymmddhh24miss'), " & _
                "'" & sSer_No & "', " & _
                "'" & S1 & "', " & _
                "'" & username & "', " & _
                "'" & iAR_MON & "', " & _
                "'" & iCASH_MON & "', " & _
                "'" & iCREDIT_CD_MON & "', " & _
                "'" & iTICKET_MON & "', " & _
                "'" & iCREDIT_MON & "', " & _
                "'" & iREFUND_MON & "', " & _
                "'" & iEXCEED_TICKET & "' )"

        Call Main_Form.fOraCon.INSERT_SQL_TExecute(mStr, trans)

        mDS = Nothing
    End Sub


    ''' <summary>
    ''' Loads SHIFT_DEF ordered by SHIFT_NO into the 1-based arrays shift_name, ShiftBeginTime and
    ''' ShiftEndTime, and sets shift_count. nowshift_ini reads these arrays, so this must run before
    ''' it.
    ''' </summary>
    Sub SHIFT_SETUP_INI()
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mStr As String


        mStr = "Select * From SHIFT_DEF Order By SHIFT_NO"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)

        shift_count = 0
        If mDS.Tables(0).Rows.Count = 0 Then
            shift_count = 0
        Else
            shift_count = mDS.Tables(0).Rows.Count
        End If

        For I = 1 To shift_count
            shift_name(I) = mDS.Tables(0).Rows(I - 1)("SHIFT_NAME")
            ShiftBeginTime(I) = mDS.Tables(0).Rows(I - 1)("START_TIME")
            ShiftEndTime(I) = mDS.Tables(0).Rows(I - 1)("END_TIME")
        Next


    End Sub
    '==============================================================================
    '依各分類，建立營業日報表
    Sub Create_ShiftRpt1_Data(ByVal strShift As String, ByVal trans As OleDbTransaction)
        ' Builds SHIFT_RPT1 for one shift, one row per counter, inside the caller's transaction.
        ' The totals come from finished, valid, non-manual TRAN_MAS rows. A second query adds
        ' NUMBER_MON for each counter.
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mStr As String
        Dim I As Integer
        Dim iCOUNTER_NO As Integer
        Dim iTOTAL_MON As Integer
        Dim iMON1 As Integer
        Dim iTOTAL_DISC_MON As Integer
        Dim iTOTAL_DIF_MON As Integer
        Dim iVIP_DISC_MON As Integer
        Dim iCREDIT_CD_MON As Integer
        Dim iTICKET_MON As Integer
        Dim iCREDIT_MON As Integer
        Dim iSERVICE_FEE As Integer
        Dim iEXCEED_TICKET As Integer
        Dim iNUMBER_MON As Integer
        Dim iBILL_DISC_MON As Integer

        iCOUNTER_NO = 0
        iTOTAL_MON = 0
        iMON1 = 0
        iTOTAL_DISC_MON = 0
        iTOTAL_DIF_MON = 0
        iVIP_DISC_MON = 0
        iCREDIT_CD_MON = 0
        iTICKET_MON = 0
        iCREDIT_MON = 0
        iSERVICE_FEE = 0
        iEXCEED_TICKET = 0
        iNUMBER_MON = 0
        iBILL_DISC_MON = 0
        ' A single grouped query returns one summed row per COUNTER_NO. Any SUM can be NULL when
        ' all its inputs are NULL, which the IsDBNull checks below handle.
        mStr = "Select COUNTER_NO, Sum(TOTAL_MON) As TOTAL_MON, Sum(MON1) As MON1, " & _
               "Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON, Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON, " & _
               " Sum(VIP_DISC_MON) As VIP_DISC_MON, Sum(CREDIT_CD_MON) As CREDIT_CD_MON ," & _
               "Sum(TICKET_MON) As TICKET_MON, " & _
               " Sum(CREDIT_MON) As CREDIT_MON, Sum(SERVICE_FEE) As SERVICE_FEE, " & _
               "Sum(EXCEED_TICKET) As EXCEED_TICKET, Sum(BILL_DISC_MON) AS BILL_DISC_MON " & _
               " From TRAN_MAS Where Shift = '" & strShift & "' And MANUAL = 0 And INVALID = 0 And FINISHED = 1 " & _
               " Group By COUNTER_NO Order By COUNTER_NO "
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        For I = 0 To mDS.Tables(0).Rows.Count - 1

            ' COUNTER_NO must be numeric text, because it is converted with Int and inserted
            ' unquoted in the statements below.
            iCOUNTER_NO = Int(Trim(mDS.Tables(0).Rows(I).Item("COUNTER_NO")))

            mStr = "Select Sum(TOTAL_MON-VIP_DISC_MON-TICKET_MON+EXCEED_TICKET) AS Number_Mon " & _
                    " From TRAN_MAS Where Shift = '" & strShift & "' And INVALID = 0 And FINISHED = 1 " & _
                    " And COUNTER_NO = " & iCOUNTER_NO & " And RCPT_SER_NO <> -1 And (RCPT_NUMBER <> '' Or RCPT_NUMBER Is Not Null) "
            ' NUMBER_MON sums TOTAL_MON - VIP_DISC_MON - TICKET_MON + EXCEED_TICKET over
            ' transactions that carry a receipt. Example: 1000 - 50 - 200 + 30 = 780. This query
            ' has no MANUAL filter.
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mStr, trans)
            ' An ungrouped SUM over no rows still returns one row holding NULL, so the test is on
            ' the value rather than on the row count.
            If Not IsDBNull(mDS2.Tables(0).Rows(0).Item(0)) Then
                iNUMBER_MON = Int(Trim(mDS2.Tables(0).Rows(0).Item("Number_Mon")))
            Else
                iNUMBER_MON = 0
            End If
            ' Removes this counter's result from mDS2 before the next counter reuses it.
            mDS2.Clear()

            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("TOTAL_MON")) Then
                iTOTAL_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("TOTAL_MON")))
            Else
                iTOTAL_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("MON1")) Then
                iMON1 = Int(Trim(mDS.Tables(0).Rows(I).Item("MON1")))
            Else
                iMON1 = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("TOTAL_DISC_MON")) Then
                iTOTAL_DISC_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("TOTAL_DISC_MON")))
            Else
                iTOTAL_DISC_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("TOTAL_DIF_MON")) Then
                iTOTAL_DIF_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("TOTAL_DIF_MON")))
            Else
                iTOTAL_DIF_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("VIP_DISC_MON")) Then
                iVIP_DISC_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("VIP_DISC_MON")))
            Else
                iVIP_DISC_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("CREDIT_CD_MON")) Then
                iCREDIT_CD_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("CREDIT_CD_MON")))
            Else
                iCREDIT_CD_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("TICKET_MON")) Then
                iTICKET_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("TICKET_MON")))
            Else
                iTICKET_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("CREDIT_MON")) Then
                iCREDIT_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("CREDIT_MON")))
            Else
                iCREDIT_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("SERVICE_FEE")) Then
                iSERVICE_FEE = Int(Trim(mDS.Tables(0).Rows(I).Item("SERVICE_FEE")))
            Else
                iSERVICE_FEE = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("EXCEED_TICKET")) Then
                iEXCEED_TICKET = Int(Trim(mDS.Tables(0).Rows(I).Item("EXCEED_TICKET")))
            Else
                iEXCEED_TICKET = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("BILL_DISC_MON")) Then
                iBILL_DISC_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("BILL_DISC_MON")))
            Else
                iBILL_DISC_MON = 0
            End If


            ' Only SHIFT is quoted; every amount is inserted as a bare number.
            mStr = "Insert Into SHIFT_RPT1 " & _
                   "(SHIFT, COUNTER_NO, TOTAL_MON, MON1, TOTAL_DISC_MON, TOTAL_DIF_MON, " & _
                   "VIP_DISC_MON, CREDIT_CD_MON, TICKET_MON, CREDIT_MON, SERVICE_FEE, " & _
                   "EXCEED_TICKET, NUMBER_MON, BILL_DISC_MON) Values ('" & _
                   strShift & "'," & _
                   iCOUNTER_NO & "," & _
                   iTOTAL_MON & "," & _
                   iMON1 & "," & _
                   iTOTAL_DISC_MON & "," & _
                   iTOTAL_DIF_MON & "," & _
                   iVIP_DISC_MON & "," & _
                   iCREDIT_CD_MON & "," & _
                   iTICKET_MON & "," & _
                   iCREDIT_MON & "," & _
                   iSERVICE_FEE & "," & _
                   iEXCEED_TICKET & "," & _
                   iNUMBER_MON & "," & _
                   iBILL_DISC_MON & ")"

            Call Main_Form.fOraCon.INSERT_SQL_TExecute(mStr, trans)

        Next
    End Sub
    '==============================================================================
    '依各商品，主分群分類，建立營業日報表
    Sub Create_ShiftRpt2_Data(ByVal strShift As String, ByVal trans As OleDbTransaction)
        ' Builds SHIFT_RPT2 for one shift: one row per product and price sold on finished, valid,
        ' non-manual orders. Each row carries the quantity, summed totals, discounts and
        ' differences, and the current product name.
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mDS3 As New DataSet
        Dim mDS4 As New DataSet
        Dim mDS5 As New DataSet
        Dim mStr As String
        Dim I As Integer
        Dim J As Integer
        Dim iPRD_NAME As String
        Dim iCNT As Integer
        Dim iTOTAL_MON As Integer
        Dim iDISC_MON As Integer
        Dim iDIF_MON As Integer

        ' Groups main lines (S_ITEM 0, FLAVOR_ITEM 0) by product, name and price. The same product
        ' sold at two prices therefore gives two report rows.
        mStr = "Select B.PRD_ID, B.PRICE " & _
                " From TRAN_MAS A, TRAN_DET B Where A.Shift = '" & strShift & "' " & _
                " And A.LOGIN_TIME = B.LOGIN_TIME " & _
                " And A.SER_NO = B.SER_NO And A.MANUAL = 0 And A.INVALID = 0" & _
                " And A.FINISHED = 1 And B.S_ITEM = 0 And B.FLAVOR_ITEM = 0 And B.INVALID = 0 " & _
                " Group By B.PRD_ID, B.PRD_NAME, B.PRICE Order By B.PRD_ID"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        For I = 0 To mDS.Tables(0).Rows.Count - 1
            iCNT = 0
            iTOTAL_MON = 0
            iDISC_MON = 0
            iDIF_MON = 0
            iPRD_NAME = ""

            '--先取得數量（與上列商品同為非手工單）
            mStr = "Select SUM(B.AMOUNT) AS CNT " & _
                    " From TRAN_MAS A, TRAN_DET B Where A.Shift = '" & strShift & "' " & _
                    " And A.LOGIN_TIME = B.LOGIN_TIME " & _
                    " And A.SER_NO = B.SER_NO And A.MANUAL = 0 And A.INVALID = 0" & _
                    " And A.FINISHED = 1 And B.S_ITEM = 0 And B.FLAVOR_ITEM = 0 And B.INVALID = 0 " & _
                    " Group By B.PRD_ID, B.PRD_NAME, B.PRICE Order By B.PRD_ID"


            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mStr, trans)
            If Not IsDBNull(mDS2.Tables(0).Rows(I).Item("CNT")) Then
                iCNT = Int(Trim(mDS2.Tables(0).Rows(I).Item("CNT")))
            Else
                iCNT = 0
            End If
            mDS2.Clear()

            '--依商品編號，價格取單號
            mStr = "Select B.SER_NO " & _
                    " From TRAN_MAS A, TRAN_DET B Where A.Shift = '" & strShift & "' " & _
                    " And A.LOGIN_TIME = B.LOGIN_TIME " & _
                    " And A.SER_NO = B.SER_NO And A.MANUAL = 0 And A.INVALID = 0" & _
                    " And A.FINISHED = 1 And B.S_ITEM = 0 And B.FLAVOR_ITEM = 0 And B.INVALID = 0 " & _
                    " And B.PRD_ID = '" & Trim(mDS.Tables(0).Rows(I).Item("PRD_ID")) & "' " & _
                    " And B.PRICE = " & mDS.Tables(0).Rows(I).Item("PRICE") & _
                    " Group By B.SER_NO "

            ' Lists each order that sold this product at this price, so the money columns can be
            ' summed order by order.
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS4, mStr, trans)

            For J = 0 To mDS4.Tables(0).Rows.Count - 1
                mStr = "Select PRD_ID, SUM(B.TOTAL_MON) AS TOTAL_MON, " & _
                        "SUM(B.DISC_MON) AS DISC_MON, " & _
                        "SUM(B.DIF_MON) AS DIF_MON " & _
                        " From TRAN_MAS A, TRAN_DET B Where A.Shift = '" & strShift & "'" & _
                        " And B.SER_NO = '" & mDS4.Tables(0).Rows(J).Item("SER_NO") & "'" & _
                        " And A.LOGIN_TIME = B.LOGIN_TIME " & _
                        " And A.SER_NO = B.SER_NO And A.MANUAL = 0 And A.INVALID = 0" & _
                        " And A.FINISHED = 1 And B.S_ITEM = 0 And B.INVALID = 0 " & _
                        " And B.PRD_ID = '" & Trim(mDS.Tables(0).Rows(I).Item("PRD_ID")) & "' " & _
                        " Group By B.PRD_ID "

                ' This per-order sum filters by product, S_ITEM 0 and INVALID 0, but not by
                ' FLAVOR_ITEM or PRICE.
                Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS3, mStr, trans)
                If Not IsDBNull(mDS3.Tables(0).Rows(0).Item("TOTAL_MON")) Then
                    iTOTAL_MON = iTOTAL_MON + Int(Trim(mDS3.Tables(0).Rows(0).Item("TOTAL_MON")))
                End If
                If Not IsDBNull(mDS3.Tables(0).Rows(0).Item("DISC_MON")) Then
                    iDISC_MON = iDISC_MON + Int(Trim(mDS3.Tables(0).Rows(0).Item("DISC_MON")))
                End If
                If Not IsDBNull(mDS3.Tables(0).Rows(0).Item("DIF_MON")) Then
                    iDIF_MON = iDIF_MON + Int(Trim(mDS3.Tables(0).Rows(0).Item("DIF_MON")))
                End If
                mDS3.Clear()
            Next
            mDS4.Clear()

            ' The name comes from PRD_MAS as it is now, not from the name stored on the sale
            ' lines. A product missing from PRD_MAS throws at Rows(0).
            mStr = "Select PRD_NAME From PRD_MAS " & _
                    "Where PRD_ID = '" & mDS.Tables(0).Rows(I).Item("PRD_ID").ToString & "'"

            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS5, mStr, trans)
            If Not IsDBNull(mDS5.Tables(0).Rows(0).Item("PRD_NAME")) Then
                iPRD_NAME = Trim(mDS5.Tables(0).Rows(0).Item("PRD_NAME"))
            Else
                iPRD_NAME = ""
            End If

            ' PRD_ID and PRD_NAME are quoted; PRICE and the sums are inserted as bare numbers.
            mStr = "Insert Into SHIFT_RPT2 " & _
                    "(SHIFT, PRD_ID, PRD_NAME, PRICE, COUNT, TOTAL_MON, DISC_MON, DIF_MON) " & _
                    "Values ('" & strShift & "','" & _
                    mDS.Tables(0).Rows(I).Item("PRD_ID").ToString & "','" & _
                    iPRD_NAME & "'," & _
                    mDS.Tables(0).Rows(I).Item("PRICE") & "," & _
                    iCNT & "," & _
                    iTOTAL_MON & "," & _
                    iDISC_MON & "," & _
                    iDIF_MON & ")"

            Call Main_Form.fOraCon.INSERT_SQL_TExecute(mStr, trans)
        Next
        mDS.Clear()
    End Sub
    '==============================================================================
    '依各外帶分類，建立營業日報表
    Sub Create_ShiftRpt3_Data(ByVal strShift As String, ByVal trans As OleDbTransaction)
        ' Builds SHIFT_RPT3 for one shift, one row per TAKEOUT value, summing the same money
        ' columns as SHIFT_RPT1. Each row carries that value's description from TAKEOUT_DEF.
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mStr As String
        Dim I As Integer
        Dim iTAKEOUT As Integer
        Dim iTAKEOUT_DESC As String
        Dim iTOTAL_MON As Integer
        Dim iMON1 As Integer
        Dim iTOTAL_DISC_MON As Integer
        Dim iTOTAL_DIF_MON As Integer
        Dim iVIP_DISC_MON As Integer
        Dim iCREDIT_CD_MON As Integer
        Dim iTICKET_MON As Integer
        Dim iCREDIT_MON As Integer
        Dim iSERVICE_FEE As Integer
        Dim iEXCEED_TICKET As Integer
        Dim iBILL_DISC_MON As Integer


        iTAKEOUT = 0
        iTOTAL_MON = 0
        iMON1 = 0
        iTOTAL_DISC_MON = 0
        iTOTAL_DIF_MON = 0
        iVIP_DISC_MON = 0
        iCREDIT_CD_MON = 0
        iTICKET_MON = 0
        iCREDIT_MON = 0
        iSERVICE_FEE = 0
        iEXCEED_TICKET = 0
        iBILL_DISC_MON = 0
        iTAKEOUT_DESC = ""

        mStr = "Select TAKEOUT, Sum(TOTAL_MON) As TOTAL_MON, Sum(MON1) As MON1, " & _
               "Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON, Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON, " & _
               " Sum(VIP_DISC_MON) As VIP_DISC_MON, Sum(CREDIT_CD_MON) As CREDIT_CD_MON ," & _
               "Sum(TICKET_MON) As TICKET_MON, " & _
               " Sum(CREDIT_MON) As CREDIT_MON, Sum(SERVICE_FEE) As SERVICE_FEE, " & _
               "Sum(EXCEED_TICKET) As EXCEED_TICKET, Sum(BILL_DISC_MON) As BILL_DISC_MON " & _
               " From TRAN_MAS Where Shift = '" & strShift & "' And MANUAL = 0 And INVALID = 0 And FINISHED = 1 " & _
               " Group By TAKEOUT Order By TAKEOUT "
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        For I = 0 To mDS.Tables(0).Rows.Count - 1
            ' The description lookup uses the raw grouped TAKEOUT value, which is inserted
            ' unquoted.
            mStr = "Select DESCPT From TAKEOUT_DEF Where TAKEOUT = " & mDS.Tables(0).Rows(I).Item("TAKEOUT")
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mStr, trans)
            iTAKEOUT_DESC = ""
            ' A TAKEOUT value missing from TAKEOUT_DEF, or a NULL DESCPT, leaves the description
            ' "".
            If mDS2.Tables(0).Rows.Count > 0 Then
                If Not IsDBNull(mDS2.Tables(0).Rows(0).Item("DESCPT")) Then
                    iTAKEOUT_DESC = mDS2.Tables(0).Rows(0).Item("DESCPT")
                Else
                    iTAKEOUT_DESC = ""
                End If
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("TAKEOUT")) Then
                iTAKEOUT = Int(Trim(mDS.Tables(0).Rows(I).Item("TAKEOUT")))
            Else
                iTAKEOUT = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("TOTAL_MON")) Then
                iTOTAL_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("TOTAL_MON")))
            Else
                iTOTAL_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("MON1")) Then
                iMON1 = Int(Trim(mDS.Tables(0).Rows(I).Item("MON1")))
            Else
                iMON1 = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("TOTAL_DISC_MON")) Then
                iTOTAL_DISC_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("TOTAL_DISC_MON")))
            Else
                iTOTAL_DISC_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("TOTAL_DIF_MON")) Then
                iTOTAL_DIF_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("TOTAL_DIF_MON")))
            Else
                iTOTAL_DIF_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("VIP_DISC_MON")) Then
                iVIP_DISC_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("VIP_DISC_MON")))
            Else
                iVIP_DISC_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("CREDIT_CD_MON")) Then
                iCREDIT_CD_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("CREDIT_CD_MON")))
            Else
                iCREDIT_CD_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("TICKET_MON")) Then
                iTICKET_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("TICKET_MON")))
            Else
                iTICKET_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("CREDIT_MON")) Then
                iCREDIT_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("CREDIT_MON")))
            Else
                iCREDIT_MON = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("SERVICE_FEE")) Then
                iSERVICE_FEE = Int(Trim(mDS.Tables(0).Rows(I).Item("SERVICE_FEE")))
            Else
                iSERVICE_FEE = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("EXCEED_TICKET")) Then
                iEXCEED_TICKET = Int(Trim(mDS.Tables(0).Rows(I).Item("EXCEED_TICKET")))
            Else
                iEXCEED_TICKET = 0
            End If
            If Not IsDBNull(mDS.Tables(0).Rows(I).Item("BILL_DISC_MON")) Then
                iBILL_DISC_MON = Int(Trim(mDS.Tables(0).Rows(I).Item("BILL_DISC_MON")))
            Else
                iBILL_DISC_MON = 0
            End If


            mStr = "Insert Into SHIFT_RPT3 " & _
                       "(SHIFT, TAKEOUT, TAKEOUT_DESC, TOTAL_MON, MON1, TOTAL_DISC_MON, TOTAL_DIF_MON, " & _
                       " VIP_DISC_MON, CREDIT_CD_MON, TICKET_MON, CREDIT_MON, SERVICE_FEE, " & _
                       " EXCEED_TICKET, BILL_DISC_MON) Values ('" & _
                       strShift & "'," & _
                       iTAKEOUT & ",'" & _
                       iTAKEOUT_DESC & "'," & _
                       iTOTAL_MON & "," & _
                       iMON1 & "," & _
                       iTOTAL_DISC_MON & "," & _
                       iTOTAL_DIF_MON & "," & _
                       iVIP_DISC_MON & "," & _
                       iCREDIT_CD_MON & "," & _
                       iTICKET_MON & "," & _
                       iCREDIT_MON & "," & _
                       iSERVICE_FEE & "," & _
                       iEXCEED_TICKET & "," & _
                       iBILL_DISC_MON & ")"

            Call Main_Form.fOraCon.INSERT_SQL_TExecute(mStr, trans)
        Next
    End Sub
    '==============================================================================
    '依各服務員，建立營業日報表
    Sub Create_ShiftRpt4_Data(ByVal strShift As String, ByVal trans As OleDbTransaction)
        ' Builds SHIFT_RPT4 for one shift. It takes the span from the shift's first to last
        ' LOGIN_TIME, then counts each active employee's SERVICE_INFO rows inside that span.
        ' SERVICE_CNT and INP_SERVICE_CNT both receive the count, and DIF_VALUE starts at 0.
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mStr As String
        Dim I As Integer
        Dim iSTART_TIME As String
        Dim iEND_TIME As String

        '依班次取起始與結束時間
        mStr = "Select Max(LOGIN_TIME) As End_Time, Min(LOGIN_TIME) As Start_Time " & _
                "From TRAN_MAS " & _
                " Where Shift = '" & strShift & "'"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
        ' The times are formatted as "yyyy/MM/dd HH:mm:ss" to match the to_date mask below. The
        ' two patterns have to change together.
        iSTART_TIME = Format(mDS.Tables(0).Rows(0).Item("Start_Time"), "yyyy/MM/dd HH:mm:ss")
        iEND_TIME = Format(mDS.Tables(0).Rows(0).Item("End_Time"), "yyyy/MM/dd HH:mm:ss")
        mDS.Clear()

        '建立明細
        mStr = "Select a.EMPLOYEE_ID,a.EMPLOYEE_NAME,b.ROLE_NAME" & _
               " From EMPLOYEE_DATA a, ROLE_DEF b " & _
               " Where a.EMPLOYEE_ROLE = b.ROLE_ID And a.LEAVE_JOB = 0 "
        ' Only employees with LEAVE_JOB 0 who have a ROLE_DEF row are listed.
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mStr, trans)
        If mDS2.Tables(0).Rows.Count > 0 Then
            For I = 0 To mDS2.Tables(0).Rows.Count - 1

                '先依員工編號，到SERVICE_INFO看是否有資料
                mStr = "Select EMPLOYEE_ID,Count(*) As Cnt " & _
                       "From SERVICE_INFO Where EMPLOYEE_ID = '" & mDS2.Tables(0).Rows(I).Item("EMPLOYEE_ID") & "' And " & _
                       "LOGIN_TIME >= To_Date ('" & iSTART_TIME & "','yyyy/mm/dd hh24:mi:ss') And " & _
                       "LOGIN_TIME <= To_Date ('" & iEND_TIME & "','yyyy/mm/dd hh24:mi:ss') " & _
                       " Group By EMPLOYEE_ID "
                Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mStr, trans)
                ' The count query is grouped, so an employee with no service rows returns no row
                ' at all. That case takes the zero-filled insert in the Else branch.
                If mDS.Tables(0).Rows.Count > 0 Then
                    mStr = "Insert Into SHIFT_RPT4 " & _
                           "(SHIFT,EMPLOYEE_ID,EMPLOYEE_NAME,ROLE_NAME,SERVICE_CNT,INP_SERVICE_CNT,DIF_VALUE) " & _
                           "Values ('" & strShift & "','" & _
                           mDS2.Tables(0).Rows(I).Item("EMPLOYEE_ID") & "','" & _
                           mDS2.Tables(0).Rows(I).Item("EMPLOYEE_NAME") & "','" & _
                           mDS2.Tables(0).Rows(I).Item("ROLE_NAME") & "'," & _
                           mDS.Tables(0).Rows(0).Item("Cnt") & "," & _
                           mDS.Tables(0).Rows(0).Item("Cnt") & "," & _
                           "0)"
                Else
                    mStr = "Insert Into SHIFT_RPT4 " & _
                           "(SHIFT,EMPLOYEE_ID,EMPLOYEE_NAME,ROLE_NAME,SERVICE_CNT,INP_SERVICE_CNT,DIF_VALUE) " & _
                           "Values ('" & strShift & "','" & _
                           mDS2.Tables(0).Rows(I).Item("EMPLOYEE_ID") & "','" & _
                           mDS2.Tables(0).Rows(I).Item("EMPLOYEE_NAME") & "','" & _
                           mDS2.Tables(0).Rows(I).Item("ROLE_NAME") & "'," & _
                           "0,0,0)"
                End If

                Call Main_Form.fOraCon.INSERT_SQL_TExecute(mStr, trans)
                mDS.Clear()
            Next
        End If
        mDS2.Clear()
    End Sub

    ''' <summary>
    ''' Reads RCPT_SER_NO from the first row of RCPT_DEF, or "" when the table is empty. RCPT_DEF is
    ''' used as a single-row table: the updates below have no WHERE clause.
    ''' </summary>
    Function GET_RCPT_SER_NO() As String
        Dim mDS As New DataSet
        Dim mstr As String
        GET_RCPT_SER_NO = ""
        mstr = "SELECT * FROM RCPT_DEF"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mstr)
        If mDS.Tables(0).Rows.Count <> 0 Then
            GET_RCPT_SER_NO = mDS.Tables(0).Rows(0).Item("RCPT_SER_NO").ToString()
        Else
            GET_RCPT_SER_NO = ""
        End If

    End Function

    ''' <summary>
    ''' Same single-row read as GET_RCPT_SER_NO, for RCPT_NUMBER.
    ''' </summary>
    Function GET_RCPT_NUMBER() As String
        Dim mDS As New DataSet
        Dim mstr As String
        GET_RCPT_NUMBER = ""
        mstr = "SELECT * FROM RCPT_DEF"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mstr)
        If mDS.Tables(0).Rows.Count <> 0 Then
            GET_RCPT_NUMBER = mDS.Tables(0).Rows(0).Item("RCPT_NUMBER").ToString()
        Else
            GET_RCPT_NUMBER = ""
        End If

    End Function

    ''' <summary>
    ''' No WHERE clause: every RCPT_DEF row is set. This matches the single-row reads above.
    ''' </summary>
    Sub UPDATE_RCPT_SER_NO(ByVal RCPT_SER_NO As String)
        Dim mStr As String
        mStr = "UpDate RCPT_DEF SET RCPT_SER_NO = '" & RCPT_SER_NO & "' "

        Call Main_Form.fOraCon.UPDATE_SQL_Execute(mStr)

    End Sub

    ''' <summary>
    ''' Sets RCPT_NUMBER on every RCPT_DEF row, without a transaction.
    ''' </summary>
    Sub UPDATE_RCPT_NUMBER(ByVal RCPT_NUMBER As String)
        Dim mStr As String
        mStr = "UpDate RCPT_DEF SET RCPT_NUMBER = '" & RCPT_NUMBER & "' "
        Call Main_Form.fOraCon.UPDATE_SQL_Execute(mStr)

    End Sub

    ''' <summary>
    ''' Checks a 16-digit card number. Digits at odd positions, counted from 1, are doubled; a
    ''' doubled value above 9 is reduced to its digit sum; the grand total must be a multiple of 10.
    ''' A non-digit character fails when converted to Integer.
    ''' </summary>
    Function Chk_CREAD_NUMBER(ByVal CardID As String) As Boolean
        Dim ary(15) As Integer
        Dim i, CheckSum As Integer
        Dim digit As Integer
        If (CardID.Length <> 16) Then
            Chk_CREAD_NUMBER = False
        Else
            ' For "4111111111111111": the odd positions give 8 + 2×7 = 22, the even positions give
            ' 8×1 = 8, and the total of 30 passes.
            For i = 0 To 15
                digit = CardID.Substring(i, 1)
                If (((i + 1) Mod 2) <> 0) Then
                    ary(i) = digit * 2
                Else
                    '偶數不變
                    ary(i) = digit
                End If
            Next i
            '相加
            For i = 0 To 15
                ' For the values 10..18, Mod 10 + 1 equals the sum of the two digits. For example,
                ' 14 becomes 5.
                If ary(i) > 9 Then
                    ary(i) = ary(i) Mod 10 + 1
                End If
                CheckSum = CheckSum + ary(i)
            Next i
            '檢查
            If (CheckSum Mod 10 = 0) Then
                Chk_CREAD_NUMBER = True
            Else
                Chk_CREAD_NUMBER = False
            End If
        End If
    End Function


    '顧客顯示器
    Sub Get_CoustomDisplay_Conf()
        ' Loads the PERIPHERAL_CONF row with PERIPHERAL_ID 9 into the global settings
        ' gCUSTOMDISP_StartUse and gCUSTOMDISP_COMPort. It always leaves gCUSTOMDISP_CONN False,
        ' so Ini_CustomDisplay_Comm must be called afterwards before CustomDisplay will send
        ' anything.
        Dim mDS As New DataSet
        Dim mstr As String
        mstr = "SELECT * FROM PERIPHERAL_CONF WHERE PERIPHERAL_ID = 9"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mstr)
        If (mDS.Tables(0).Rows.Count = 0) Then
            gCUSTOMDISP_StartUse = False
            gCUSTOMDISP_COMPort = ""
            gCUSTOMDISP_CONN = False
        Else
            If (mDS.Tables(0).Rows(0).Item("START_USING") = 1) Then
                gCUSTOMDISP_StartUse = True
            Else
                gCUSTOMDISP_StartUse = False
            End If
            ' The port name is taken as stored and used later as the serial port's PortName.
            gCUSTOMDISP_COMPort = mDS.Tables(0).Rows(0).Item("CONN_PORT_ID")
            gCUSTOMDISP_CONN = False
        End If
    End Sub

    Function Ini_CustomDisplay_Comm() As Boolean
        ' Does nothing when the device is disabled or has no port name; gCUSTOMDISP_CONN then
        ' stays False.
        If (((gCUSTOMDISP_StartUse = False)) Or (gCUSTOMDISP_COMPort.Trim.Equals(""))) Then
            Ini_CustomDisplay_Comm = False
            gCUSTOMDISP_CONN = False
        Else
            Try
                ' SerialPort does not allow PortName to change while open, so any open port is
                ' closed before being reconfigured.
                If DispalyComObj.IsOpen = True Then
                    DispalyComObj.Close()
                End If
                ' Opens at 9600 baud, 8 data bits, no parity and one stop bit. gCUSTOMDISP_CONN
                ' becomes True only if Open succeeds.
                DispalyComObj.BaudRate = "9600"
                DispalyComObj.DataBits = "8"
                DispalyComObj.Parity = IO.Ports.Parity.None
                DispalyComObj.StopBits = IO.Ports.StopBits.One
                DispalyComObj.PortName = gCUSTOMDISP_COMPort
                DispalyComObj.Open()
                gCUSTOMDISP_CONN = True
            Catch ex As Exception
                Dim msg As New fm_Message(2, "顧客顯示器Port口開啟失敗", 0)
                msg.ShowDialog()
                Ini_CustomDisplay_Comm = False
                gCUSTOMDISP_CONN = False
            End Try
        End If
    End Function

    '顯示文字訊息
    Function CustomDisplay(ByVal Type As Integer, ByVal Row1 As String, ByVal Row2 As String, ByVal Row3 As String, ByVal Row4 As String) As Boolean
        ' Sends text rows to the display port encoded as code page 950, so Chinese text becomes
        ' multi-byte sequences. Type picks a fixed layout: 2 and 6 use escape prefixes qE/qF and
        ' qE/qC/qD, 4 uses qA-qD, 5 uses qA/qB/qF. Rows are separated by CR LF and the last ends
        ' with CR. It returns True only when the port is marked connected.
        Dim PrintEncoding As System.Text.Encoding
        Dim strCmd As String = ""
        PrintEncoding = System.Text.Encoding.GetEncoding(950)
        ' Without a connection nothing is written and the function returns its default, False.
        If (gCUSTOMDISP_CONN = True) Then
            Select Case Type
                Case 2
                    strCmd = Chr(27) + "qE"
                    strCmd = strCmd + Row1 + vbCrLf
                    strCmd = strCmd + Chr(27) + "qF"
                    strCmd = strCmd + Row2 + Chr(13)
                Case 4
                    strCmd = Chr(27) + "qA"
                    strCmd = strCmd + Row1 + vbCrLf
                    strCmd = strCmd + Chr(27) + "qB"
                    strCmd = strCmd + Row2 + vbCrLf
                    strCmd = strCmd + Chr(27) + "qC"
                    strCmd = strCmd + Row3 + vbCrLf
                    strCmd = strCmd + Chr(27) + "qD"
                    strCmd = strCmd + Row4 + Chr(13)
                Case 5
                    strCmd = Chr(27) + "qA"
                    strCmd = strCmd + Row1 + vbCrLf
                    strCmd = strCmd + Chr(27) + "qB"
                    strCmd = strCmd + Row2 + vbCrLf
                    strCmd = strCmd + Chr(27) + "qF"
                    strCmd = strCmd + Row3 + Chr(13)
                Case 6
                    strCmd = Chr(27) + "qE"
                    strCmd = strCmd + Row1 + vbCrLf
                    strCmd = strCmd + Chr(27) + "qC"
                    strCmd = strCmd + Row2 + vbCrLf
                    strCmd = strCmd + Chr(27) + "qD"
                    strCmd = strCmd + Row3 + Chr(13)
            End Select
            ' A single Chr(31) byte is written before every command. For a Type outside 2, 4, 5
            ' and 6, strCmd stays empty, so only that byte is sent.
            DispalyComObj.Write(PrintEncoding.GetBytes(Chr(31)), 0, 1)
            DispalyComObj.Write(PrintEncoding.GetBytes(strCmd), 0, PrintEncoding.GetBytes(strCmd).Length)
            CustomDisplay = True
        End If
    End Function
    '====檢查該商品目前數量是否足夠==============================
    Function Chk_CUR_Qty(ByVal SER_NO As String, ByVal PRD_NAME As String, ByVal M_ITEM As String, ByVal X_QTY As Integer) As Boolean
        ' Checks whether product stock covers the quantity this order will hold. The product is
        ' found by name. For an edit (X_QTY nonzero) the line M_ITEM is replaced by X_QTY; for an
        ' add (X_QTY = 0) one unit is counted. It returns True when CUR_QTY covers the total and
        ' pops warnings at zero stock or at SAFE_QTY. Untracked products (CHK_CUR_QTY "0") return
        ' True at once.
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mDS3 As New DataSet
        Dim i As Integer
        Dim mSQLStr As String
        Dim mPrd_id As String
        Dim mPrd_qty As Integer
        Chk_CUR_Qty = False
        mPrd_qty = 0

        '取出贈品後方的(贈品)先拿掉
        If (PRD_NAME.Length > 3) Then
            ' Mid from Length - 3 for 4 characters takes the last four characters. A name ending
            ' in that four-character gift suffix is cut back to the plain product name.
            If Mid(PRD_NAME, PRD_NAME.Length - 3, 4) = "(贈品)" Then PRD_NAME = Mid(PRD_NAME, 1, PRD_NAME.Length - 4)
        End If

        mSQLStr = "select * from PRD_MAS WHERE PRD_NAME = '" & PRD_NAME & "'"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mSQLStr)
        ' The lookup is by name; an unknown name throws at Rows(0).
        If mDS.Tables(0).Rows(0).Item("CHK_CUR_QTY").ToString() = "0" Then
            Chk_CUR_Qty = True
            Exit Function
        Else
            mPrd_id = mDS.Tables(0).Rows(0).Item("PRD_ID").ToString()
            mSQLStr = "select * from TRAN_DET_TMP WHERE SER_NO = '" & SER_NO & "' AND " & _
                      "PRD_ID = '" & mPrd_id & "' AND " & _
                      "FLAVOR_ITEM = '0'"
            Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS2, mSQLStr)
            If mDS2.Tables(0).Rows.Count() = 0 Then
                mPrd_qty = 0
            Else
                For i = 0 To mDS2.Tables(0).Rows.Count() - 1
                    mPrd_qty = mPrd_qty + Int(mDS2.Tables(0).Rows(i).Item("" + "AMOUNT" + "").ToString())
                Next
                If X_QTY <> 0 Then
                    '---是修改該筆數量，加總須扣掉該筆，再加上修改之數--
                    mSQLStr = "select * from TRAN_DET_TMP WHERE SER_NO = '" & SER_NO & "' AND " & _
                              "PRD_ID = '" & mPrd_id & "' AND " & _
                              "M_ITEM = '" & M_ITEM & "' AND FLAVOR_ITEM = '0'"
                    Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS3, mSQLStr)
                    ' Example: this product's lines total 7, the edited line holds 2 and X_QTY is
                    ' 5, so 7 - 2 + 5 = 10.
                    mPrd_qty = mPrd_qty - Int(mDS3.Tables(0).Rows(0).Item("" + "AMOUNT" + "").ToString()) + X_QTY
                Else
                    ' An add counts one more unit on top of the existing lines, for example 7
                    ' becomes 8.
                    mPrd_qty = mPrd_qty + 1
                End If
            End If
        End If

        '====取得商品庫存數量================================       
        mSQLStr = "select * from PRD_MAS WHERE PRD_ID = '" & mPrd_id & "'"
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mSQLStr)
        If mDS.Tables(0).Rows.Count() = 0 Then
            Chk_CUR_Qty = False
            Exit Function
        Else
            ' Example: CUR_QTY 10 covers 8, so the result is True. The warnings below still run.
            If Int(mDS.Tables(0).Rows(0).Item("CUR_QTY").ToString()) >= mPrd_qty Then
                Chk_CUR_Qty = True
            End If
            ' Edit path: a shortage shows the requested and available amounts. An exact match
            ' warns that stock is gone. A remainder at or below SAFE_QTY shows what is left, for
            ' example 10 - 8 = 2 with SAFE_QTY 3.
            If X_QTY <> 0 Then
                '---庫存修正，一定會比安全庫存量多，只要有小於指定數量時，就跳訊息--
                If Int(mDS.Tables(0).Rows(0).Item("CUR_QTY").ToString()) < mPrd_qty Then
                    fm_SuperKeyBoard.Fun_PopupMessage("指定數量:" & mPrd_qty & " 現有庫存量: " & Int(mDS.Tables(0).Rows(0).Item("CUR_QTY").ToString()) & " 庫存數量不足!")
                    Exit Function
                Else
                    If Int(mDS.Tables(0).Rows(0).Item("CUR_QTY").ToString()) = mPrd_qty Then
                        fm_SuperKeyBoard.Fun_PopupMessage("已無庫存!")
                    Else
                        If Int(mDS.Tables(0).Rows(0).Item("CUR_QTY").ToString()) - mPrd_qty <= Int(mDS.Tables(0).Rows(0).Item("SAFE_QTY").ToString()) Then
                            fm_SuperKeyBoard.Fun_PopupMessage("已達安全庫存量! 剩餘庫存量: " & (Int(mDS.Tables(0).Rows(0).Item("CUR_QTY").ToString()) - mPrd_qty) & "")
                        End If
                    End If
                    Exit Function
                End If
            Else
                ' Add path: stock at or below the total gives the no-stock popup. Otherwise the
                ' same SAFE_QTY warning as the edit path applies.
                If Int(mDS.Tables(0).Rows(0).Item("CUR_QTY").ToString()) <= mPrd_qty Then
                    fm_SuperKeyBoard.Fun_PopupMessage("已無庫存!")
                Else
                    If Int(mDS.Tables(0).Rows(0).Item("CUR_QTY").ToString()) - mPrd_qty <= Int(mDS.Tables(0).Rows(0).Item("SAFE_QTY").ToString()) Then
                        fm_SuperKeyBoard.Fun_PopupMessage("已達安全庫存量! 剩餘庫存量: " & (Int(mDS.Tables(0).Rows(0).Item("CUR_QTY").ToString()) - mPrd_qty) & "")
                    End If
                End If
            End If
        End If
    End Function
    '結帳時需更新商品庫存數量.  回傳True:已庫存量達到0 
    Function Update_CUR_Qty(ByVal SER_NO As String, ByVal trans As OleDbTransaction) As Boolean
        ' At checkout, deducts each main line's AMOUNT from its product's CUR_QTY inside the
        ' caller's transaction. Any product that reaches 0 or less is flagged SELL_OUT '1'.
        ' Returns True if at least one product ran out; several lines of one product each deduct
        ' their own amount.
        Dim mstr As String
        Dim mDS As New DataSet
        Dim mDS2 As New DataSet
        Dim mDS3 As New DataSet
        Dim i As Integer
        Update_CUR_Qty = False

        ' Only main lines (FLAVOR_ITEM '0') take stock.
        mstr = "select * from TRAN_DET_TMP WHERE SER_NO = '" & SER_NO & "' AND FLAVOR_ITEM = '0'"
        Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS, mstr, trans)
        If mDS.Tables(0).Rows.Count() <> 0 Then
            For i = 0 To mDS.Tables(0).Rows.Count() - 1
                '------檢查是否從庫存帳=================
                mstr = "select * from PRD_MAS WHERE PRD_ID = '" & mDS.Tables(0).Rows(i).Item("PRD_ID").ToString() & "'"
                Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS2, mstr, trans)
                ' Deduction applies only to products whose CHK_CUR_QTY is "1".
                If mDS2.Tables(0).Rows(0).Item("CHK_CUR_QTY").ToString() = "1" Then
                    mstr = "UPDATE PRD_MAS SET CUR_QTY = (CUR_QTY -'" & Int(mDS.Tables(0).Rows(i).Item("" + "AMOUNT" + "").ToString()) & "') " & _
                           " WHERE PRD_ID = '" & mDS.Tables(0).Rows(i).Item("PRD_ID").ToString() & "'"
                    Call Main_Form.fOraCon.UPDATE_SQL_TExecute(mstr, trans)

                    '-----------檢查該商品庫存是否已到0，若到0需設為已售完-----
                    mstr = "select * from PRD_MAS WHERE PRD_ID = '" & mDS.Tables(0).Rows(i).Item("PRD_ID").ToString() & "'"

                    Call Main_Form.fOraCon.SELECT_SQL_TExecute(mDS3, mstr, trans)
                    ' The product is re-read through the same transaction, so it sees the quantity
                    ' just deducted.
                    If Int(mDS3.Tables(0).Rows(0).Item("CUR_QTY").ToString()) <= 0 Then
                        mstr = "UPDATE PRD_MAS SET SELL_OUT = '1' " & _
                                " WHERE PRD_ID = '" & mDS.Tables(0).Rows(i).Item("PRD_ID").ToString() & "'"
                        Call Main_Form.fOraCon.UPDATE_SQL_TExecute(mstr, trans)
                        Update_CUR_Qty = True
                    End If
                End If
            Next
        End If

    End Function
    '取得現在shift    
    Function nowshift_ini() As Integer
        ' Finds the shift covering the current minute using the arrays loaded by SHIFT_SETUP_INI,
        ' and writes its name to nowshift_v2. If no shift matches, nowshift_v2 keeps its previous
        ' value.
        Dim i As Integer
        Dim mStart As Double
        Dim mEnd As Double
        Dim mTime1 As String
        Dim mTime2 As String
        Dim mStart_Now As Double
        mTime1 = Format(Now, "HH")
        mTime2 = Format(Now, "mm")
        ' Under Option Strict Off, the hour text times 60 plus the minute text is numeric
        ' arithmetic. For example, 13:45 gives 825.
        mStart_Now = mTime1 * 60 + mTime2

        i = 1
        For i = 1 To shift_count
            ' The stored times are read as "HH?mm": characters 1-2 are hours and characters 4-5
            ' are minutes.
            mStart = Mid(ShiftBeginTime(i), 1, 2)
            mStart = mStart * 60 + Mid(ShiftBeginTime(i), 4, 2)
            mStart = mStart
            mEnd = Mid(ShiftEndTime(i), 1, 2)
            mEnd = mEnd * 60 + Mid(ShiftEndTime(i), 4, 2)
            mEnd = mEnd
            ' An end of 00:00 is treated as 1440 minutes, so a shift that ends at midnight covers
            ' up to the end of the day.
            If mEnd = 0 Then
                mEnd = 24 * 60
            End If
            ' The second test handles shifts that wrap past midnight. For 22:00-06:00, start is
            ' 1320 and end is 360, and a time of 01:30 (90 minutes) matches because 90 < 360.
            If (mStart <= mStart_Now And mStart_Now < mEnd) Or (mEnd < mStart And (mStart <= mStart_Now Or mStart_Now < mEnd)) Then
                nowshift_v2 = shift_name(i)
                Exit For
            End If
        Next
    End Function

    '取得Mac address
    Function MAC_Info() As String
        ' Asks WMI for the network adapter configurations and keeps the MacAddress of the first
        ' one with IPEnabled True. The six byte pairs are returned in reverse order.
        Dim allConfigurations _
            As ManagementClass = New _
            ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim allObject As ManagementObjectCollection = allConfigurations.GetInstances
        Dim myObject As ManagementObject
        Dim tempstr As String = ""
        Dim x As String = ""
        Dim ss As String
        For Each myObject In allObject
            ' With no IP-enabled adapter, tempstr stays "" and the result is "".
            If myObject("IPEnabled") = True Then
                '顯示物理地址
                tempstr = tempstr & myObject("MacAddress").ToString()
                If tempstr <> "" Then
                    Exit For
                End If
            End If
        Next
        x = tempstr.Replace(":", "")
        ' Example: "00:1A:2B:3C:4D:5E" loses its colons to become "001A2B3C4D5E", and reversing
        ' the pairs gives "5E4D3C2B1A00".
        ss = Mid(x, 11, 2) & Mid(x, 9, 2) & Mid(x, 7, 2) & Mid(x, 5, 2) & Mid(x, 3, 2) & Mid(x, 1, 2)
        Return ss
    End Function

    ''' <summary>
    ''' SaveSetting stores the value in the per-user VB program settings area of the registry, under
    ''' RES_POS\MachineSN\PrdSN. An empty value is not written.
    ''' </summary>
    Sub Save_Regedit(ByVal S1 As String)
        Dim mStr As String = ""
        If S1 <> "" Then
            SaveSetting("RES_POS", "MachineSN", "PrdSN", S1)
        End If
    End Sub

    ''' <summary>
    ''' Compares the stored PrdSN with a code derived from this machine: the reordered MAC,
    ''' encrypted with Encrypt and cut to 16 hex characters. A match returns at once. The first
    ''' mismatch, while gActiveCode is "0", embeds fm_InputActiveCode full-size in Main_Form. A
    ''' later mismatch shows a notice, sends a closing message to the display and ends the process.
    ''' </summary>
    Sub Get_Check_Regedit()
        Dim sn As String = ""
        Dim mac_ss As String = ""
        Dim key_ss As String = ""
        sn = GetSetting("RES_POS", "MachineSN", "PrdSN", "")
        ' Because the code is derived from the first IP-enabled adapter, a different adapter order
        ' or hardware change yields a different expected code.
        mac_ss = MAC_Info()
        key_ss = Encrypt(mac_ss, "KEY_HERE")
        ' Sixteen hex characters are the first 8 bytes of the ciphertext.
        key_ss = Mid(key_ss, 1, 16)
        If key_ss = sn Then
            Exit Sub
        End If
        ' Setting gActiveCode to "1" before showing the form means the next failed check takes the
        ' End path instead of showing the form again.
        If gActiveCode = "0" Then
            gActiveCode = "1"
            fm_InputActiveCode.TopLevel = False
            fm_InputActiveCode.Parent = Main_Form

            fm_InputActiveCode.WindowState = FormWindowState.Maximized
            fm_InputActiveCode.Dock = DockStyle.Fill                             ' 子視窗充滿整個VIEW             
            fm_InputActiveCode.Show()                                                           ' 顯示出來
            fm_InputActiveCode.BringToFront()                                             ' 帶到模組最前面
        Else
            ' fm_Order.check_AC is disabled before the modal notice and the End statement.
            fm_Order.check_AC.Enabled = False
            Dim msg As New fm_Message(0, CStr("此為展示版本! 系統即將關閉! ") + CRLF + _
                                                                                      "若有任何問題請連絡我們!" + CRLF + _
                                                                                       "範例軟體公司" + CRLF + _
                                                                                       "地址：範例市範例路1號" + CRLF + _
                                                                                       "網址：http://pos.example/" + CRLF + _
                                                                                       "TEL：(00)000-0000", 0)
            msg.Size = New Size(470, 260)
            msg.lbl_Msg.Size = New Size(370, 170)
            msg.lbl_Msg.Location = New Point(55, 35)
            msg.btn_Ok.Location = New Point(20, 210)
            msg.ShowDialog()
            CustomDisplay(2, Chr(14) + "系統關閉!", "<<感謝您的使用>>", "", "")
            End
        End If

    End Sub

    ''' <summary>
    ''' DES-encrypts the text and returns the ciphertext as uppercase hex. The same sKey bytes serve
    ''' as both Key and IV.
    ''' </summary>
    Public Function Encrypt(ByVal pToEncrypt As String, ByVal sKey As String) As String
        Dim des As New DESCryptoServiceProvider
        Dim inputByteArray() As Byte
        ' Encoding.Default is the system ANSI code page, so the same text can give different
        ' bytes, and so a different result, on machines with different code pages.
        inputByteArray = Encoding.Default.GetBytes(pToEncrypt)
        '建立加密對象的密鑰和偏移量，使用ASCII編碼將string轉成byte[]，因為DES加密的Key必須是8 bytes, IV必須是 8 bytes.
        des.Key = ASCIIEncoding.ASCII.GetBytes(sKey)
        des.IV = ASCIIEncoding.ASCII.GetBytes(sKey)
        Dim ms As New System.IO.MemoryStream()
        Dim cs As New CryptoStream(ms, des.CreateEncryptor(), CryptoStreamMode.Write)
        cs.Write(inputByteArray, 0, inputByteArray.Length)
        cs.FlushFinalBlock()
        Dim ret As New StringBuilder()
        Dim b As Byte
        ' Each byte becomes two uppercase hex digits, so the output is twice the ciphertext
        ' length.
        For Each b In ms.ToArray()
            ret.AppendFormat("{0:X2}", b)
        Next
        Return ret.ToString()
    End Function

    ''' <summary>
    ''' Loads the store number from the first STN_DEF row into BRANCH_ID and STN_NO and returns
    ''' True. With no row it shows a notice and returns False.
    ''' </summary>
    Function Store_Info() As Boolean
        Dim mDS As New DataSet
        Dim mstr As String
        Store_Info = False
        mstr = "SELECT * FROM STN_DEF "
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mstr)
        If mDS.Tables(0).Rows.Count = 0 Then
            Dim msg As New fm_Message(0, "無門市編號資訊，請於「商店基本資料」功能填寫資料。", 0)
            msg.Size = New Size(400, 150)
            msg.lbl_Msg.Size = New Size(340, 90)
            msg.btn_Ok.Location = New Point(120, 100)
            msg.ShowDialog()
        Else
            BRANCH_ID = mDS.Tables(0).Rows(0).Item("BRANCH_ID")
            STN_NO = BRANCH_ID
            Store_Info = True
        End If
    End Function

    ''' <summary>
    ''' Shows fm_DBConnLoading at 0 and pumps messages so it paints before the caller blocks. It
    ''' closes the form after a 100 ms pause at 100 or more. Values in between do nothing.
    ''' </summary>
    Sub DBConn_Loading(ByVal dPercent As Double)
        If dPercent = 0 Then
            fm_DBConnLoading.Show()
            Application.DoEvents()
        End If
        If dPercent >= 100 Then
            Sleep(100)
            fm_DBConnLoading.Close()
        End If
    End Sub

    '取得機器內所有的 Printer 
    Function Get_InstalledPrinters_Info(ByVal Defaulted_Printer As String, ByRef Printer_Info As String) As Boolean
        ' Returns True when at least one printer is installed. A new PrintDocument starts with the
        ' system default printer, and its name is returned through Printer_Info. Defaulted_Printer
        ' is ByVal, so assigning it does not reach the caller.
        Get_InstalledPrinters_Info = False
        If PrinterSettings.InstalledPrinters.Count > 0 Then
            Dim iPrintDocument As PrintDocument = New PrintDocument '先宣告printDocument物件 
            Defaulted_Printer = iPrintDocument.PrinterSettings.PrinterName ' 得 Windows default printer.
            Printer_Info = Defaulted_Printer
            Get_InstalledPrinters_Info = True
        End If
    End Function

    ''' <summary>
    ''' Works on the currently selected line in fm_04_006_OrderMeal2.grd_view1, so the grid must
    ''' have a current cell. Free-combination lines and TRAN_CLASS "1" lines are left as they are.
    ''' Any other line that carries a discount has DISC_MON reset to 0 and TOTAL_MON set back to
    ''' PRICE times AMOUNT.
    ''' </summary>
    Sub Check_Takeout(ByVal dPercent As Double)
        Dim mDS As New DataSet
        Dim mStr As String
        Dim S, X, Y, M_ITEM, S_ITEM As String
        S = 0
        X = 0
        Y = 0
        M_ITEM = 0
        S_ITEM = 0
        ' All five locals are Strings, so the 0 assignments above store "0". The line keys are
        ' read from the current grid row's cells.
        S = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
        M_ITEM = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value
        S_ITEM = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value
        mStr = "select * from TRAN_DET_TMP where SER_NO = '" & S & "' and M_ITEM = '" & M_ITEM & "' and S_ITEM = '" & S_ITEM & "' "
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mStr)
        '--存在
        If mDS.Tables(0).Rows.Count <> 0 Then
            ' TRAN_CLASS "4" with PRD_CLASS "99999" is the free-combination case that
            ' Get_Tran_Class2 assigns, and it is left untouched.
            If mDS.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "4" And mDS.Tables(0).Rows(0).Item("PRD_CLASS").ToString() = "99999" Then
                Exit Sub
            Else
                If mDS.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "1" Then
                    '自己會帶出來
                    Exit Sub
                Else
                    ' Example: PRICE 80, AMOUNT 2 and DISC_MON 20 are rewritten as DISC_MON '0'
                    ' and TOTAL_MON '160'. The update runs without a transaction.
                    If Val(mDS.Tables(0).Rows(0).Item("DISC_MON").ToString()) <> 0 Then
                        Dim mPrice As String
                        Dim mdiscprice As String
                        Dim AMOUNT As String
                        mPrice = Val(mDS.Tables(0).Rows(0).Item("PRICE").ToString())
                        AMOUNT = Val(mDS.Tables(0).Rows(0).Item("AMOUNT").ToString())
                        mdiscprice = Val(mPrice * AMOUNT)
                        '更新
                        mStr = "update TRAN_DET_TMP set DISC_MON =  '0' ,TOTAL_MON= '" & mdiscprice & "' where SER_NO = '" & S & "' and M_ITEM = '" & M_ITEM & "' and S_ITEM = '" & S_ITEM & "' AND FLAVOR_ITEM = '0' "

                        Call Main_Form.fOraCon.UPDATE_SQL_Execute(mStr)
                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the PERIPHERAL_CONF row with PERIPHERAL_ID 2 into PRINT_HOT_USER, print_hot_prt_now
    ''' and print_hot_name. With no row, only PRINT_HOT_USER is reset; the other two keep their
    ''' earlier values.
    ''' </summary>
    Sub Get_Bill_Printer_Conf()
        Dim mDS As New DataSet
        Dim mstr As String
        mstr = "SELECT * FROM PERIPHERAL_CONF  " & _
                " WHERE PERIPHERAL_ID=2  "
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mstr)
        If (mDS.Tables(0).Rows.Count = 0) Then
            PRINT_HOT_USER = False
        Else
            If (mDS.Tables(0).Rows(0).Item("START_USING") = 1) Then
                PRINT_HOT_USER = True
            Else
                PRINT_HOT_USER = False
            End If
            If (mDS.Tables(0).Rows(0).Item("PRT_NOW") = 1) Then
                print_hot_prt_now = True
            Else
                print_hot_prt_now = False
            End If
            ' A NULL MACHINE_NAME leaves print_hot_name as it was rather than clearing it.
            If (IsDBNull(mDS.Tables(0).Rows(0).Item("MACHINE_NAME")) = False) Then
                print_hot_name = mDS.Tables(0).Rows(0).Item("MACHINE_NAME")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same loading as Get_Bill_Printer_Conf for the PERIPHERAL_CONF row with PERIPHERAL_ID 7,
    ''' filling PRINT_HOT_USER2, print_hot_prt_now2 and print_hot_name2. The same partial reset
    ''' applies when the row is missing.
    ''' </summary>
    Sub Get_Lable_Printer_Conf()
        Dim mDS As New DataSet
        Dim mstr As String
        mstr = "SELECT * FROM PERIPHERAL_CONF  " & _
                " WHERE PERIPHERAL_ID=7  "
        Call Main_Form.fOraCon.SELECT_SQL_Execute(mDS, mstr)
        If (mDS.Tables(0).Rows.Count = 0) Then
            PRINT_HOT_USER2 = False
        Else
            If (mDS.Tables(0).Rows(0).Item("START_USING") = 1) Then
                PRINT_HOT_USER2 = True
            Else
                PRINT_HOT_USER2 = False
            End If
            If (mDS.Tables(0).Rows(0).Item("PRT_NOW") = 1) Then
                print_hot_prt_now2 = True
            Else
                print_hot_prt_now2 = False
            End If
            If (IsDBNull(mDS.Tables(0).Rows(0).Item("MACHINE_NAME")) = False) Then
                print_hot_name2 = mDS.Tables(0).Rows(0).Item("MACHINE_NAME")
            End If
        End If
    End Sub

End Module
