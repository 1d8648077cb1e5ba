<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_34_001_StoreControl
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_34_001_StoreControl))
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.grd_View1 = New System.Windows.Forms.DataGridView
        Me.PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CUR_QTY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SAFE_QTY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btn_PrdStoreList_Prev = New System.Windows.Forms.PictureBox
        Me.btn_PrdStoreList_Next = New System.Windows.Forms.PictureBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.chk_Lower = New System.Windows.Forms.CheckBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.txt_CurQty = New System.Windows.Forms.TextBox
        Me.txt_SafeQty = New System.Windows.Forms.TextBox
        Me.btn_Edit = New System.Windows.Forms.Button
        Me.btn_Clear = New System.Windows.Forms.Button
        Me.pnl_ItemControl = New System.Windows.Forms.Panel
        Me.btn_bye = New System.Windows.Forms.Button
        Me.btn_Query = New System.Windows.Forms.Button
        Me.txt_Info = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgv_MainBtn = New System.Windows.Forms.DataGridView
        Me.lbl_PrdName = New System.Windows.Forms.Label
        Me.lbl_PrdID = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd_View1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.btn_PrdStoreList_Prev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_PrdStoreList_Next, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.pnl_ItemControl.SuspendLayout()
        CType(Me.dgv_MainBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 29)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(37, 686)
        Me.Panel5.TabIndex = 219
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 715)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1016, 45)
        Me.Panel4.TabIndex = 218
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(976, 29)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(40, 686)
        Me.Panel6.TabIndex = 220
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1016, 29)
        Me.Panel3.TabIndex = 217
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(37, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(582, 686)
        Me.Panel1.TabIndex = 210
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_View1)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(582, 627)
        Me.GroupBox1.TabIndex = 217
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "<產品列表>"
        '
        'grd_View1
        '
        Me.grd_View1.AllowUserToAddRows = False
        Me.grd_View1.AllowUserToDeleteRows = False
        Me.grd_View1.AllowUserToResizeColumns = False
        Me.grd_View1.AllowUserToResizeRows = False
        Me.grd_View1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_View1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grd_View1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.grd_View1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.grd_View1.ColumnHeadersHeight = 40
        Me.grd_View1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grd_View1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRD_ID, Me.PRD_NAME, Me.CUR_QTY, Me.SAFE_QTY})
        Me.grd_View1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_View1.Location = New System.Drawing.Point(58, 31)
        Me.grd_View1.MultiSelect = False
        Me.grd_View1.Name = "grd_View1"
        Me.grd_View1.ReadOnly = True
        Me.grd_View1.RowHeadersVisible = False
        Me.grd_View1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.grd_View1.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.grd_View1.RowTemplate.DividerHeight = 2
        Me.grd_View1.RowTemplate.Height = 40
        Me.grd_View1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grd_View1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_View1.Size = New System.Drawing.Size(521, 593)
        Me.grd_View1.TabIndex = 0
        '
        'PRD_ID
        '
        Me.PRD_ID.DataPropertyName = "PRD_ID"
        Me.PRD_ID.HeaderText = "產品編號"
        Me.PRD_ID.Name = "PRD_ID"
        Me.PRD_ID.ReadOnly = True
        '
        'PRD_NAME
        '
        Me.PRD_NAME.DataPropertyName = "PRD_NAME"
        Me.PRD_NAME.HeaderText = "產品名稱"
        Me.PRD_NAME.Name = "PRD_NAME"
        Me.PRD_NAME.ReadOnly = True
        '
        'CUR_QTY
        '
        Me.CUR_QTY.DataPropertyName = "CUR_QTY"
        Me.CUR_QTY.HeaderText = "庫存量"
        Me.CUR_QTY.Name = "CUR_QTY"
        Me.CUR_QTY.ReadOnly = True
        '
        'SAFE_QTY
        '
        Me.SAFE_QTY.DataPropertyName = "SAFE_QTY"
        Me.SAFE_QTY.HeaderText = "安全庫存量"
        Me.SAFE_QTY.Name = "SAFE_QTY"
        Me.SAFE_QTY.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btn_PrdStoreList_Prev)
        Me.Panel2.Controls.Add(Me.btn_PrdStoreList_Next)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(3, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(55, 593)
        Me.Panel2.TabIndex = 1
        '
        'btn_PrdStoreList_Prev
        '
        Me.btn_PrdStoreList_Prev.BackColor = System.Drawing.Color.Transparent
        Me.btn_PrdStoreList_Prev.BackgroundImage = CType(resources.GetObject("btn_PrdStoreList_Prev.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdStoreList_Prev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PrdStoreList_Prev.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_PrdStoreList_Prev.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrdStoreList_Prev.Name = "btn_PrdStoreList_Prev"
        Me.btn_PrdStoreList_Prev.Size = New System.Drawing.Size(55, 71)
        Me.btn_PrdStoreList_Prev.TabIndex = 69
        Me.btn_PrdStoreList_Prev.TabStop = False
        '
        'btn_PrdStoreList_Next
        '
        Me.btn_PrdStoreList_Next.BackColor = System.Drawing.Color.Transparent
        Me.btn_PrdStoreList_Next.BackgroundImage = CType(resources.GetObject("btn_PrdStoreList_Next.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdStoreList_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PrdStoreList_Next.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_PrdStoreList_Next.Location = New System.Drawing.Point(0, 522)
        Me.btn_PrdStoreList_Next.Name = "btn_PrdStoreList_Next"
        Me.btn_PrdStoreList_Next.Size = New System.Drawing.Size(55, 71)
        Me.btn_PrdStoreList_Next.TabIndex = 66
        Me.btn_PrdStoreList_Next.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.chk_Lower)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(0, 627)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(582, 59)
        Me.Panel7.TabIndex = 218
        '
        'chk_Lower
        '
        Me.chk_Lower.AutoSize = True
        Me.chk_Lower.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chk_Lower.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chk_Lower.Location = New System.Drawing.Point(6, 14)
        Me.chk_Lower.Name = "chk_Lower"
        Me.chk_Lower.Size = New System.Drawing.Size(385, 39)
        Me.chk_Lower.TabIndex = 0
        Me.chk_Lower.Text = "僅列出低於安全庫存量之產品"
        Me.chk_Lower.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.txt_CurQty)
        Me.Panel8.Controls.Add(Me.txt_SafeQty)
        Me.Panel8.Controls.Add(Me.btn_Edit)
        Me.Panel8.Controls.Add(Me.btn_Clear)
        Me.Panel8.Controls.Add(Me.pnl_ItemControl)
        Me.Panel8.Controls.Add(Me.btn_Query)
        Me.Panel8.Controls.Add(Me.txt_Info)
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Controls.Add(Me.dgv_MainBtn)
        Me.Panel8.Controls.Add(Me.lbl_PrdName)
        Me.Panel8.Controls.Add(Me.lbl_PrdID)
        Me.Panel8.Controls.Add(Me.Label4)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Controls.Add(Me.Label2)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Location = New System.Drawing.Point(619, 29)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(357, 686)
        Me.Panel8.TabIndex = 229
        '
        'txt_CurQty
        '
        Me.txt_CurQty.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_CurQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_CurQty.Location = New System.Drawing.Point(178, 219)
        Me.txt_CurQty.Name = "txt_CurQty"
        Me.txt_CurQty.Size = New System.Drawing.Size(100, 43)
        Me.txt_CurQty.TabIndex = 1
        '
        'txt_SafeQty
        '
        Me.txt_SafeQty.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_SafeQty.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txt_SafeQty.Location = New System.Drawing.Point(178, 168)
        Me.txt_SafeQty.Name = "txt_SafeQty"
        Me.txt_SafeQty.Size = New System.Drawing.Size(100, 43)
        Me.txt_SafeQty.TabIndex = 0
        '
        'btn_Edit
        '
        Me.btn_Edit.AutoSize = True
        Me.btn_Edit.BackColor = System.Drawing.Color.White
        Me.btn_Edit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Edit.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Edit.Image = CType(resources.GetObject("btn_Edit.Image"), System.Drawing.Image)
        Me.btn_Edit.Location = New System.Drawing.Point(178, 266)
        Me.btn_Edit.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Edit.Name = "btn_Edit"
        Me.btn_Edit.Size = New System.Drawing.Size(122, 43)
        Me.btn_Edit.TabIndex = 2
        Me.btn_Edit.UseVisualStyleBackColor = False
        '
        'btn_Clear
        '
        Me.btn_Clear.AutoSize = True
        Me.btn_Clear.BackColor = System.Drawing.Color.White
        Me.btn_Clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Clear.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Clear.Image = CType(resources.GetObject("btn_Clear.Image"), System.Drawing.Image)
        Me.btn_Clear.Location = New System.Drawing.Point(222, 365)
        Me.btn_Clear.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(122, 43)
        Me.btn_Clear.TabIndex = 5
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'pnl_ItemControl
        '
        Me.pnl_ItemControl.BackColor = System.Drawing.Color.Transparent
        Me.pnl_ItemControl.Controls.Add(Me.btn_bye)
        Me.pnl_ItemControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_ItemControl.Location = New System.Drawing.Point(0, 643)
        Me.pnl_ItemControl.Name = "pnl_ItemControl"
        Me.pnl_ItemControl.Size = New System.Drawing.Size(357, 43)
        Me.pnl_ItemControl.TabIndex = 240
        '
        'btn_bye
        '
        Me.btn_bye.AutoSize = True
        Me.btn_bye.BackColor = System.Drawing.Color.White
        Me.btn_bye.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_bye.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_bye.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_bye.Image = CType(resources.GetObject("btn_bye.Image"), System.Drawing.Image)
        Me.btn_bye.Location = New System.Drawing.Point(235, 0)
        Me.btn_bye.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_bye.Name = "btn_bye"
        Me.btn_bye.Size = New System.Drawing.Size(122, 43)
        Me.btn_bye.TabIndex = 7
        Me.btn_bye.UseVisualStyleBackColor = False
        '
        'btn_Query
        '
        Me.btn_Query.AutoSize = True
        Me.btn_Query.BackColor = System.Drawing.Color.White
        Me.btn_Query.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Query.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Query.Image = CType(resources.GetObject("btn_Query.Image"), System.Drawing.Image)
        Me.btn_Query.Location = New System.Drawing.Point(222, 418)
        Me.btn_Query.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Query.Name = "btn_Query"
        Me.btn_Query.Size = New System.Drawing.Size(122, 43)
        Me.btn_Query.TabIndex = 6
        Me.btn_Query.UseVisualStyleBackColor = False
        '
        'txt_Info
        '
        Me.txt_Info.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.txt_Info.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_Info.ForeColor = System.Drawing.SystemColors.Window
        Me.txt_Info.Location = New System.Drawing.Point(6, 317)
        Me.txt_Info.Name = "txt_Info"
        Me.txt_Info.Size = New System.Drawing.Size(338, 43)
        Me.txt_Info.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 223)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(169, 37)
        Me.Label1.TabIndex = 236
        Me.Label1.Text = "目前庫存量"
        '
        'dgv_MainBtn
        '
        Me.dgv_MainBtn.AllowUserToAddRows = False
        Me.dgv_MainBtn.AllowUserToDeleteRows = False
        Me.dgv_MainBtn.AllowUserToResizeColumns = False
        Me.dgv_MainBtn.AllowUserToResizeRows = False
        Me.dgv_MainBtn.BackgroundColor = System.Drawing.Color.White
        Me.dgv_MainBtn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_MainBtn.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainBtn.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_MainBtn.ColumnHeadersHeight = 80
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainBtn.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_MainBtn.Location = New System.Drawing.Point(6, 363)
        Me.dgv_MainBtn.MultiSelect = False
        Me.dgv_MainBtn.Name = "dgv_MainBtn"
        Me.dgv_MainBtn.ReadOnly = True
        Me.dgv_MainBtn.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.dgv_MainBtn.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_MainBtn.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_MainBtn.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_MainBtn.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainBtn.RowTemplate.DividerHeight = 2
        Me.dgv_MainBtn.RowTemplate.Height = 30
        Me.dgv_MainBtn.RowTemplate.ReadOnly = True
        Me.dgv_MainBtn.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_MainBtn.Size = New System.Drawing.Size(210, 216)
        Me.dgv_MainBtn.TabIndex = 4
        '
        'lbl_PrdName
        '
        Me.lbl_PrdName.AutoSize = True
        Me.lbl_PrdName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PrdName.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_PrdName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_PrdName.Location = New System.Drawing.Point(173, 119)
        Me.lbl_PrdName.Name = "lbl_PrdName"
        Me.lbl_PrdName.Size = New System.Drawing.Size(34, 37)
        Me.lbl_PrdName.TabIndex = 233
        Me.lbl_PrdName.Text = "2"
        '
        'lbl_PrdID
        '
        Me.lbl_PrdID.AutoSize = True
        Me.lbl_PrdID.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PrdID.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_PrdID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_PrdID.Location = New System.Drawing.Point(173, 67)
        Me.lbl_PrdID.Name = "lbl_PrdID"
        Me.lbl_PrdID.Size = New System.Drawing.Size(34, 37)
        Me.lbl_PrdID.TabIndex = 232
        Me.lbl_PrdID.Text = "1"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(3, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(169, 37)
        Me.Label4.TabIndex = 231
        Me.Label4.Text = "安全庫存量"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 37)
        Me.Label3.TabIndex = 230
        Me.Label3.Text = "產品名稱"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(3, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 37)
        Me.Label2.TabIndex = 229
        Me.Label2.Text = "產品編號"
        '
        'fm_34_001_StoreControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_34_001_StoreControl"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grd_View1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.btn_PrdStoreList_Prev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_PrdStoreList_Next, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.pnl_ItemControl.ResumeLayout(False)
        Me.pnl_ItemControl.PerformLayout()
        CType(Me.dgv_MainBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_View1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btn_PrdStoreList_Prev As System.Windows.Forms.PictureBox
    Friend WithEvents btn_PrdStoreList_Next As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents chk_Lower As System.Windows.Forms.CheckBox
    Friend WithEvents PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUR_QTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SAFE_QTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents pnl_ItemControl As System.Windows.Forms.Panel
    Friend WithEvents btn_bye As System.Windows.Forms.Button
    Friend WithEvents btn_Query As System.Windows.Forms.Button
    Friend WithEvents txt_Info As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgv_MainBtn As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_PrdName As System.Windows.Forms.Label
    Friend WithEvents lbl_PrdID As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents txt_CurQty As System.Windows.Forms.TextBox
    Friend WithEvents txt_SafeQty As System.Windows.Forms.TextBox
    Friend WithEvents btn_Edit As System.Windows.Forms.Button
End Class
