<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_41_001_ExportDataBase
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_41_001_ExportDataBase))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btn_OK = New System.Windows.Forms.Button
        Me.btn_End = New System.Windows.Forms.Button
        Me.pnl_Main = New System.Windows.Forms.Panel
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.gpb_TableName = New System.Windows.Forms.GroupBox
        Me.pnl_TrkMasList = New System.Windows.Forms.Panel
        Me.dgv_TableList = New System.Windows.Forms.DataGridView
        Me.Check = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHECK_FLAG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TABLE_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnl_TrkMasControl = New System.Windows.Forms.Panel
        Me.btn_Down = New System.Windows.Forms.Button
        Me.btn_Up = New System.Windows.Forms.Button
        Me.pnl_Control1 = New System.Windows.Forms.Panel
        Me.pnl_Up = New System.Windows.Forms.Panel
        Me.rob_ChoiceTable = New System.Windows.Forms.RadioButton
        Me.rob_AllData = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_End2 = New System.Windows.Forms.Button
        Me.btn_OK2 = New System.Windows.Forms.Button
        Me.lbl_Show1 = New System.Windows.Forms.Label
        Me.txt_RetainTime = New System.Windows.Forms.TextBox
        Me.cmb_Backup_Min = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmb_Backup_Hour = New System.Windows.Forms.ComboBox
        Me.lbl_Backup_Time = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.img_RadioBtn = New System.Windows.Forms.ImageList(Me.components)
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox
        Me.pnl_Main.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gpb_TableName.SuspendLayout()
        Me.pnl_TrkMasList.SuspendLayout()
        CType(Me.dgv_TableList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_TrkMasControl.SuspendLayout()
        Me.pnl_Control1.SuspendLayout()
        Me.pnl_Up.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1016, 34)
        Me.Panel3.TabIndex = 229
        '
        'btn_OK
        '
        Me.btn_OK.AutoSize = True
        Me.btn_OK.BackColor = System.Drawing.Color.White
        Me.btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_OK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_OK.Image = CType(resources.GetObject("btn_OK.Image"), System.Drawing.Image)
        Me.btn_OK.Location = New System.Drawing.Point(0, 0)
        Me.btn_OK.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(122, 43)
        Me.btn_OK.TabIndex = 69
        Me.btn_OK.UseVisualStyleBackColor = False
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.Transparent
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(798, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.TabControl1)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(42, 34)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(932, 677)
        Me.pnl_Main.TabIndex = 233
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(932, 677)
        Me.TabControl1.TabIndex = 235
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.Controls.Add(Me.gpb_TableName)
        Me.TabPage1.Controls.Add(Me.pnl_Control1)
        Me.TabPage1.Controls.Add(Me.pnl_Up)
        Me.TabPage1.Location = New System.Drawing.Point(4, 35)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(924, 638)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "手動備份"
        '
        'gpb_TableName
        '
        Me.gpb_TableName.BackColor = System.Drawing.Color.Transparent
        Me.gpb_TableName.Controls.Add(Me.pnl_TrkMasList)
        Me.gpb_TableName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_TableName.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_TableName.ForeColor = System.Drawing.Color.Blue
        Me.gpb_TableName.Location = New System.Drawing.Point(0, 50)
        Me.gpb_TableName.Name = "gpb_TableName"
        Me.gpb_TableName.Size = New System.Drawing.Size(924, 541)
        Me.gpb_TableName.TabIndex = 107
        Me.gpb_TableName.TabStop = False
        Me.gpb_TableName.Text = "選擇匯出表"
        Me.gpb_TableName.Visible = False
        '
        'pnl_TrkMasList
        '
        Me.pnl_TrkMasList.Controls.Add(Me.dgv_TableList)
        Me.pnl_TrkMasList.Controls.Add(Me.pnl_TrkMasControl)
        Me.pnl_TrkMasList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_TrkMasList.Location = New System.Drawing.Point(3, 29)
        Me.pnl_TrkMasList.Margin = New System.Windows.Forms.Padding(5)
        Me.pnl_TrkMasList.Name = "pnl_TrkMasList"
        Me.pnl_TrkMasList.Size = New System.Drawing.Size(918, 509)
        Me.pnl_TrkMasList.TabIndex = 0
        '
        'dgv_TableList
        '
        Me.dgv_TableList.AllowUserToAddRows = False
        Me.dgv_TableList.AllowUserToDeleteRows = False
        Me.dgv_TableList.AllowUserToResizeColumns = False
        Me.dgv_TableList.AllowUserToResizeRows = False
        Me.dgv_TableList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv_TableList.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgv_TableList.ColumnHeadersHeight = 30
        Me.dgv_TableList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_TableList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Check, Me.CHECK_FLAG, Me.TABLE_NAME})
        Me.dgv_TableList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_TableList.Location = New System.Drawing.Point(0, 0)
        Me.dgv_TableList.Name = "dgv_TableList"
        Me.dgv_TableList.ReadOnly = True
        Me.dgv_TableList.RowHeadersVisible = False
        Me.dgv_TableList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.dgv_TableList.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_TableList.RowTemplate.Height = 24
        Me.dgv_TableList.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_TableList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_TableList.Size = New System.Drawing.Size(855, 509)
        Me.dgv_TableList.TabIndex = 1
        '
        'Check
        '
        Me.Check.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Check.DataPropertyName = "CHECK"
        Me.Check.HeaderText = ""
        Me.Check.Name = "Check"
        Me.Check.ReadOnly = True
        Me.Check.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Check.Width = 24
        '
        'CHECK_FLAG
        '
        Me.CHECK_FLAG.DataPropertyName = "CHECK_FLAG"
        Me.CHECK_FLAG.HeaderText = "CHECK_FLAG"
        Me.CHECK_FLAG.Name = "CHECK_FLAG"
        Me.CHECK_FLAG.ReadOnly = True
        Me.CHECK_FLAG.Visible = False
        Me.CHECK_FLAG.Width = 104
        '
        'TABLE_NAME
        '
        Me.TABLE_NAME.DataPropertyName = "TABLE_NAME"
        Me.TABLE_NAME.HeaderText = "資料表名稱"
        Me.TABLE_NAME.Name = "TABLE_NAME"
        Me.TABLE_NAME.ReadOnly = True
        Me.TABLE_NAME.Width = 130
        '
        'pnl_TrkMasControl
        '
        Me.pnl_TrkMasControl.Controls.Add(Me.btn_Down)
        Me.pnl_TrkMasControl.Controls.Add(Me.btn_Up)
        Me.pnl_TrkMasControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_TrkMasControl.Location = New System.Drawing.Point(855, 0)
        Me.pnl_TrkMasControl.Name = "pnl_TrkMasControl"
        Me.pnl_TrkMasControl.Size = New System.Drawing.Size(63, 509)
        Me.pnl_TrkMasControl.TabIndex = 3
        '
        'btn_Down
        '
        Me.btn_Down.BackgroundImage = CType(resources.GetObject("btn_Down.BackgroundImage"), System.Drawing.Image)
        Me.btn_Down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Down.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Down.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Down.Location = New System.Drawing.Point(0, 446)
        Me.btn_Down.Name = "btn_Down"
        Me.btn_Down.Size = New System.Drawing.Size(63, 63)
        Me.btn_Down.TabIndex = 16
        Me.btn_Down.UseVisualStyleBackColor = True
        '
        'btn_Up
        '
        Me.btn_Up.BackgroundImage = CType(resources.GetObject("btn_Up.BackgroundImage"), System.Drawing.Image)
        Me.btn_Up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Up.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Up.Location = New System.Drawing.Point(0, 0)
        Me.btn_Up.Name = "btn_Up"
        Me.btn_Up.Size = New System.Drawing.Size(63, 63)
        Me.btn_Up.TabIndex = 9
        Me.btn_Up.UseVisualStyleBackColor = True
        '
        'pnl_Control1
        '
        Me.pnl_Control1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Control1.Controls.Add(Me.btn_End)
        Me.pnl_Control1.Controls.Add(Me.btn_OK)
        Me.pnl_Control1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Control1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pnl_Control1.Location = New System.Drawing.Point(0, 591)
        Me.pnl_Control1.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_Control1.Name = "pnl_Control1"
        Me.pnl_Control1.Size = New System.Drawing.Size(924, 47)
        Me.pnl_Control1.TabIndex = 235
        '
        'pnl_Up
        '
        Me.pnl_Up.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Up.Controls.Add(Me.rob_ChoiceTable)
        Me.pnl_Up.Controls.Add(Me.rob_AllData)
        Me.pnl_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Up.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Up.Name = "pnl_Up"
        Me.pnl_Up.Size = New System.Drawing.Size(924, 50)
        Me.pnl_Up.TabIndex = 234
        '
        'rob_ChoiceTable
        '
        Me.rob_ChoiceTable.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_ChoiceTable.AutoSize = True
        Me.rob_ChoiceTable.BackgroundImage = CType(resources.GetObject("rob_ChoiceTable.BackgroundImage"), System.Drawing.Image)
        Me.rob_ChoiceTable.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rob_ChoiceTable.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_ChoiceTable.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rob_ChoiceTable.Location = New System.Drawing.Point(132, 0)
        Me.rob_ChoiceTable.Name = "rob_ChoiceTable"
        Me.rob_ChoiceTable.Size = New System.Drawing.Size(132, 50)
        Me.rob_ChoiceTable.TabIndex = 1
        Me.rob_ChoiceTable.Text = "資料庫表格挑選"
        Me.rob_ChoiceTable.UseVisualStyleBackColor = True
        '
        'rob_AllData
        '
        Me.rob_AllData.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_AllData.AutoSize = True
        Me.rob_AllData.BackgroundImage = CType(resources.GetObject("rob_AllData.BackgroundImage"), System.Drawing.Image)
        Me.rob_AllData.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rob_AllData.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_AllData.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rob_AllData.Location = New System.Drawing.Point(0, 0)
        Me.rob_AllData.Name = "rob_AllData"
        Me.rob_AllData.Size = New System.Drawing.Size(132, 50)
        Me.rob_AllData.TabIndex = 0
        Me.rob_AllData.Text = "所有資料庫表格"
        Me.rob_AllData.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.lbl_Show1)
        Me.TabPage2.Controls.Add(Me.txt_RetainTime)
        Me.TabPage2.Controls.Add(Me.cmb_Backup_Min)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.cmb_Backup_Hour)
        Me.TabPage2.Controls.Add(Me.lbl_Backup_Time)
        Me.TabPage2.Location = New System.Drawing.Point(4, 35)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(924, 638)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "每日備份時間設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.pbx_Keyboard)
        Me.Panel1.Controls.Add(Me.btn_End2)
        Me.Panel1.Controls.Add(Me.btn_OK2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 591)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(924, 47)
        Me.Panel1.TabIndex = 236
        '
        'btn_End2
        '
        Me.btn_End2.AutoSize = True
        Me.btn_End2.BackColor = System.Drawing.Color.Transparent
        Me.btn_End2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End2.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End2.Image = CType(resources.GetObject("btn_End2.Image"), System.Drawing.Image)
        Me.btn_End2.Location = New System.Drawing.Point(798, 0)
        Me.btn_End2.Margin = New System.Windows.Forms.Padding(0)
        Me.btn_End2.Name = "btn_End2"
        Me.btn_End2.Size = New System.Drawing.Size(122, 43)
        Me.btn_End2.TabIndex = 68
        Me.btn_End2.UseVisualStyleBackColor = False
        '
        'btn_OK2
        '
        Me.btn_OK2.AutoSize = True
        Me.btn_OK2.BackColor = System.Drawing.Color.White
        Me.btn_OK2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK2.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_OK2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_OK2.Image = CType(resources.GetObject("btn_OK2.Image"), System.Drawing.Image)
        Me.btn_OK2.Location = New System.Drawing.Point(0, 0)
        Me.btn_OK2.Margin = New System.Windows.Forms.Padding(0)
        Me.btn_OK2.Name = "btn_OK2"
        Me.btn_OK2.Size = New System.Drawing.Size(122, 43)
        Me.btn_OK2.TabIndex = 69
        Me.btn_OK2.UseVisualStyleBackColor = False
        '
        'lbl_Show1
        '
        Me.lbl_Show1.AutoSize = True
        Me.lbl_Show1.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Show1.Location = New System.Drawing.Point(102, 244)
        Me.lbl_Show1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl_Show1.Name = "lbl_Show1"
        Me.lbl_Show1.Size = New System.Drawing.Size(254, 31)
        Me.lbl_Show1.TabIndex = 151
        Me.lbl_Show1.Text = "每日備份檔保留天數："
        '
        'txt_RetainTime
        '
        Me.txt_RetainTime.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_RetainTime.Location = New System.Drawing.Point(358, 244)
        Me.txt_RetainTime.Margin = New System.Windows.Forms.Padding(5)
        Me.txt_RetainTime.MaxLength = 2
        Me.txt_RetainTime.Name = "txt_RetainTime"
        Me.txt_RetainTime.Size = New System.Drawing.Size(110, 35)
        Me.txt_RetainTime.TabIndex = 150
        Me.txt_RetainTime.Text = "3"
        Me.txt_RetainTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmb_Backup_Min
        '
        Me.cmb_Backup_Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Backup_Min.FormattingEnabled = True
        Me.cmb_Backup_Min.Location = New System.Drawing.Point(407, 155)
        Me.cmb_Backup_Min.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Backup_Min.Name = "cmb_Backup_Min"
        Me.cmb_Backup_Min.Size = New System.Drawing.Size(77, 34)
        Me.cmb_Backup_Min.TabIndex = 27
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(380, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 31)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = ":"
        '
        'cmb_Backup_Hour
        '
        Me.cmb_Backup_Hour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Backup_Hour.FormattingEnabled = True
        Me.cmb_Backup_Hour.Location = New System.Drawing.Point(290, 155)
        Me.cmb_Backup_Hour.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Backup_Hour.Name = "cmb_Backup_Hour"
        Me.cmb_Backup_Hour.Size = New System.Drawing.Size(77, 34)
        Me.cmb_Backup_Hour.TabIndex = 25
        '
        'lbl_Backup_Time
        '
        Me.lbl_Backup_Time.AutoSize = True
        Me.lbl_Backup_Time.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Backup_Time.CausesValidation = False
        Me.lbl_Backup_Time.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Backup_Time.Location = New System.Drawing.Point(102, 155)
        Me.lbl_Backup_Time.Name = "lbl_Backup_Time"
        Me.lbl_Backup_Time.Size = New System.Drawing.Size(182, 31)
        Me.lbl_Backup_Time.TabIndex = 24
        Me.lbl_Backup_Time.Text = "備份執行時間："
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(42, 711)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(932, 49)
        Me.Panel4.TabIndex = 232
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(974, 34)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(42, 726)
        Me.Panel6.TabIndex = 231
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 34)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(42, 726)
        Me.Panel5.TabIndex = 230
        '
        'img_RadioBtn
        '
        Me.img_RadioBtn.ImageStream = CType(resources.GetObject("img_RadioBtn.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img_RadioBtn.TransparentColor = System.Drawing.Color.Transparent
        Me.img_RadioBtn.Images.SetKeyName(0, "button_120_60.gif")
        Me.img_RadioBtn.Images.SetKeyName(1, "鍵盤87x50(淺紫).gif")
        Me.img_RadioBtn.Images.SetKeyName(2, "Error.png")
        Me.img_RadioBtn.Images.SetKeyName(3, "Tips.png")
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(747, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(51, 43)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 70
        Me.pbx_Keyboard.TabStop = False
        '
        'fm_41_001_ExportDataBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_41_001_ExportDataBase"
        Me.ShowIcon = False
        Me.pnl_Main.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.gpb_TableName.ResumeLayout(False)
        Me.pnl_TrkMasList.ResumeLayout(False)
        CType(Me.dgv_TableList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_TrkMasControl.ResumeLayout(False)
        Me.pnl_Control1.ResumeLayout(False)
        Me.pnl_Control1.PerformLayout()
        Me.pnl_Up.ResumeLayout(False)
        Me.pnl_Up.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents gpb_TableName As System.Windows.Forms.GroupBox
    Friend WithEvents pnl_TrkMasList As System.Windows.Forms.Panel
    Friend WithEvents dgv_TableList As System.Windows.Forms.DataGridView
    Friend WithEvents pnl_TrkMasControl As System.Windows.Forms.Panel
    Friend WithEvents btn_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Up As System.Windows.Forms.Button
    Friend WithEvents pnl_Up As System.Windows.Forms.Panel
    Friend WithEvents rob_ChoiceTable As System.Windows.Forms.RadioButton
    Friend WithEvents rob_AllData As System.Windows.Forms.RadioButton
    Friend WithEvents img_RadioBtn As System.Windows.Forms.ImageList
    Friend WithEvents Check As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHECK_FLAG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLE_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents pnl_Control1 As System.Windows.Forms.Panel
    Friend WithEvents cmb_Backup_Min As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb_Backup_Hour As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_Backup_Time As System.Windows.Forms.Label
    Friend WithEvents lbl_Show1 As System.Windows.Forms.Label
    Friend WithEvents txt_RetainTime As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_End2 As System.Windows.Forms.Button
    Friend WithEvents btn_OK2 As System.Windows.Forms.Button
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
End Class
