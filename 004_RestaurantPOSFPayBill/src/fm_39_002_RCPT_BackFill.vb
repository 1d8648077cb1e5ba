' Declares the shared state and controls of a Windows Forms receipt back-fill form. A calling form
' fills the public fields (query condition strings, receipt numbers and range, counter and printer
' assignment, sort order) before the form is used. The private permission flags, the DataSet and
' the grid columns and buttons are then shared by the rest of the class. The constructor must
' build the controls first, and Dispose releases the component container only on an explicit
' dispose.
Imports System
Imports System.IO.Ports

Imports System.Math
Imports System.Management

Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb


Imports Restaurant_POS_F_PayBill.Module_RestPOS
Imports Restaurant_POS_F_PayBill.Module_Data


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fm_39_002_RCPT_BackFill
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created with the form, so every method of the class works on this one DataSet instance, and
    ''' its tables persist between calls until code clears them.
    ''' </summary>
    Dim grst As New DataSet

    '在 fm_30_002_Inv_Check 呼叫設定
    '來源欄位的補追查條件字串
    Public gQueryStr As String
    Public gQueryStrToShow As String

    '處理該作業時的補追發票號碼
    '%%補追發票 %%
    Public gFillBack_RcptNumber As String
    ''' <summary>
    ''' Kept as a string like the other receipt fields, so any comparison or arithmetic on it needs
    ''' an explicit conversion first.
    ''' </summary>
    Public gFillBack_Num As String
    ''' <summary>
    ''' Both range ends are strings, so comparing them directly is textual rather than numeric, for
    ''' example "9" sorts after "10".
    ''' </summary>
    Public gRcptNumber_Rng1 As String
    Public gRcptNumber_Rng2 As String


    '30_02 檢核作業類別, 1--Main, 2--Inv_Repeat
    Public FM_30002_InvChkType As Integer

    '統一發票機指定
    Public Assign_Counter_No As String
    Public Assign_PRT_RCPT As String
    Public strTmp_DATA As String '資料時間-給EXPRESS用
    Public strTmp_YEAR As String '年度-給EXPRESS用
    Public strTmp_MONTH As String '月份-給EXPRESS用

    Public mon_nType As String

    '%%排序次序 %%
    Public Sel_SerNo As String
    ''' <summary>
    ''' These Boolean flags start as False in Visual Basic, so each operation they gate stays denied
    ''' until some code sets the flag to True.
    ''' </summary>
    Private pbInsert As Boolean
    Private pbEdit As Boolean
    Private pbDelete As Boolean
    Private pbExec As Boolean
    Private pbPrint As Boolean
    Private pbTrans As Boolean
    Private pbEmail As Boolean

    ''' <summary>
    ''' Builds all controls through InitializeComponent before any other member touches them, so
    ''' code that reads the grid or buttons must run after construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only on an explicit Dispose call (disposing True). It also needs
        ' the container to have been created, so a form whose designer added no components does
        ' not fail here.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, whatever the check above decided, so the base Form releases its own
        ' window resources even when there is no component container.
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handlers in the class can attach to these columns through
    ''' Handles clauses; the columns named after data fields below work the same way.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MACHINE_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCPT_NUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents END_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CREDIT_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_TAX_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_TAX_FREE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISC_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCPT_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCPT_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVALID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COUNTER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DESCPT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SHIFT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SHIFT_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents M_TABLE_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents S_TABLE_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUR_ORDER_TIMES As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUSTOMER_MNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STN_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAYMENT_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CREDIT_CARD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMPANY_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRINT_RCPT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FINISHED As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DELIVER_ADDR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents REQ_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DELIVER_PHONE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUSTOMER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents REMARKS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIP_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' WithEvents lets a Click handler elsewhere in the class bind to this button with a Handles
    ''' clause instead of AddHandler.
    ''' </summary>
    Friend WithEvents UPDATE_NUM As System.Windows.Forms.Button
    ''' <summary>
    ''' Same WithEvents arrangement as the button above, so its handler is attached automatically
    ''' when the field is assigned.
    ''' </summary>
    Friend WithEvents btn_EditEndTime As System.Windows.Forms.Button
End Class
