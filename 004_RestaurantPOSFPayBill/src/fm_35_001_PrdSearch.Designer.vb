<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_35_001_PrdSearch
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_35_001_PrdSearch))
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.pnl_Main = New System.Windows.Forms.Panel
        Me.gpb_PrdInfo = New System.Windows.Forms.GroupBox
        Me.grd_PrdInfo = New System.Windows.Forms.DataGridView
        Me.CLASS_DESC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ORDER_ALONE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FREE_FLAG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SHELF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FORCE_FLAVOR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SELL_OUT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SAFE_QTY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CUR_QTY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_EG_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_CH_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COMBO_FLAG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COMBO_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRT_PROMPT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRT_CLASS_LST = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.REMARKS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CREATE_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Page1 = New System.Windows.Forms.Panel
        Me.btn_FunctionList_Next = New System.Windows.Forms.PictureBox
        Me.btn_FunctionList_Prev = New System.Windows.Forms.PictureBox
        Me.pel_Control1 = New System.Windows.Forms.Panel
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox
        Me.btn_End = New System.Windows.Forms.Button
        Me.pnl_Top = New System.Windows.Forms.Panel
        Me.gpb_SearchPrd = New System.Windows.Forms.GroupBox
        Me.lbl_PrdClass2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_Price2 = New System.Windows.Forms.TextBox
        Me.cmb_PrdName = New System.Windows.Forms.ComboBox
        Me.cmb_PrdID = New System.Windows.Forms.ComboBox
        Me.cmb_PrdClass = New System.Windows.Forms.ComboBox
        Me.btn_Clean = New System.Windows.Forms.Button
        Me.lbl_PrdID = New System.Windows.Forms.Label
        Me.lbl_PrdClass = New System.Windows.Forms.Label
        Me.lbl_SELL_OUT = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rdi_NonSELL_OUT = New System.Windows.Forms.RadioButton
        Me.rdi_SELL_OUT = New System.Windows.Forms.RadioButton
        Me.gpb_Add_Shelf = New System.Windows.Forms.GroupBox
        Me.rdi_Unshelf = New System.Windows.Forms.RadioButton
        Me.rdi_Shelf = New System.Windows.Forms.RadioButton
        Me.lbl_Add_FreeFlg = New System.Windows.Forms.Label
        Me.lbl_Shelf = New System.Windows.Forms.Label
        Me.txt_Price1 = New System.Windows.Forms.TextBox
        Me.btn_Search = New System.Windows.Forms.Button
        Me.lbl_Price = New System.Windows.Forms.Label
        Me.lbl_PrdName = New System.Windows.Forms.Label
        Me.pnl_Main.SuspendLayout()
        Me.gpb_PrdInfo.SuspendLayout()
        CType(Me.grd_PrdInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Page1.SuspendLayout()
        CType(Me.btn_FunctionList_Next, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_FunctionList_Prev, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pel_Control1.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Top.SuspendLayout()
        Me.gpb_SearchPrd.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.gpb_Add_Shelf.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1016, 31)
        Me.Panel3.TabIndex = 218
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 31)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(39, 729)
        Me.Panel5.TabIndex = 220
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(978, 31)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(38, 729)
        Me.Panel6.TabIndex = 221
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(39, 713)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(939, 47)
        Me.Panel4.TabIndex = 222
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.gpb_PrdInfo)
        Me.pnl_Main.Controls.Add(Me.pnl_Top)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(39, 31)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(939, 682)
        Me.pnl_Main.TabIndex = 223
        '
        'gpb_PrdInfo
        '
        Me.gpb_PrdInfo.BackColor = System.Drawing.Color.Transparent
        Me.gpb_PrdInfo.Controls.Add(Me.grd_PrdInfo)
        Me.gpb_PrdInfo.Controls.Add(Me.Page1)
        Me.gpb_PrdInfo.Controls.Add(Me.pel_Control1)
        Me.gpb_PrdInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_PrdInfo.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_PrdInfo.Location = New System.Drawing.Point(0, 172)
        Me.gpb_PrdInfo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_PrdInfo.Name = "gpb_PrdInfo"
        Me.gpb_PrdInfo.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_PrdInfo.Size = New System.Drawing.Size(939, 510)
        Me.gpb_PrdInfo.TabIndex = 57
        Me.gpb_PrdInfo.TabStop = False
        Me.gpb_PrdInfo.Text = "餐點資料"
        '
        'grd_PrdInfo
        '
        Me.grd_PrdInfo.AllowUserToAddRows = False
        Me.grd_PrdInfo.AllowUserToDeleteRows = False
        Me.grd_PrdInfo.AllowUserToResizeColumns = False
        Me.grd_PrdInfo.AllowUserToResizeRows = False
        Me.grd_PrdInfo.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_PrdInfo.BackgroundColor = System.Drawing.Color.White
        Me.grd_PrdInfo.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.grd_PrdInfo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.grd_PrdInfo.ColumnHeadersHeight = 52
        Me.grd_PrdInfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grd_PrdInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CLASS_DESC, Me.PRD_ID, Me.PRD_NAME, Me.PRICE, Me.ORDER_ALONE, Me.FREE_FLAG, Me.SHELF, Me.FORCE_FLAVOR, Me.SELL_OUT, Me.SAFE_QTY, Me.CUR_QTY, Me.PRD_EG_NAME, Me.PRD_CH_NAME, Me.COMBO_FLAG, Me.COMBO_CLASS, Me.PRT_PROMPT, Me.PRT_CLASS_LST, Me.REMARKS, Me.CREATE_TIME, Me.PRD_CLASS})
        Me.grd_PrdInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_PrdInfo.Location = New System.Drawing.Point(3, 30)
        Me.grd_PrdInfo.MultiSelect = False
        Me.grd_PrdInfo.Name = "grd_PrdInfo"
        Me.grd_PrdInfo.ReadOnly = True
        Me.grd_PrdInfo.RowHeadersVisible = False
        Me.grd_PrdInfo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.grd_PrdInfo.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.grd_PrdInfo.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_PrdInfo.RowTemplate.DividerHeight = 2
        Me.grd_PrdInfo.RowTemplate.Height = 40
        Me.grd_PrdInfo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grd_PrdInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_PrdInfo.Size = New System.Drawing.Size(868, 429)
        Me.grd_PrdInfo.TabIndex = 4
        '
        'CLASS_DESC
        '
        Me.CLASS_DESC.DataPropertyName = "CLASS_DESC"
        Me.CLASS_DESC.FillWeight = 149.1086!
        Me.CLASS_DESC.HeaderText = "餐點類別"
        Me.CLASS_DESC.MinimumWidth = 30
        Me.CLASS_DESC.Name = "CLASS_DESC"
        Me.CLASS_DESC.ReadOnly = True
        '
        'PRD_ID
        '
        Me.PRD_ID.DataPropertyName = "PRD_ID"
        Me.PRD_ID.FillWeight = 99.11914!
        Me.PRD_ID.HeaderText = "餐點編號"
        Me.PRD_ID.MinimumWidth = 20
        Me.PRD_ID.Name = "PRD_ID"
        Me.PRD_ID.ReadOnly = True
        '
        'PRD_NAME
        '
        Me.PRD_NAME.DataPropertyName = "PRD_NAME"
        Me.PRD_NAME.FillWeight = 301.7655!
        Me.PRD_NAME.HeaderText = "餐點名稱"
        Me.PRD_NAME.MinimumWidth = 62
        Me.PRD_NAME.Name = "PRD_NAME"
        Me.PRD_NAME.ReadOnly = True
        '
        'PRICE
        '
        Me.PRICE.DataPropertyName = "PRICE"
        Me.PRICE.FillWeight = 71.62792!
        Me.PRICE.HeaderText = "單價"
        Me.PRICE.MinimumWidth = 15
        Me.PRICE.Name = "PRICE"
        Me.PRICE.ReadOnly = True
        '
        'ORDER_ALONE
        '
        Me.ORDER_ALONE.DataPropertyName = "ORDER_ALONE"
        Me.ORDER_ALONE.FillWeight = 71.21968!
        Me.ORDER_ALONE.HeaderText = "可單點"
        Me.ORDER_ALONE.Name = "ORDER_ALONE"
        Me.ORDER_ALONE.ReadOnly = True
        Me.ORDER_ALONE.Visible = False
        '
        'FREE_FLAG
        '
        Me.FREE_FLAG.DataPropertyName = "FREE_FLAG"
        Me.FREE_FLAG.FillWeight = 69.94451!
        Me.FREE_FLAG.HeaderText = "可招待"
        Me.FREE_FLAG.Name = "FREE_FLAG"
        Me.FREE_FLAG.ReadOnly = True
        Me.FREE_FLAG.Visible = False
        '
        'SHELF
        '
        Me.SHELF.DataPropertyName = "SHELF"
        Me.SHELF.FillWeight = 71.81457!
        Me.SHELF.HeaderText = "上/下架"
        Me.SHELF.MinimumWidth = 15
        Me.SHELF.Name = "SHELF"
        Me.SHELF.ReadOnly = True
        '
        'FORCE_FLAVOR
        '
        Me.FORCE_FLAVOR.DataPropertyName = "FORCE_FLAVOR"
        Me.FORCE_FLAVOR.FillWeight = 71.9606!
        Me.FORCE_FLAVOR.HeaderText = "強制調味"
        Me.FORCE_FLAVOR.MinimumWidth = 15
        Me.FORCE_FLAVOR.Name = "FORCE_FLAVOR"
        Me.FORCE_FLAVOR.ReadOnly = True
        '
        'SELL_OUT
        '
        Me.SELL_OUT.DataPropertyName = "SELL_OUT"
        Me.SELL_OUT.FillWeight = 48.73669!
        Me.SELL_OUT.HeaderText = "售完"
        Me.SELL_OUT.MinimumWidth = 10
        Me.SELL_OUT.Name = "SELL_OUT"
        Me.SELL_OUT.ReadOnly = True
        '
        'SAFE_QTY
        '
        Me.SAFE_QTY.DataPropertyName = "SAFE_QTY"
        Me.SAFE_QTY.FillWeight = 72.63535!
        Me.SAFE_QTY.HeaderText = "安全庫存"
        Me.SAFE_QTY.MinimumWidth = 15
        Me.SAFE_QTY.Name = "SAFE_QTY"
        Me.SAFE_QTY.ReadOnly = True
        '
        'CUR_QTY
        '
        Me.CUR_QTY.DataPropertyName = "CUR_QTY"
        Me.CUR_QTY.FillWeight = 72.06731!
        Me.CUR_QTY.HeaderText = "目前庫存"
        Me.CUR_QTY.MinimumWidth = 15
        Me.CUR_QTY.Name = "CUR_QTY"
        Me.CUR_QTY.ReadOnly = True
        '
        'PRD_EG_NAME
        '
        Me.PRD_EG_NAME.DataPropertyName = "PRD_EG_NAME"
        Me.PRD_EG_NAME.HeaderText = "餐點英文品名"
        Me.PRD_EG_NAME.Name = "PRD_EG_NAME"
        Me.PRD_EG_NAME.ReadOnly = True
        Me.PRD_EG_NAME.Visible = False
        '
        'PRD_CH_NAME
        '
        Me.PRD_CH_NAME.DataPropertyName = "PRD_CH_NAME"
        Me.PRD_CH_NAME.HeaderText = "餐點中文品名"
        Me.PRD_CH_NAME.Name = "PRD_CH_NAME"
        Me.PRD_CH_NAME.ReadOnly = True
        Me.PRD_CH_NAME.Visible = False
        '
        'COMBO_FLAG
        '
        Me.COMBO_FLAG.DataPropertyName = "COMBO_FLAG"
        Me.COMBO_FLAG.HeaderText = "是否為套餐"
        Me.COMBO_FLAG.Name = "COMBO_FLAG"
        Me.COMBO_FLAG.ReadOnly = True
        Me.COMBO_FLAG.Visible = False
        '
        'COMBO_CLASS
        '
        Me.COMBO_CLASS.DataPropertyName = "COMBO_CLASS"
        Me.COMBO_CLASS.HeaderText = "套餐別"
        Me.COMBO_CLASS.Name = "COMBO_CLASS"
        Me.COMBO_CLASS.ReadOnly = True
        Me.COMBO_CLASS.Visible = False
        '
        'PRT_PROMPT
        '
        Me.PRT_PROMPT.DataPropertyName = "PRT_PROMPT"
        Me.PRT_PROMPT.HeaderText = "是否立即列印"
        Me.PRT_PROMPT.Name = "PRT_PROMPT"
        Me.PRT_PROMPT.ReadOnly = True
        Me.PRT_PROMPT.Visible = False
        '
        'PRT_CLASS_LST
        '
        Me.PRT_CLASS_LST.DataPropertyName = "PRT_CLASS_LST"
        Me.PRT_CLASS_LST.HeaderText = "菜單列印參考值"
        Me.PRT_CLASS_LST.Name = "PRT_CLASS_LST"
        Me.PRT_CLASS_LST.ReadOnly = True
        Me.PRT_CLASS_LST.Visible = False
        '
        'REMARKS
        '
        Me.REMARKS.DataPropertyName = "REMARKS"
        Me.REMARKS.HeaderText = "備註"
        Me.REMARKS.Name = "REMARKS"
        Me.REMARKS.ReadOnly = True
        Me.REMARKS.Visible = False
        '
        'CREATE_TIME
        '
        Me.CREATE_TIME.DataPropertyName = "CREATE_TIME"
        Me.CREATE_TIME.HeaderText = "建檔時間"
        Me.CREATE_TIME.Name = "CREATE_TIME"
        Me.CREATE_TIME.ReadOnly = True
        Me.CREATE_TIME.Visible = False
        '
        'PRD_CLASS
        '
        Me.PRD_CLASS.DataPropertyName = "PRD_CLASS"
        Me.PRD_CLASS.HeaderText = "餐別編號"
        Me.PRD_CLASS.Name = "PRD_CLASS"
        Me.PRD_CLASS.ReadOnly = True
        Me.PRD_CLASS.Visible = False
        '
        'Page1
        '
        Me.Page1.BackColor = System.Drawing.Color.Transparent
        Me.Page1.Controls.Add(Me.btn_FunctionList_Next)
        Me.Page1.Controls.Add(Me.btn_FunctionList_Prev)
        Me.Page1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Page1.Location = New System.Drawing.Point(871, 30)
        Me.Page1.Name = "Page1"
        Me.Page1.Size = New System.Drawing.Size(65, 429)
        Me.Page1.TabIndex = 3
        '
        'btn_FunctionList_Next
        '
        Me.btn_FunctionList_Next.BackColor = System.Drawing.Color.Transparent
        Me.btn_FunctionList_Next.BackgroundImage = CType(resources.GetObject("btn_FunctionList_Next.BackgroundImage"), System.Drawing.Image)
        Me.btn_FunctionList_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_FunctionList_Next.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_FunctionList_Next.Location = New System.Drawing.Point(0, 359)
        Me.btn_FunctionList_Next.Name = "btn_FunctionList_Next"
        Me.btn_FunctionList_Next.Size = New System.Drawing.Size(65, 70)
        Me.btn_FunctionList_Next.TabIndex = 66
        Me.btn_FunctionList_Next.TabStop = False
        '
        'btn_FunctionList_Prev
        '
        Me.btn_FunctionList_Prev.BackColor = System.Drawing.Color.Transparent
        Me.btn_FunctionList_Prev.BackgroundImage = CType(resources.GetObject("btn_FunctionList_Prev.BackgroundImage"), System.Drawing.Image)
        Me.btn_FunctionList_Prev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_FunctionList_Prev.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_FunctionList_Prev.Location = New System.Drawing.Point(0, 0)
        Me.btn_FunctionList_Prev.Name = "btn_FunctionList_Prev"
        Me.btn_FunctionList_Prev.Size = New System.Drawing.Size(65, 70)
        Me.btn_FunctionList_Prev.TabIndex = 69
        Me.btn_FunctionList_Prev.TabStop = False
        '
        'pel_Control1
        '
        Me.pel_Control1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pel_Control1.Controls.Add(Me.pbx_Keyboard)
        Me.pel_Control1.Controls.Add(Me.btn_End)
        Me.pel_Control1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Control1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pel_Control1.Location = New System.Drawing.Point(3, 459)
        Me.pel_Control1.Name = "pel_Control1"
        Me.pel_Control1.Size = New System.Drawing.Size(933, 47)
        Me.pel_Control1.TabIndex = 58
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(751, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(56, 43)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 69
        Me.pbx_Keyboard.TabStop = False
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(807, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'pnl_Top
        '
        Me.pnl_Top.Controls.Add(Me.gpb_SearchPrd)
        Me.pnl_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Top.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Top.Name = "pnl_Top"
        Me.pnl_Top.Size = New System.Drawing.Size(939, 172)
        Me.pnl_Top.TabIndex = 0
        '
        'gpb_SearchPrd
        '
        Me.gpb_SearchPrd.BackColor = System.Drawing.Color.Transparent
        Me.gpb_SearchPrd.Controls.Add(Me.lbl_PrdClass2)
        Me.gpb_SearchPrd.Controls.Add(Me.Label1)
        Me.gpb_SearchPrd.Controls.Add(Me.txt_Price2)
        Me.gpb_SearchPrd.Controls.Add(Me.cmb_PrdName)
        Me.gpb_SearchPrd.Controls.Add(Me.cmb_PrdID)
        Me.gpb_SearchPrd.Controls.Add(Me.cmb_PrdClass)
        Me.gpb_SearchPrd.Controls.Add(Me.btn_Clean)
        Me.gpb_SearchPrd.Controls.Add(Me.lbl_PrdID)
        Me.gpb_SearchPrd.Controls.Add(Me.lbl_PrdClass)
        Me.gpb_SearchPrd.Controls.Add(Me.lbl_SELL_OUT)
        Me.gpb_SearchPrd.Controls.Add(Me.GroupBox6)
        Me.gpb_SearchPrd.Controls.Add(Me.gpb_Add_Shelf)
        Me.gpb_SearchPrd.Controls.Add(Me.lbl_Shelf)
        Me.gpb_SearchPrd.Controls.Add(Me.txt_Price1)
        Me.gpb_SearchPrd.Controls.Add(Me.btn_Search)
        Me.gpb_SearchPrd.Controls.Add(Me.lbl_Price)
        Me.gpb_SearchPrd.Controls.Add(Me.lbl_PrdName)
        Me.gpb_SearchPrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_SearchPrd.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_SearchPrd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_SearchPrd.Location = New System.Drawing.Point(0, 0)
        Me.gpb_SearchPrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_SearchPrd.Name = "gpb_SearchPrd"
        Me.gpb_SearchPrd.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_SearchPrd.Size = New System.Drawing.Size(939, 172)
        Me.gpb_SearchPrd.TabIndex = 58
        Me.gpb_SearchPrd.TabStop = False
        Me.gpb_SearchPrd.Text = "產品查詢"
        '
        'lbl_PrdClass2
        '
        Me.lbl_PrdClass2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PrdClass2.Font = New System.Drawing.Font("標楷體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_PrdClass2.ForeColor = System.Drawing.Color.Blue
        Me.lbl_PrdClass2.Location = New System.Drawing.Point(849, 138)
        Me.lbl_PrdClass2.Name = "lbl_PrdClass2"
        Me.lbl_PrdClass2.Size = New System.Drawing.Size(104, 31)
        Me.lbl_PrdClass2.TabIndex = 119
        Me.lbl_PrdClass2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(582, 141)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 15)
        Me.Label1.TabIndex = 118
        Me.Label1.Text = "-"
        '
        'txt_Price2
        '
        Me.txt_Price2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_Price2.Location = New System.Drawing.Point(609, 131)
        Me.txt_Price2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Price2.Name = "txt_Price2"
        Me.txt_Price2.Size = New System.Drawing.Size(77, 35)
        Me.txt_Price2.TabIndex = 9
        Me.txt_Price2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmb_PrdName
        '
        Me.cmb_PrdName.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmb_PrdName.FormattingEnabled = True
        Me.cmb_PrdName.Location = New System.Drawing.Point(188, 126)
        Me.cmb_PrdName.MaxDropDownItems = 12
        Me.cmb_PrdName.MaxLength = 60
        Me.cmb_PrdName.Name = "cmb_PrdName"
        Me.cmb_PrdName.Size = New System.Drawing.Size(144, 39)
        Me.cmb_PrdName.TabIndex = 3
        '
        'cmb_PrdID
        '
        Me.cmb_PrdID.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmb_PrdID.FormattingEnabled = True
        Me.cmb_PrdID.Location = New System.Drawing.Point(188, 76)
        Me.cmb_PrdID.MaxDropDownItems = 12
        Me.cmb_PrdID.MaxLength = 30
        Me.cmb_PrdID.Name = "cmb_PrdID"
        Me.cmb_PrdID.Size = New System.Drawing.Size(144, 39)
        Me.cmb_PrdID.TabIndex = 2
        '
        'cmb_PrdClass
        '
        Me.cmb_PrdClass.DropDownWidth = 144
        Me.cmb_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmb_PrdClass.FormattingEnabled = True
        Me.cmb_PrdClass.IntegralHeight = False
        Me.cmb_PrdClass.ItemHeight = 31
        Me.cmb_PrdClass.Location = New System.Drawing.Point(188, 26)
        Me.cmb_PrdClass.MaxDropDownItems = 12
        Me.cmb_PrdClass.MaxLength = 30
        Me.cmb_PrdClass.Name = "cmb_PrdClass"
        Me.cmb_PrdClass.Size = New System.Drawing.Size(144, 39)
        Me.cmb_PrdClass.TabIndex = 1
        '
        'btn_Clean
        '
        Me.btn_Clean.AutoSize = True
        Me.btn_Clean.BackColor = System.Drawing.Color.White
        Me.btn_Clean.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Clean.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Clean.Image = CType(resources.GetObject("btn_Clean.Image"), System.Drawing.Image)
        Me.btn_Clean.Location = New System.Drawing.Point(704, 62)
        Me.btn_Clean.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Clean.Name = "btn_Clean"
        Me.btn_Clean.Size = New System.Drawing.Size(122, 43)
        Me.btn_Clean.TabIndex = 11
        Me.btn_Clean.UseVisualStyleBackColor = False
        '
        'lbl_PrdID
        '
        Me.lbl_PrdID.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PrdID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_PrdID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_PrdID.Location = New System.Drawing.Point(75, 86)
        Me.lbl_PrdID.Name = "lbl_PrdID"
        Me.lbl_PrdID.Size = New System.Drawing.Size(105, 25)
        Me.lbl_PrdID.TabIndex = 71
        Me.lbl_PrdID.Text = "餐點編號"
        '
        'lbl_PrdClass
        '
        Me.lbl_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_PrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_PrdClass.Location = New System.Drawing.Point(75, 31)
        Me.lbl_PrdClass.Name = "lbl_PrdClass"
        Me.lbl_PrdClass.Size = New System.Drawing.Size(105, 25)
        Me.lbl_PrdClass.TabIndex = 67
        Me.lbl_PrdClass.Text = "餐　別 "
        '
        'lbl_SELL_OUT
        '
        Me.lbl_SELL_OUT.BackColor = System.Drawing.Color.Transparent
        Me.lbl_SELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_SELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_SELL_OUT.Location = New System.Drawing.Point(387, 86)
        Me.lbl_SELL_OUT.Name = "lbl_SELL_OUT"
        Me.lbl_SELL_OUT.Size = New System.Drawing.Size(105, 25)
        Me.lbl_SELL_OUT.TabIndex = 63
        Me.lbl_SELL_OUT.Text = "是否售完"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.rdi_NonSELL_OUT)
        Me.GroupBox6.Controls.Add(Me.rdi_SELL_OUT)
        Me.GroupBox6.Location = New System.Drawing.Point(498, 70)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.GroupBox6.Size = New System.Drawing.Size(180, 48)
        Me.GroupBox6.TabIndex = 75
        Me.GroupBox6.TabStop = False
        '
        'rdi_NonSELL_OUT
        '
        Me.rdi_NonSELL_OUT.AutoSize = True
        Me.rdi_NonSELL_OUT.Checked = True
        Me.rdi_NonSELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdi_NonSELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_NonSELL_OUT.Location = New System.Drawing.Point(91, 16)
        Me.rdi_NonSELL_OUT.Name = "rdi_NonSELL_OUT"
        Me.rdi_NonSELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_NonSELL_OUT.TabIndex = 7
        Me.rdi_NonSELL_OUT.TabStop = True
        Me.rdi_NonSELL_OUT.Text = "否"
        Me.rdi_NonSELL_OUT.UseVisualStyleBackColor = True
        '
        'rdi_SELL_OUT
        '
        Me.rdi_SELL_OUT.AutoSize = True
        Me.rdi_SELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdi_SELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_SELL_OUT.Location = New System.Drawing.Point(6, 16)
        Me.rdi_SELL_OUT.Name = "rdi_SELL_OUT"
        Me.rdi_SELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_SELL_OUT.TabIndex = 6
        Me.rdi_SELL_OUT.TabStop = True
        Me.rdi_SELL_OUT.Text = "是"
        Me.rdi_SELL_OUT.UseVisualStyleBackColor = True
        '
        'gpb_Add_Shelf
        '
        Me.gpb_Add_Shelf.BackColor = System.Drawing.Color.Transparent
        Me.gpb_Add_Shelf.Controls.Add(Me.rdi_Unshelf)
        Me.gpb_Add_Shelf.Controls.Add(Me.rdi_Shelf)
        Me.gpb_Add_Shelf.Controls.Add(Me.lbl_Add_FreeFlg)
        Me.gpb_Add_Shelf.Location = New System.Drawing.Point(498, 15)
        Me.gpb_Add_Shelf.Name = "gpb_Add_Shelf"
        Me.gpb_Add_Shelf.Padding = New System.Windows.Forms.Padding(1)
        Me.gpb_Add_Shelf.Size = New System.Drawing.Size(180, 47)
        Me.gpb_Add_Shelf.TabIndex = 31
        Me.gpb_Add_Shelf.TabStop = False
        '
        'rdi_Unshelf
        '
        Me.rdi_Unshelf.AutoSize = True
        Me.rdi_Unshelf.BackColor = System.Drawing.Color.Transparent
        Me.rdi_Unshelf.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdi_Unshelf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Unshelf.Location = New System.Drawing.Point(89, 14)
        Me.rdi_Unshelf.Name = "rdi_Unshelf"
        Me.rdi_Unshelf.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Unshelf.TabIndex = 5
        Me.rdi_Unshelf.TabStop = True
        Me.rdi_Unshelf.Text = "下架"
        Me.rdi_Unshelf.UseVisualStyleBackColor = False
        '
        'rdi_Shelf
        '
        Me.rdi_Shelf.AutoSize = True
        Me.rdi_Shelf.BackColor = System.Drawing.Color.Transparent
        Me.rdi_Shelf.Checked = True
        Me.rdi_Shelf.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdi_Shelf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Shelf.Location = New System.Drawing.Point(4, 14)
        Me.rdi_Shelf.Name = "rdi_Shelf"
        Me.rdi_Shelf.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Shelf.TabIndex = 4
        Me.rdi_Shelf.TabStop = True
        Me.rdi_Shelf.Text = "上架"
        Me.rdi_Shelf.UseVisualStyleBackColor = False
        '
        'lbl_Add_FreeFlg
        '
        Me.lbl_Add_FreeFlg.BackColor = System.Drawing.Color.Lime
        Me.lbl_Add_FreeFlg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Add_FreeFlg.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Add_FreeFlg.ForeColor = System.Drawing.Color.Black
        Me.lbl_Add_FreeFlg.Location = New System.Drawing.Point(-84, 78)
        Me.lbl_Add_FreeFlg.Name = "lbl_Add_FreeFlg"
        Me.lbl_Add_FreeFlg.Size = New System.Drawing.Size(98, 28)
        Me.lbl_Add_FreeFlg.TabIndex = 56
        Me.lbl_Add_FreeFlg.Text = "可招待否"
        Me.lbl_Add_FreeFlg.Visible = False
        '
        'lbl_Shelf
        '
        Me.lbl_Shelf.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Shelf.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Shelf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Shelf.Location = New System.Drawing.Point(387, 31)
        Me.lbl_Shelf.Name = "lbl_Shelf"
        Me.lbl_Shelf.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Shelf.TabIndex = 30
        Me.lbl_Shelf.Text = "上/下架 "
        '
        'txt_Price1
        '
        Me.txt_Price1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_Price1.Location = New System.Drawing.Point(498, 131)
        Me.txt_Price1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Price1.Name = "txt_Price1"
        Me.txt_Price1.Size = New System.Drawing.Size(77, 35)
        Me.txt_Price1.TabIndex = 8
        Me.txt_Price1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn_Search
        '
        Me.btn_Search.AutoSize = True
        Me.btn_Search.BackColor = System.Drawing.Color.White
        Me.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Search.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Image = CType(resources.GetObject("btn_Search.Image"), System.Drawing.Image)
        Me.btn_Search.Location = New System.Drawing.Point(704, 15)
        Me.btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(122, 43)
        Me.btn_Search.TabIndex = 10
        Me.btn_Search.UseVisualStyleBackColor = False
        '
        'lbl_Price
        '
        Me.lbl_Price.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Price.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Price.Location = New System.Drawing.Point(387, 136)
        Me.lbl_Price.Name = "lbl_Price"
        Me.lbl_Price.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Price.TabIndex = 17
        Me.lbl_Price.Text = "單　價 "
        '
        'lbl_PrdName
        '
        Me.lbl_PrdName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PrdName.CausesValidation = False
        Me.lbl_PrdName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_PrdName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_PrdName.Location = New System.Drawing.Point(75, 136)
        Me.lbl_PrdName.Name = "lbl_PrdName"
        Me.lbl_PrdName.Size = New System.Drawing.Size(105, 25)
        Me.lbl_PrdName.TabIndex = 16
        Me.lbl_PrdName.Text = "餐點名稱"
        '
        'fm_35_001_PrdSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "fm_35_001_PrdSearch"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnl_Main.ResumeLayout(False)
        Me.gpb_PrdInfo.ResumeLayout(False)
        CType(Me.grd_PrdInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Page1.ResumeLayout(False)
        CType(Me.btn_FunctionList_Next, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_FunctionList_Prev, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pel_Control1.ResumeLayout(False)
        Me.pel_Control1.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Top.ResumeLayout(False)
        Me.gpb_SearchPrd.ResumeLayout(False)
        Me.gpb_SearchPrd.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.gpb_Add_Shelf.ResumeLayout(False)
        Me.gpb_Add_Shelf.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents pnl_Top As System.Windows.Forms.Panel
    Friend WithEvents gpb_PrdInfo As System.Windows.Forms.GroupBox
    Friend WithEvents gpb_SearchPrd As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Clean As System.Windows.Forms.Button
    Friend WithEvents lbl_PrdID As System.Windows.Forms.Label
    Friend WithEvents lbl_PrdClass As System.Windows.Forms.Label
    Friend WithEvents lbl_SELL_OUT As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rdi_NonSELL_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents rdi_SELL_OUT As System.Windows.Forms.RadioButton
    Friend WithEvents gpb_Add_Shelf As System.Windows.Forms.GroupBox
    Friend WithEvents rdi_Unshelf As System.Windows.Forms.RadioButton
    Friend WithEvents rdi_Shelf As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Add_FreeFlg As System.Windows.Forms.Label
    Friend WithEvents lbl_Shelf As System.Windows.Forms.Label
    Friend WithEvents txt_Price1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Search As System.Windows.Forms.Button
    Friend WithEvents lbl_Price As System.Windows.Forms.Label
    Friend WithEvents lbl_PrdName As System.Windows.Forms.Label
    Friend WithEvents cmb_PrdClass As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_PrdName As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_PrdID As System.Windows.Forms.ComboBox
    Friend WithEvents pel_Control1 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_Price2 As System.Windows.Forms.TextBox
    Friend WithEvents Page1 As System.Windows.Forms.Panel
    Friend WithEvents btn_FunctionList_Prev As System.Windows.Forms.PictureBox
    Friend WithEvents btn_FunctionList_Next As System.Windows.Forms.PictureBox
    Friend WithEvents grd_PrdInfo As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_PrdClass2 As System.Windows.Forms.Label
    Friend WithEvents CLASS_DESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ORDER_ALONE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FREE_FLAG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SHELF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FORCE_FLAVOR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SELL_OUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SAFE_QTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUR_QTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_EG_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_CH_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMBO_FLAG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMBO_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRT_PROMPT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRT_CLASS_LST As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents REMARKS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CREATE_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
End Class
