Partial Class fm_TrueKeyboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_TrueKeyboard))
        Me.pnl_Line2 = New System.Windows.Forms.Panel
        Me.lbl_LSlope = New System.Windows.Forms.Label
        Me.lbl_RBrackets = New System.Windows.Forms.Label
        Me.lbl_LBrackets = New System.Windows.Forms.Label
        Me.lbl_P = New System.Windows.Forms.Label
        Me.lbl_O = New System.Windows.Forms.Label
        Me.lbl_I = New System.Windows.Forms.Label
        Me.lbl_U = New System.Windows.Forms.Label
        Me.lbl_Y = New System.Windows.Forms.Label
        Me.lbl_T = New System.Windows.Forms.Label
        Me.lbl_R = New System.Windows.Forms.Label
        Me.lbl_E = New System.Windows.Forms.Label
        Me.lbl_W = New System.Windows.Forms.Label
        Me.lbl_Q = New System.Windows.Forms.Label
        Me.lbl_SS = New System.Windows.Forms.Label
        Me.pnl_Line3 = New System.Windows.Forms.Panel
        Me.lbl_Enter = New System.Windows.Forms.Label
        Me.lbl_Quotes = New System.Windows.Forms.Label
        Me.lbl_Semicolon = New System.Windows.Forms.Label
        Me.lbl_L = New System.Windows.Forms.Label
        Me.lbl_K = New System.Windows.Forms.Label
        Me.lbl_J = New System.Windows.Forms.Label
        Me.lbl_H = New System.Windows.Forms.Label
        Me.lbl_G = New System.Windows.Forms.Label
        Me.lbl_F = New System.Windows.Forms.Label
        Me.lbl_D = New System.Windows.Forms.Label
        Me.lbl_S = New System.Windows.Forms.Label
        Me.lbl_A = New System.Windows.Forms.Label
        Me.Button39 = New System.Windows.Forms.Label
        Me.pnl_Line4 = New System.Windows.Forms.Panel
        Me.lbl_Hide = New System.Windows.Forms.Label
        Me.lbl_RSlope = New System.Windows.Forms.Label
        Me.lbl_Point = New System.Windows.Forms.Label
        Me.lbl_Comma = New System.Windows.Forms.Label
        Me.lbl_M = New System.Windows.Forms.Label
        Me.lbl_N = New System.Windows.Forms.Label
        Me.lbl_B = New System.Windows.Forms.Label
        Me.lbl_V = New System.Windows.Forms.Label
        Me.lbl_C = New System.Windows.Forms.Label
        Me.lbl_X = New System.Windows.Forms.Label
        Me.lbl_Z = New System.Windows.Forms.Label
        Me.lbl_SW = New System.Windows.Forms.Label
        Me.pnl_Line5 = New System.Windows.Forms.Panel
        Me.lbl_SP = New System.Windows.Forms.Label
        Me.lbl_UP = New System.Windows.Forms.Label
        Me.lbl_DOWN = New System.Windows.Forms.Label
        Me.lbl_LEFT = New System.Windows.Forms.Label
        Me.lbl_RIGHT = New System.Windows.Forms.Label
        Me.btn_Move2 = New System.Windows.Forms.Button
        Me.btn_Move1 = New System.Windows.Forms.Button
        Me.pnl_Line1 = New System.Windows.Forms.Panel
        Me.lbl_BackSp = New System.Windows.Forms.Label
        Me.lbl_Amount = New System.Windows.Forms.Label
        Me.lbl_Diff = New System.Windows.Forms.Label
        Me.lbl_0 = New System.Windows.Forms.Label
        Me.lbl_9 = New System.Windows.Forms.Label
        Me.lbl_8 = New System.Windows.Forms.Label
        Me.lbl_7 = New System.Windows.Forms.Label
        Me.lbl_6 = New System.Windows.Forms.Label
        Me.lbl_5 = New System.Windows.Forms.Label
        Me.lbl_4 = New System.Windows.Forms.Label
        Me.lbl_3 = New System.Windows.Forms.Label
        Me.lbl_2 = New System.Windows.Forms.Label
        Me.lbl_1 = New System.Windows.Forms.Label
        Me.lbl_Dot = New System.Windows.Forms.Label
        Me.lbl_Move_purpole = New System.Windows.Forms.Label
        Me.lbl_CLpurple = New System.Windows.Forms.Label
        Me.lbl_purple = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.lbl_SSpurple = New System.Windows.Forms.Label
        Me.pnl_Line2.SuspendLayout()
        Me.pnl_Line3.SuspendLayout()
        Me.pnl_Line4.SuspendLayout()
        Me.pnl_Line5.SuspendLayout()
        Me.pnl_Line1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_Line2
        '
        Me.pnl_Line2.Controls.Add(Me.lbl_LSlope)
        Me.pnl_Line2.Controls.Add(Me.lbl_RBrackets)
        Me.pnl_Line2.Controls.Add(Me.lbl_LBrackets)
        Me.pnl_Line2.Controls.Add(Me.lbl_P)
        Me.pnl_Line2.Controls.Add(Me.lbl_O)
        Me.pnl_Line2.Controls.Add(Me.lbl_I)
        Me.pnl_Line2.Controls.Add(Me.lbl_U)
        Me.pnl_Line2.Controls.Add(Me.lbl_Y)
        Me.pnl_Line2.Controls.Add(Me.lbl_T)
        Me.pnl_Line2.Controls.Add(Me.lbl_R)
        Me.pnl_Line2.Controls.Add(Me.lbl_E)
        Me.pnl_Line2.Controls.Add(Me.lbl_W)
        Me.pnl_Line2.Controls.Add(Me.lbl_Q)
        Me.pnl_Line2.Controls.Add(Me.lbl_SS)
        Me.pnl_Line2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Line2.Location = New System.Drawing.Point(0, 50)
        Me.pnl_Line2.Name = "pnl_Line2"
        Me.pnl_Line2.Size = New System.Drawing.Size(734, 50)
        Me.pnl_Line2.TabIndex = 1
        '
        'lbl_LSlope
        '
        Me.lbl_LSlope.BackColor = System.Drawing.Color.Transparent
        Me.lbl_LSlope.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_LSlope.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_LSlope.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_LSlope.Image = CType(resources.GetObject("lbl_LSlope.Image"), System.Drawing.Image)
        Me.lbl_LSlope.Location = New System.Drawing.Point(683, 0)
        Me.lbl_LSlope.Name = "lbl_LSlope"
        Me.lbl_LSlope.Size = New System.Drawing.Size(51, 50)
        Me.lbl_LSlope.TabIndex = 65
        Me.lbl_LSlope.Text = "\"
        Me.lbl_LSlope.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_RBrackets
        '
        Me.lbl_RBrackets.BackColor = System.Drawing.Color.Transparent
        Me.lbl_RBrackets.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_RBrackets.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_RBrackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_RBrackets.Image = CType(resources.GetObject("lbl_RBrackets.Image"), System.Drawing.Image)
        Me.lbl_RBrackets.Location = New System.Drawing.Point(632, 0)
        Me.lbl_RBrackets.Name = "lbl_RBrackets"
        Me.lbl_RBrackets.Size = New System.Drawing.Size(51, 50)
        Me.lbl_RBrackets.TabIndex = 64
        Me.lbl_RBrackets.Text = "]"
        Me.lbl_RBrackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_LBrackets
        '
        Me.lbl_LBrackets.BackColor = System.Drawing.Color.Transparent
        Me.lbl_LBrackets.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_LBrackets.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_LBrackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_LBrackets.Image = CType(resources.GetObject("lbl_LBrackets.Image"), System.Drawing.Image)
        Me.lbl_LBrackets.Location = New System.Drawing.Point(581, 0)
        Me.lbl_LBrackets.Name = "lbl_LBrackets"
        Me.lbl_LBrackets.Size = New System.Drawing.Size(51, 50)
        Me.lbl_LBrackets.TabIndex = 63
        Me.lbl_LBrackets.Text = "["
        Me.lbl_LBrackets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_P
        '
        Me.lbl_P.BackColor = System.Drawing.Color.Transparent
        Me.lbl_P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_P.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_P.Image = CType(resources.GetObject("lbl_P.Image"), System.Drawing.Image)
        Me.lbl_P.Location = New System.Drawing.Point(530, 0)
        Me.lbl_P.Name = "lbl_P"
        Me.lbl_P.Size = New System.Drawing.Size(51, 50)
        Me.lbl_P.TabIndex = 62
        Me.lbl_P.Text = "p"
        Me.lbl_P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_O
        '
        Me.lbl_O.BackColor = System.Drawing.Color.Transparent
        Me.lbl_O.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_O.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_O.Image = CType(resources.GetObject("lbl_O.Image"), System.Drawing.Image)
        Me.lbl_O.Location = New System.Drawing.Point(479, 0)
        Me.lbl_O.Name = "lbl_O"
        Me.lbl_O.Size = New System.Drawing.Size(51, 50)
        Me.lbl_O.TabIndex = 61
        Me.lbl_O.Text = "o"
        Me.lbl_O.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_I
        '
        Me.lbl_I.BackColor = System.Drawing.Color.Transparent
        Me.lbl_I.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_I.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_I.Image = CType(resources.GetObject("lbl_I.Image"), System.Drawing.Image)
        Me.lbl_I.Location = New System.Drawing.Point(428, 0)
        Me.lbl_I.Name = "lbl_I"
        Me.lbl_I.Size = New System.Drawing.Size(51, 50)
        Me.lbl_I.TabIndex = 60
        Me.lbl_I.Text = "i"
        Me.lbl_I.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_U
        '
        Me.lbl_U.BackColor = System.Drawing.Color.Transparent
        Me.lbl_U.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_U.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_U.Image = CType(resources.GetObject("lbl_U.Image"), System.Drawing.Image)
        Me.lbl_U.Location = New System.Drawing.Point(377, 0)
        Me.lbl_U.Name = "lbl_U"
        Me.lbl_U.Size = New System.Drawing.Size(51, 50)
        Me.lbl_U.TabIndex = 59
        Me.lbl_U.Text = "u"
        Me.lbl_U.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Y
        '
        Me.lbl_Y.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Y.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Y.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Y.Image = CType(resources.GetObject("lbl_Y.Image"), System.Drawing.Image)
        Me.lbl_Y.Location = New System.Drawing.Point(326, 0)
        Me.lbl_Y.Name = "lbl_Y"
        Me.lbl_Y.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Y.TabIndex = 58
        Me.lbl_Y.Text = "y"
        Me.lbl_Y.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_T
        '
        Me.lbl_T.BackColor = System.Drawing.Color.Transparent
        Me.lbl_T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_T.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_T.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_T.Image = CType(resources.GetObject("lbl_T.Image"), System.Drawing.Image)
        Me.lbl_T.Location = New System.Drawing.Point(275, 0)
        Me.lbl_T.Name = "lbl_T"
        Me.lbl_T.Size = New System.Drawing.Size(51, 50)
        Me.lbl_T.TabIndex = 57
        Me.lbl_T.Text = "t"
        Me.lbl_T.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_R
        '
        Me.lbl_R.BackColor = System.Drawing.Color.Transparent
        Me.lbl_R.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_R.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_R.Image = CType(resources.GetObject("lbl_R.Image"), System.Drawing.Image)
        Me.lbl_R.Location = New System.Drawing.Point(224, 0)
        Me.lbl_R.Name = "lbl_R"
        Me.lbl_R.Size = New System.Drawing.Size(51, 50)
        Me.lbl_R.TabIndex = 55
        Me.lbl_R.Text = "r"
        Me.lbl_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_E
        '
        Me.lbl_E.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_E.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_E.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_E.Image = CType(resources.GetObject("lbl_E.Image"), System.Drawing.Image)
        Me.lbl_E.Location = New System.Drawing.Point(173, 0)
        Me.lbl_E.Name = "lbl_E"
        Me.lbl_E.Size = New System.Drawing.Size(51, 50)
        Me.lbl_E.TabIndex = 54
        Me.lbl_E.Text = "e"
        Me.lbl_E.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_W
        '
        Me.lbl_W.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_W.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_W.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_W.Image = CType(resources.GetObject("lbl_W.Image"), System.Drawing.Image)
        Me.lbl_W.Location = New System.Drawing.Point(122, 0)
        Me.lbl_W.Name = "lbl_W"
        Me.lbl_W.Size = New System.Drawing.Size(51, 50)
        Me.lbl_W.TabIndex = 53
        Me.lbl_W.Text = "w"
        Me.lbl_W.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Q
        '
        Me.lbl_Q.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Q.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Q.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Q.Image = CType(resources.GetObject("lbl_Q.Image"), System.Drawing.Image)
        Me.lbl_Q.Location = New System.Drawing.Point(71, 0)
        Me.lbl_Q.Name = "lbl_Q"
        Me.lbl_Q.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Q.TabIndex = 52
        Me.lbl_Q.Text = "q"
        Me.lbl_Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_SS
        '
        Me.lbl_SS.BackColor = System.Drawing.Color.Transparent
        Me.lbl_SS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_SS.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_SS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_SS.Image = CType(resources.GetObject("lbl_SS.Image"), System.Drawing.Image)
        Me.lbl_SS.Location = New System.Drawing.Point(0, 0)
        Me.lbl_SS.Name = "lbl_SS"
        Me.lbl_SS.Size = New System.Drawing.Size(71, 50)
        Me.lbl_SS.TabIndex = 56
        Me.lbl_SS.Text = "S/S"
        Me.lbl_SS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_Line3
        '
        Me.pnl_Line3.Controls.Add(Me.lbl_Enter)
        Me.pnl_Line3.Controls.Add(Me.lbl_Quotes)
        Me.pnl_Line3.Controls.Add(Me.lbl_Semicolon)
        Me.pnl_Line3.Controls.Add(Me.lbl_L)
        Me.pnl_Line3.Controls.Add(Me.lbl_K)
        Me.pnl_Line3.Controls.Add(Me.lbl_J)
        Me.pnl_Line3.Controls.Add(Me.lbl_H)
        Me.pnl_Line3.Controls.Add(Me.lbl_G)
        Me.pnl_Line3.Controls.Add(Me.lbl_F)
        Me.pnl_Line3.Controls.Add(Me.lbl_D)
        Me.pnl_Line3.Controls.Add(Me.lbl_S)
        Me.pnl_Line3.Controls.Add(Me.lbl_A)
        Me.pnl_Line3.Controls.Add(Me.Button39)
        Me.pnl_Line3.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Line3.Location = New System.Drawing.Point(0, 100)
        Me.pnl_Line3.Name = "pnl_Line3"
        Me.pnl_Line3.Size = New System.Drawing.Size(734, 50)
        Me.pnl_Line3.TabIndex = 2
        '
        'lbl_Enter
        '
        Me.lbl_Enter.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Enter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Enter.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Enter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Enter.Image = CType(resources.GetObject("lbl_Enter.Image"), System.Drawing.Image)
        Me.lbl_Enter.Location = New System.Drawing.Point(648, 0)
        Me.lbl_Enter.Name = "lbl_Enter"
        Me.lbl_Enter.Size = New System.Drawing.Size(86, 50)
        Me.lbl_Enter.TabIndex = 65
        Me.lbl_Enter.Text = "Enter"
        Me.lbl_Enter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Quotes
        '
        Me.lbl_Quotes.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Quotes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Quotes.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Quotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Quotes.Image = CType(resources.GetObject("lbl_Quotes.Image"), System.Drawing.Image)
        Me.lbl_Quotes.Location = New System.Drawing.Point(597, 0)
        Me.lbl_Quotes.Name = "lbl_Quotes"
        Me.lbl_Quotes.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Quotes.TabIndex = 64
        Me.lbl_Quotes.Text = "'"
        Me.lbl_Quotes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Semicolon
        '
        Me.lbl_Semicolon.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Semicolon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Semicolon.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Semicolon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Semicolon.Image = CType(resources.GetObject("lbl_Semicolon.Image"), System.Drawing.Image)
        Me.lbl_Semicolon.Location = New System.Drawing.Point(546, 0)
        Me.lbl_Semicolon.Name = "lbl_Semicolon"
        Me.lbl_Semicolon.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Semicolon.TabIndex = 63
        Me.lbl_Semicolon.Text = ";"
        Me.lbl_Semicolon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_L
        '
        Me.lbl_L.BackColor = System.Drawing.Color.Transparent
        Me.lbl_L.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_L.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_L.Image = CType(resources.GetObject("lbl_L.Image"), System.Drawing.Image)
        Me.lbl_L.Location = New System.Drawing.Point(495, 0)
        Me.lbl_L.Name = "lbl_L"
        Me.lbl_L.Size = New System.Drawing.Size(51, 50)
        Me.lbl_L.TabIndex = 54
        Me.lbl_L.Text = "l"
        Me.lbl_L.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_K
        '
        Me.lbl_K.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_K.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_K.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_K.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_K.Image = CType(resources.GetObject("lbl_K.Image"), System.Drawing.Image)
        Me.lbl_K.Location = New System.Drawing.Point(444, 0)
        Me.lbl_K.Name = "lbl_K"
        Me.lbl_K.Size = New System.Drawing.Size(51, 50)
        Me.lbl_K.TabIndex = 53
        Me.lbl_K.Text = "k"
        Me.lbl_K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_J
        '
        Me.lbl_J.BackColor = System.Drawing.Color.Transparent
        Me.lbl_J.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_J.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_J.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_J.Image = CType(resources.GetObject("lbl_J.Image"), System.Drawing.Image)
        Me.lbl_J.Location = New System.Drawing.Point(393, 0)
        Me.lbl_J.Name = "lbl_J"
        Me.lbl_J.Size = New System.Drawing.Size(51, 50)
        Me.lbl_J.TabIndex = 62
        Me.lbl_J.Text = "j"
        Me.lbl_J.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_H
        '
        Me.lbl_H.BackColor = System.Drawing.Color.Transparent
        Me.lbl_H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_H.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_H.Image = CType(resources.GetObject("lbl_H.Image"), System.Drawing.Image)
        Me.lbl_H.Location = New System.Drawing.Point(342, 0)
        Me.lbl_H.Name = "lbl_H"
        Me.lbl_H.Size = New System.Drawing.Size(51, 50)
        Me.lbl_H.TabIndex = 61
        Me.lbl_H.Text = "h"
        Me.lbl_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_G
        '
        Me.lbl_G.BackColor = System.Drawing.Color.Transparent
        Me.lbl_G.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_G.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_G.Image = CType(resources.GetObject("lbl_G.Image"), System.Drawing.Image)
        Me.lbl_G.Location = New System.Drawing.Point(291, 0)
        Me.lbl_G.Name = "lbl_G"
        Me.lbl_G.Size = New System.Drawing.Size(51, 50)
        Me.lbl_G.TabIndex = 60
        Me.lbl_G.Text = "g"
        Me.lbl_G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_F
        '
        Me.lbl_F.BackColor = System.Drawing.Color.Transparent
        Me.lbl_F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_F.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_F.Image = CType(resources.GetObject("lbl_F.Image"), System.Drawing.Image)
        Me.lbl_F.Location = New System.Drawing.Point(240, 0)
        Me.lbl_F.Name = "lbl_F"
        Me.lbl_F.Size = New System.Drawing.Size(51, 50)
        Me.lbl_F.TabIndex = 59
        Me.lbl_F.Text = "f"
        Me.lbl_F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_D
        '
        Me.lbl_D.BackColor = System.Drawing.Color.Transparent
        Me.lbl_D.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_D.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_D.Image = CType(resources.GetObject("lbl_D.Image"), System.Drawing.Image)
        Me.lbl_D.Location = New System.Drawing.Point(189, 0)
        Me.lbl_D.Name = "lbl_D"
        Me.lbl_D.Size = New System.Drawing.Size(51, 50)
        Me.lbl_D.TabIndex = 58
        Me.lbl_D.Text = "d"
        Me.lbl_D.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_S
        '
        Me.lbl_S.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_S.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_S.Image = CType(resources.GetObject("lbl_S.Image"), System.Drawing.Image)
        Me.lbl_S.Location = New System.Drawing.Point(138, 0)
        Me.lbl_S.Name = "lbl_S"
        Me.lbl_S.Size = New System.Drawing.Size(51, 50)
        Me.lbl_S.TabIndex = 57
        Me.lbl_S.Text = "s"
        Me.lbl_S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_A
        '
        Me.lbl_A.BackColor = System.Drawing.Color.Transparent
        Me.lbl_A.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_A.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_A.Image = CType(resources.GetObject("lbl_A.Image"), System.Drawing.Image)
        Me.lbl_A.Location = New System.Drawing.Point(87, 0)
        Me.lbl_A.Name = "lbl_A"
        Me.lbl_A.Size = New System.Drawing.Size(51, 50)
        Me.lbl_A.TabIndex = 56
        Me.lbl_A.Text = "a"
        Me.lbl_A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Transparent
        Me.Button39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Button39.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button39.Image = CType(resources.GetObject("Button39.Image"), System.Drawing.Image)
        Me.Button39.Location = New System.Drawing.Point(0, 0)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(87, 50)
        Me.Button39.TabIndex = 55
        Me.Button39.Text = "Caps Lock"
        Me.Button39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_Line4
        '
        Me.pnl_Line4.Controls.Add(Me.lbl_Hide)
        Me.pnl_Line4.Controls.Add(Me.lbl_RSlope)
        Me.pnl_Line4.Controls.Add(Me.lbl_Point)
        Me.pnl_Line4.Controls.Add(Me.lbl_Comma)
        Me.pnl_Line4.Controls.Add(Me.lbl_M)
        Me.pnl_Line4.Controls.Add(Me.lbl_N)
        Me.pnl_Line4.Controls.Add(Me.lbl_B)
        Me.pnl_Line4.Controls.Add(Me.lbl_V)
        Me.pnl_Line4.Controls.Add(Me.lbl_C)
        Me.pnl_Line4.Controls.Add(Me.lbl_X)
        Me.pnl_Line4.Controls.Add(Me.lbl_Z)
        Me.pnl_Line4.Controls.Add(Me.lbl_SW)
        Me.pnl_Line4.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Line4.Location = New System.Drawing.Point(0, 150)
        Me.pnl_Line4.Name = "pnl_Line4"
        Me.pnl_Line4.Size = New System.Drawing.Size(734, 50)
        Me.pnl_Line4.TabIndex = 3
        '
        'lbl_Hide
        '
        Me.lbl_Hide.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Hide.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Hide.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Hide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Hide.Image = CType(resources.GetObject("lbl_Hide.Image"), System.Drawing.Image)
        Me.lbl_Hide.Location = New System.Drawing.Point(629, 0)
        Me.lbl_Hide.Name = "lbl_Hide"
        Me.lbl_Hide.Size = New System.Drawing.Size(105, 50)
        Me.lbl_Hide.TabIndex = 68
        Me.lbl_Hide.Text = "Hide"
        Me.lbl_Hide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_RSlope
        '
        Me.lbl_RSlope.BackColor = System.Drawing.Color.Transparent
        Me.lbl_RSlope.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_RSlope.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_RSlope.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_RSlope.Image = CType(resources.GetObject("lbl_RSlope.Image"), System.Drawing.Image)
        Me.lbl_RSlope.Location = New System.Drawing.Point(578, 0)
        Me.lbl_RSlope.Name = "lbl_RSlope"
        Me.lbl_RSlope.Size = New System.Drawing.Size(51, 50)
        Me.lbl_RSlope.TabIndex = 67
        Me.lbl_RSlope.Text = "/"
        Me.lbl_RSlope.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Point
        '
        Me.lbl_Point.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Point.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Point.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Point.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Point.Image = CType(resources.GetObject("lbl_Point.Image"), System.Drawing.Image)
        Me.lbl_Point.Location = New System.Drawing.Point(527, 0)
        Me.lbl_Point.Name = "lbl_Point"
        Me.lbl_Point.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Point.TabIndex = 66
        Me.lbl_Point.Text = "."
        Me.lbl_Point.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Comma
        '
        Me.lbl_Comma.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Comma.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Comma.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Comma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Comma.Image = CType(resources.GetObject("lbl_Comma.Image"), System.Drawing.Image)
        Me.lbl_Comma.Location = New System.Drawing.Point(476, 0)
        Me.lbl_Comma.Name = "lbl_Comma"
        Me.lbl_Comma.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Comma.TabIndex = 65
        Me.lbl_Comma.Text = ","
        Me.lbl_Comma.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_M
        '
        Me.lbl_M.BackColor = System.Drawing.Color.Transparent
        Me.lbl_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_M.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_M.Image = CType(resources.GetObject("lbl_M.Image"), System.Drawing.Image)
        Me.lbl_M.Location = New System.Drawing.Point(425, 0)
        Me.lbl_M.Name = "lbl_M"
        Me.lbl_M.Size = New System.Drawing.Size(51, 50)
        Me.lbl_M.TabIndex = 64
        Me.lbl_M.Text = "m"
        Me.lbl_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_N
        '
        Me.lbl_N.BackColor = System.Drawing.Color.Transparent
        Me.lbl_N.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_N.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_N.Image = CType(resources.GetObject("lbl_N.Image"), System.Drawing.Image)
        Me.lbl_N.Location = New System.Drawing.Point(374, 0)
        Me.lbl_N.Name = "lbl_N"
        Me.lbl_N.Size = New System.Drawing.Size(51, 50)
        Me.lbl_N.TabIndex = 63
        Me.lbl_N.Text = "n"
        Me.lbl_N.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_B
        '
        Me.lbl_B.BackColor = System.Drawing.Color.Transparent
        Me.lbl_B.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_B.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_B.Image = CType(resources.GetObject("lbl_B.Image"), System.Drawing.Image)
        Me.lbl_B.Location = New System.Drawing.Point(323, 0)
        Me.lbl_B.Name = "lbl_B"
        Me.lbl_B.Size = New System.Drawing.Size(51, 50)
        Me.lbl_B.TabIndex = 62
        Me.lbl_B.Text = "b"
        Me.lbl_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_V
        '
        Me.lbl_V.BackColor = System.Drawing.Color.Transparent
        Me.lbl_V.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_V.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_V.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_V.Image = CType(resources.GetObject("lbl_V.Image"), System.Drawing.Image)
        Me.lbl_V.Location = New System.Drawing.Point(272, 0)
        Me.lbl_V.Name = "lbl_V"
        Me.lbl_V.Size = New System.Drawing.Size(51, 50)
        Me.lbl_V.TabIndex = 61
        Me.lbl_V.Text = "v"
        Me.lbl_V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_C
        '
        Me.lbl_C.BackColor = System.Drawing.Color.Transparent
        Me.lbl_C.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_C.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_C.Image = CType(resources.GetObject("lbl_C.Image"), System.Drawing.Image)
        Me.lbl_C.Location = New System.Drawing.Point(221, 0)
        Me.lbl_C.Name = "lbl_C"
        Me.lbl_C.Size = New System.Drawing.Size(51, 50)
        Me.lbl_C.TabIndex = 60
        Me.lbl_C.Text = "c"
        Me.lbl_C.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_X
        '
        Me.lbl_X.BackColor = System.Drawing.Color.Transparent
        Me.lbl_X.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_X.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_X.Image = CType(resources.GetObject("lbl_X.Image"), System.Drawing.Image)
        Me.lbl_X.Location = New System.Drawing.Point(170, 0)
        Me.lbl_X.Name = "lbl_X"
        Me.lbl_X.Size = New System.Drawing.Size(51, 50)
        Me.lbl_X.TabIndex = 59
        Me.lbl_X.Text = "x"
        Me.lbl_X.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Z
        '
        Me.lbl_Z.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Z.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Z.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Z.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Z.Image = CType(resources.GetObject("lbl_Z.Image"), System.Drawing.Image)
        Me.lbl_Z.Location = New System.Drawing.Point(119, 0)
        Me.lbl_Z.Name = "lbl_Z"
        Me.lbl_Z.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Z.TabIndex = 58
        Me.lbl_Z.Text = "z"
        Me.lbl_Z.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_SW
        '
        Me.lbl_SW.BackColor = System.Drawing.Color.Transparent
        Me.lbl_SW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_SW.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_SW.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_SW.Image = CType(resources.GetObject("lbl_SW.Image"), System.Drawing.Image)
        Me.lbl_SW.Location = New System.Drawing.Point(0, 0)
        Me.lbl_SW.Name = "lbl_SW"
        Me.lbl_SW.Size = New System.Drawing.Size(119, 50)
        Me.lbl_SW.TabIndex = 57
        Me.lbl_SW.Text = "S/W"
        Me.lbl_SW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_Line5
        '
        Me.pnl_Line5.Controls.Add(Me.lbl_SP)
        Me.pnl_Line5.Controls.Add(Me.lbl_UP)
        Me.pnl_Line5.Controls.Add(Me.lbl_DOWN)
        Me.pnl_Line5.Controls.Add(Me.lbl_LEFT)
        Me.pnl_Line5.Controls.Add(Me.lbl_RIGHT)
        Me.pnl_Line5.Controls.Add(Me.btn_Move2)
        Me.pnl_Line5.Controls.Add(Me.btn_Move1)
        Me.pnl_Line5.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Line5.Location = New System.Drawing.Point(0, 200)
        Me.pnl_Line5.Name = "pnl_Line5"
        Me.pnl_Line5.Size = New System.Drawing.Size(734, 50)
        Me.pnl_Line5.TabIndex = 4
        '
        'lbl_SP
        '
        Me.lbl_SP.BackColor = System.Drawing.Color.Transparent
        Me.lbl_SP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_SP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_SP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_SP.Image = CType(resources.GetObject("lbl_SP.Image"), System.Drawing.Image)
        Me.lbl_SP.Location = New System.Drawing.Point(51, 0)
        Me.lbl_SP.Name = "lbl_SP"
        Me.lbl_SP.Size = New System.Drawing.Size(428, 50)
        Me.lbl_SP.TabIndex = 30
        Me.lbl_SP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_UP
        '
        Me.lbl_UP.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_UP.Dock = System.Windows.Forms.DockStyle.Right
        Me.lbl_UP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_UP.Image = CType(resources.GetObject("lbl_UP.Image"), System.Drawing.Image)
        Me.lbl_UP.Location = New System.Drawing.Point(479, 0)
        Me.lbl_UP.Name = "lbl_UP"
        Me.lbl_UP.Size = New System.Drawing.Size(51, 50)
        Me.lbl_UP.TabIndex = 59
        Me.lbl_UP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_DOWN
        '
        Me.lbl_DOWN.BackColor = System.Drawing.Color.Transparent
        Me.lbl_DOWN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_DOWN.Dock = System.Windows.Forms.DockStyle.Right
        Me.lbl_DOWN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_DOWN.Image = CType(resources.GetObject("lbl_DOWN.Image"), System.Drawing.Image)
        Me.lbl_DOWN.Location = New System.Drawing.Point(530, 0)
        Me.lbl_DOWN.Name = "lbl_DOWN"
        Me.lbl_DOWN.Size = New System.Drawing.Size(51, 50)
        Me.lbl_DOWN.TabIndex = 60
        Me.lbl_DOWN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_LEFT
        '
        Me.lbl_LEFT.BackColor = System.Drawing.Color.Transparent
        Me.lbl_LEFT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_LEFT.Dock = System.Windows.Forms.DockStyle.Right
        Me.lbl_LEFT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_LEFT.Image = CType(resources.GetObject("lbl_LEFT.Image"), System.Drawing.Image)
        Me.lbl_LEFT.Location = New System.Drawing.Point(581, 0)
        Me.lbl_LEFT.Name = "lbl_LEFT"
        Me.lbl_LEFT.Size = New System.Drawing.Size(51, 50)
        Me.lbl_LEFT.TabIndex = 61
        Me.lbl_LEFT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_RIGHT
        '
        Me.lbl_RIGHT.BackColor = System.Drawing.Color.Transparent
        Me.lbl_RIGHT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_RIGHT.Dock = System.Windows.Forms.DockStyle.Right
        Me.lbl_RIGHT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_RIGHT.Image = CType(resources.GetObject("lbl_RIGHT.Image"), System.Drawing.Image)
        Me.lbl_RIGHT.Location = New System.Drawing.Point(632, 0)
        Me.lbl_RIGHT.Name = "lbl_RIGHT"
        Me.lbl_RIGHT.Size = New System.Drawing.Size(51, 50)
        Me.lbl_RIGHT.TabIndex = 62
        Me.lbl_RIGHT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Move2
        '
        Me.btn_Move2.BackgroundImage = CType(resources.GetObject("btn_Move2.BackgroundImage"), System.Drawing.Image)
        Me.btn_Move2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Move2.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_Move2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Move2.Image = CType(resources.GetObject("btn_Move2.Image"), System.Drawing.Image)
        Me.btn_Move2.Location = New System.Drawing.Point(683, 0)
        Me.btn_Move2.Name = "btn_Move2"
        Me.btn_Move2.Size = New System.Drawing.Size(51, 50)
        Me.btn_Move2.TabIndex = 29
        Me.btn_Move2.Text = "Move"
        Me.btn_Move2.UseVisualStyleBackColor = True
        '
        'btn_Move1
        '
        Me.btn_Move1.BackgroundImage = CType(resources.GetObject("btn_Move1.BackgroundImage"), System.Drawing.Image)
        Me.btn_Move1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Move1.CausesValidation = False
        Me.btn_Move1.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Move1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Move1.Image = CType(resources.GetObject("btn_Move1.Image"), System.Drawing.Image)
        Me.btn_Move1.Location = New System.Drawing.Point(0, 0)
        Me.btn_Move1.Name = "btn_Move1"
        Me.btn_Move1.Size = New System.Drawing.Size(51, 50)
        Me.btn_Move1.TabIndex = 30
        Me.btn_Move1.Text = "Move"
        Me.btn_Move1.UseVisualStyleBackColor = True
        '
        'pnl_Line1
        '
        Me.pnl_Line1.Controls.Add(Me.lbl_BackSp)
        Me.pnl_Line1.Controls.Add(Me.lbl_Amount)
        Me.pnl_Line1.Controls.Add(Me.lbl_Diff)
        Me.pnl_Line1.Controls.Add(Me.lbl_0)
        Me.pnl_Line1.Controls.Add(Me.lbl_9)
        Me.pnl_Line1.Controls.Add(Me.lbl_8)
        Me.pnl_Line1.Controls.Add(Me.lbl_7)
        Me.pnl_Line1.Controls.Add(Me.lbl_6)
        Me.pnl_Line1.Controls.Add(Me.lbl_5)
        Me.pnl_Line1.Controls.Add(Me.lbl_4)
        Me.pnl_Line1.Controls.Add(Me.lbl_3)
        Me.pnl_Line1.Controls.Add(Me.lbl_2)
        Me.pnl_Line1.Controls.Add(Me.lbl_1)
        Me.pnl_Line1.Controls.Add(Me.lbl_Dot)
        Me.pnl_Line1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Line1.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Line1.Name = "pnl_Line1"
        Me.pnl_Line1.Size = New System.Drawing.Size(734, 50)
        Me.pnl_Line1.TabIndex = 0
        '
        'lbl_BackSp
        '
        Me.lbl_BackSp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_BackSp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_BackSp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_BackSp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_BackSp.Image = CType(resources.GetObject("lbl_BackSp.Image"), System.Drawing.Image)
        Me.lbl_BackSp.Location = New System.Drawing.Point(663, 0)
        Me.lbl_BackSp.Name = "lbl_BackSp"
        Me.lbl_BackSp.Size = New System.Drawing.Size(71, 50)
        Me.lbl_BackSp.TabIndex = 25
        Me.lbl_BackSp.Text = "←BKSP"
        Me.lbl_BackSp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Amount
        '
        Me.lbl_Amount.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Amount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Amount.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Amount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Amount.Image = CType(resources.GetObject("lbl_Amount.Image"), System.Drawing.Image)
        Me.lbl_Amount.Location = New System.Drawing.Point(612, 0)
        Me.lbl_Amount.Name = "lbl_Amount"
        Me.lbl_Amount.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Amount.TabIndex = 24
        Me.lbl_Amount.Text = "="
        Me.lbl_Amount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Diff
        '
        Me.lbl_Diff.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Diff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Diff.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Diff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Diff.Image = CType(resources.GetObject("lbl_Diff.Image"), System.Drawing.Image)
        Me.lbl_Diff.Location = New System.Drawing.Point(561, 0)
        Me.lbl_Diff.Name = "lbl_Diff"
        Me.lbl_Diff.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Diff.TabIndex = 21
        Me.lbl_Diff.Text = "-"
        Me.lbl_Diff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_0
        '
        Me.lbl_0.BackColor = System.Drawing.Color.Transparent
        Me.lbl_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_0.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_0.Image = CType(resources.GetObject("lbl_0.Image"), System.Drawing.Image)
        Me.lbl_0.Location = New System.Drawing.Point(510, 0)
        Me.lbl_0.Name = "lbl_0"
        Me.lbl_0.Size = New System.Drawing.Size(51, 50)
        Me.lbl_0.TabIndex = 20
        Me.lbl_0.Text = "0"
        Me.lbl_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_9
        '
        Me.lbl_9.BackColor = System.Drawing.Color.Transparent
        Me.lbl_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_9.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_9.Image = CType(resources.GetObject("lbl_9.Image"), System.Drawing.Image)
        Me.lbl_9.Location = New System.Drawing.Point(459, 0)
        Me.lbl_9.Name = "lbl_9"
        Me.lbl_9.Size = New System.Drawing.Size(51, 50)
        Me.lbl_9.TabIndex = 19
        Me.lbl_9.Text = "9"
        Me.lbl_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_8
        '
        Me.lbl_8.BackColor = System.Drawing.Color.Transparent
        Me.lbl_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_8.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_8.Image = CType(resources.GetObject("lbl_8.Image"), System.Drawing.Image)
        Me.lbl_8.Location = New System.Drawing.Point(408, 0)
        Me.lbl_8.Name = "lbl_8"
        Me.lbl_8.Size = New System.Drawing.Size(51, 50)
        Me.lbl_8.TabIndex = 18
        Me.lbl_8.Text = "8"
        Me.lbl_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_7
        '
        Me.lbl_7.BackColor = System.Drawing.Color.Transparent
        Me.lbl_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_7.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_7.Image = CType(resources.GetObject("lbl_7.Image"), System.Drawing.Image)
        Me.lbl_7.Location = New System.Drawing.Point(357, 0)
        Me.lbl_7.Name = "lbl_7"
        Me.lbl_7.Size = New System.Drawing.Size(51, 50)
        Me.lbl_7.TabIndex = 17
        Me.lbl_7.Text = "7"
        Me.lbl_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_6
        '
        Me.lbl_6.BackColor = System.Drawing.Color.Transparent
        Me.lbl_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_6.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_6.Image = CType(resources.GetObject("lbl_6.Image"), System.Drawing.Image)
        Me.lbl_6.Location = New System.Drawing.Point(306, 0)
        Me.lbl_6.Name = "lbl_6"
        Me.lbl_6.Size = New System.Drawing.Size(51, 50)
        Me.lbl_6.TabIndex = 16
        Me.lbl_6.Text = "6"
        Me.lbl_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_5
        '
        Me.lbl_5.BackColor = System.Drawing.Color.Transparent
        Me.lbl_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_5.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_5.Image = CType(resources.GetObject("lbl_5.Image"), System.Drawing.Image)
        Me.lbl_5.Location = New System.Drawing.Point(255, 0)
        Me.lbl_5.Name = "lbl_5"
        Me.lbl_5.Size = New System.Drawing.Size(51, 50)
        Me.lbl_5.TabIndex = 15
        Me.lbl_5.Text = "5"
        Me.lbl_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_4
        '
        Me.lbl_4.BackColor = System.Drawing.Color.Transparent
        Me.lbl_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_4.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_4.Image = CType(resources.GetObject("lbl_4.Image"), System.Drawing.Image)
        Me.lbl_4.Location = New System.Drawing.Point(204, 0)
        Me.lbl_4.Name = "lbl_4"
        Me.lbl_4.Size = New System.Drawing.Size(51, 50)
        Me.lbl_4.TabIndex = 14
        Me.lbl_4.Text = "4"
        Me.lbl_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_3
        '
        Me.lbl_3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_3.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_3.Image = CType(resources.GetObject("lbl_3.Image"), System.Drawing.Image)
        Me.lbl_3.Location = New System.Drawing.Point(153, 0)
        Me.lbl_3.Name = "lbl_3"
        Me.lbl_3.Size = New System.Drawing.Size(51, 50)
        Me.lbl_3.TabIndex = 13
        Me.lbl_3.Text = "3"
        Me.lbl_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_2
        '
        Me.lbl_2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_2.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_2.Image = CType(resources.GetObject("lbl_2.Image"), System.Drawing.Image)
        Me.lbl_2.Location = New System.Drawing.Point(102, 0)
        Me.lbl_2.Name = "lbl_2"
        Me.lbl_2.Size = New System.Drawing.Size(51, 50)
        Me.lbl_2.TabIndex = 12
        Me.lbl_2.Text = "2"
        Me.lbl_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_1
        '
        Me.lbl_1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_1.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_1.Image = CType(resources.GetObject("lbl_1.Image"), System.Drawing.Image)
        Me.lbl_1.Location = New System.Drawing.Point(51, 0)
        Me.lbl_1.Name = "lbl_1"
        Me.lbl_1.Size = New System.Drawing.Size(51, 50)
        Me.lbl_1.TabIndex = 11
        Me.lbl_1.Text = "1"
        Me.lbl_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Dot
        '
        Me.lbl_Dot.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Dot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Dot.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Dot.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Dot.Image = CType(resources.GetObject("lbl_Dot.Image"), System.Drawing.Image)
        Me.lbl_Dot.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Dot.Name = "lbl_Dot"
        Me.lbl_Dot.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Dot.TabIndex = 26
        Me.lbl_Dot.Text = "`"
        Me.lbl_Dot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Move_purpole
        '
        Me.lbl_Move_purpole.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Move_purpole.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Move_purpole.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Move_purpole.Image = CType(resources.GetObject("lbl_Move_purpole.Image"), System.Drawing.Image)
        Me.lbl_Move_purpole.Location = New System.Drawing.Point(414, 306)
        Me.lbl_Move_purpole.Name = "lbl_Move_purpole"
        Me.lbl_Move_purpole.Size = New System.Drawing.Size(51, 50)
        Me.lbl_Move_purpole.TabIndex = 64
        Me.lbl_Move_purpole.Text = "Move"
        Me.lbl_Move_purpole.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_CLpurple
        '
        Me.lbl_CLpurple.BackColor = System.Drawing.Color.Transparent
        Me.lbl_CLpurple.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_CLpurple.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_CLpurple.Image = CType(resources.GetObject("lbl_CLpurple.Image"), System.Drawing.Image)
        Me.lbl_CLpurple.Location = New System.Drawing.Point(321, 306)
        Me.lbl_CLpurple.Name = "lbl_CLpurple"
        Me.lbl_CLpurple.Size = New System.Drawing.Size(87, 50)
        Me.lbl_CLpurple.TabIndex = 63
        Me.lbl_CLpurple.Text = "Caps Lock"
        Me.lbl_CLpurple.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_purple
        '
        Me.lbl_purple.BackColor = System.Drawing.Color.Transparent
        Me.lbl_purple.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_purple.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_purple.Image = CType(resources.GetObject("lbl_purple.Image"), System.Drawing.Image)
        Me.lbl_purple.Location = New System.Drawing.Point(153, 306)
        Me.lbl_purple.Name = "lbl_purple"
        Me.lbl_purple.Size = New System.Drawing.Size(119, 50)
        Me.lbl_purple.TabIndex = 62
        Me.lbl_purple.Text = "S/W"
        Me.lbl_purple.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(185, 377)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(280, 20)
        Me.ComboBox1.TabIndex = 0
        '
        'lbl_SSpurple
        '
        Me.lbl_SSpurple.BackColor = System.Drawing.Color.Transparent
        Me.lbl_SSpurple.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_SSpurple.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_SSpurple.Image = CType(resources.GetObject("lbl_SSpurple.Image"), System.Drawing.Image)
        Me.lbl_SSpurple.Location = New System.Drawing.Point(490, 306)
        Me.lbl_SSpurple.Name = "lbl_SSpurple"
        Me.lbl_SSpurple.Size = New System.Drawing.Size(71, 50)
        Me.lbl_SSpurple.TabIndex = 65
        Me.lbl_SSpurple.Text = "S/S"
        Me.lbl_SSpurple.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fm_TrueKeyboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(734, 250)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_SSpurple)
        Me.Controls.Add(Me.lbl_Move_purpole)
        Me.Controls.Add(Me.lbl_CLpurple)
        Me.Controls.Add(Me.lbl_purple)
        Me.Controls.Add(Me.pnl_Line5)
        Me.Controls.Add(Me.pnl_Line4)
        Me.Controls.Add(Me.pnl_Line3)
        Me.Controls.Add(Me.pnl_Line2)
        Me.Controls.Add(Me.pnl_Line1)
        Me.Controls.Add(Me.ComboBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_TrueKeyboard"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.TopMost = True
        Me.pnl_Line2.ResumeLayout(False)
        Me.pnl_Line3.ResumeLayout(False)
        Me.pnl_Line4.ResumeLayout(False)
        Me.pnl_Line5.ResumeLayout(False)
        Me.pnl_Line1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
