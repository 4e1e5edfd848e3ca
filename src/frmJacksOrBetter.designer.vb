<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJacksOrBetter
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbHand1 = New System.Windows.Forms.PictureBox
        Me.pbHand2 = New System.Windows.Forms.PictureBox
        Me.pbHand3 = New System.Windows.Forms.PictureBox
        Me.pbHand4 = New System.Windows.Forms.PictureBox
        Me.pbHand5 = New System.Windows.Forms.PictureBox
        Me.lblHold5 = New System.Windows.Forms.Label
        Me.btnDeal = New System.Windows.Forms.Button
        Me.btnBet = New System.Windows.Forms.Button
        Me.btnRepeatBet = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblCredit = New System.Windows.Forms.Label
        Me.lblWin = New System.Windows.Forms.Label
        Me.lblBet = New System.Windows.Forms.Label
        Me.lblPaid = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblMessage = New System.Windows.Forms.Label
        Me.lblHold1 = New System.Windows.Forms.Label
        Me.lblHold2 = New System.Windows.Forms.Label
        Me.lblHold3 = New System.Windows.Forms.Label
        Me.lblHold4 = New System.Windows.Forms.Label
        Me.lblHeadline = New System.Windows.Forms.Label
        Me.lblPayRF = New System.Windows.Forms.Label
        Me.lblPaySF = New System.Windows.Forms.Label
        Me.lblPay4K = New System.Windows.Forms.Label
        Me.lblPayFH = New System.Windows.Forms.Label
        Me.lblPayFL = New System.Windows.Forms.Label
        Me.lblPayST = New System.Windows.Forms.Label
        Me.lblPay3K = New System.Windows.Forms.Label
        Me.lblPayTP = New System.Windows.Forms.Label
        Me.lblPayJB = New System.Windows.Forms.Label
        Me.btnMaxBet = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.システムToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.miAddCredit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.miExit = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.pbHand1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHand2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHand3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHand4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHand5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pbHand1
        '
        Me.pbHand1.Image = My.Resources.sA
        Me.pbHand1.Location = New System.Drawing.Point(8, 160)
        Me.pbHand1.Name = "pbHand1"
        Me.pbHand1.Size = New System.Drawing.Size(104, 136)
        Me.pbHand1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbHand1.TabIndex = 2
        Me.pbHand1.TabStop = False
        Me.pbHand1.Tag = "0"
        '
        'pbHand2
        '
        Me.pbHand2.Image = My.Resources.sT
        Me.pbHand2.Location = New System.Drawing.Point(112, 160)
        Me.pbHand2.Name = "pbHand2"
        Me.pbHand2.Size = New System.Drawing.Size(104, 136)
        Me.pbHand2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbHand2.TabIndex = 3
        Me.pbHand2.TabStop = False
        Me.pbHand2.Tag = "1"
        '
        'pbHand3
        '
        Me.pbHand3.Image = My.Resources.sJ
        Me.pbHand3.Location = New System.Drawing.Point(216, 160)
        Me.pbHand3.Name = "pbHand3"
        Me.pbHand3.Size = New System.Drawing.Size(104, 136)
        Me.pbHand3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbHand3.TabIndex = 4
        Me.pbHand3.TabStop = False
        Me.pbHand3.Tag = "2"
        '
        'pbHand4
        '
        Me.pbHand4.Image = My.Resources.sQ
        Me.pbHand4.Location = New System.Drawing.Point(320, 160)
        Me.pbHand4.Name = "pbHand4"
        Me.pbHand4.Size = New System.Drawing.Size(104, 136)
        Me.pbHand4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbHand4.TabIndex = 5
        Me.pbHand4.TabStop = False
        Me.pbHand4.Tag = "3"
        '
        'pbHand5
        '
        Me.pbHand5.Image = My.Resources.sK
        Me.pbHand5.Location = New System.Drawing.Point(424, 160)
        Me.pbHand5.Name = "pbHand5"
        Me.pbHand5.Size = New System.Drawing.Size(104, 136)
        Me.pbHand5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbHand5.TabIndex = 6
        Me.pbHand5.TabStop = False
        Me.pbHand5.Tag = "4"
        '
        'lblHold5
        '
        Me.lblHold5.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHold5.ForeColor = System.Drawing.Color.White
        Me.lblHold5.Location = New System.Drawing.Point(424, 296)
        Me.lblHold5.Name = "lblHold5"
        Me.lblHold5.Size = New System.Drawing.Size(104, 24)
        Me.lblHold5.TabIndex = 7
        Me.lblHold5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDeal
        '
        Me.btnDeal.BackColor = System.Drawing.Color.LightGreen
        Me.btnDeal.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeal.Location = New System.Drawing.Point(416, 400)
        Me.btnDeal.Name = "btnDeal"
        Me.btnDeal.Size = New System.Drawing.Size(112, 56)
        Me.btnDeal.TabIndex = 33
        Me.btnDeal.Tag = "Deal"
        Me.btnDeal.Text = "Deal"
        Me.btnDeal.UseVisualStyleBackColor = False
        '
        'btnBet
        '
        Me.btnBet.BackColor = System.Drawing.Color.LightGreen
        Me.btnBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBet.Location = New System.Drawing.Point(240, 400)
        Me.btnBet.Name = "btnBet"
        Me.btnBet.Size = New System.Drawing.Size(72, 56)
        Me.btnBet.TabIndex = 34
        Me.btnBet.Text = "1 Bet"
        Me.btnBet.UseVisualStyleBackColor = False
        '
        'btnRepeatBet
        '
        Me.btnRepeatBet.BackColor = System.Drawing.Color.LightGreen
        Me.btnRepeatBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRepeatBet.Location = New System.Drawing.Point(320, 400)
        Me.btnRepeatBet.Name = "btnRepeatBet"
        Me.btnRepeatBet.Size = New System.Drawing.Size(88, 56)
        Me.btnRepeatBet.TabIndex = 35
        Me.btnRepeatBet.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bet"
        Me.btnRepeatBet.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.Yellow
        Me.btnHelp.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(8, 400)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(64, 56)
        Me.btnHelp.TabIndex = 37
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(8, 368)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 23)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "Bet"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(104, 368)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 23)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Win"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(368, 368)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 23)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "Credit"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCredit
        '
        Me.lblCredit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCredit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCredit.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredit.ForeColor = System.Drawing.Color.White
        Me.lblCredit.Location = New System.Drawing.Point(432, 368)
        Me.lblCredit.Name = "lblCredit"
        Me.lblCredit.Size = New System.Drawing.Size(96, 24)
        Me.lblCredit.TabIndex = 41
        Me.lblCredit.Text = "0"
        Me.lblCredit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWin
        '
        Me.lblWin.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblWin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWin.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWin.ForeColor = System.Drawing.Color.White
        Me.lblWin.Location = New System.Drawing.Point(144, 368)
        Me.lblWin.Name = "lblWin"
        Me.lblWin.Size = New System.Drawing.Size(72, 24)
        Me.lblWin.TabIndex = 43
        Me.lblWin.Text = "0"
        Me.lblWin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBet
        '
        Me.lblBet.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBet.ForeColor = System.Drawing.Color.White
        Me.lblBet.Location = New System.Drawing.Point(48, 368)
        Me.lblBet.Name = "lblBet"
        Me.lblBet.Size = New System.Drawing.Size(40, 24)
        Me.lblBet.TabIndex = 42
        Me.lblBet.Text = "0"
        Me.lblBet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPaid
        '
        Me.lblPaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPaid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPaid.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaid.ForeColor = System.Drawing.Color.White
        Me.lblPaid.Location = New System.Drawing.Point(280, 368)
        Me.lblPaid.Name = "lblPaid"
        Me.lblPaid.Size = New System.Drawing.Size(72, 24)
        Me.lblPaid.TabIndex = 45
        Me.lblPaid.Text = "0"
        Me.lblPaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(232, 368)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 23)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Paid"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.White
        Me.lblMessage.Location = New System.Drawing.Point(8, 320)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(520, 48)
        Me.lblMessage.TabIndex = 46
        Me.lblMessage.Text = "GAME OVER"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHold1
        '
        Me.lblHold1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHold1.ForeColor = System.Drawing.Color.White
        Me.lblHold1.Location = New System.Drawing.Point(8, 296)
        Me.lblHold1.Name = "lblHold1"
        Me.lblHold1.Size = New System.Drawing.Size(104, 24)
        Me.lblHold1.TabIndex = 47
        Me.lblHold1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHold2
        '
        Me.lblHold2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHold2.ForeColor = System.Drawing.Color.White
        Me.lblHold2.Location = New System.Drawing.Point(112, 296)
        Me.lblHold2.Name = "lblHold2"
        Me.lblHold2.Size = New System.Drawing.Size(104, 24)
        Me.lblHold2.TabIndex = 48
        Me.lblHold2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHold3
        '
        Me.lblHold3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHold3.ForeColor = System.Drawing.Color.White
        Me.lblHold3.Location = New System.Drawing.Point(216, 296)
        Me.lblHold3.Name = "lblHold3"
        Me.lblHold3.Size = New System.Drawing.Size(104, 24)
        Me.lblHold3.TabIndex = 49
        Me.lblHold3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHold4
        '
        Me.lblHold4.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHold4.ForeColor = System.Drawing.Color.White
        Me.lblHold4.Location = New System.Drawing.Point(320, 296)
        Me.lblHold4.Name = "lblHold4"
        Me.lblHold4.Size = New System.Drawing.Size(104, 24)
        Me.lblHold4.TabIndex = 50
        Me.lblHold4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeadline
        '
        Me.lblHeadline.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHeadline.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadline.ForeColor = System.Drawing.Color.White
        Me.lblHeadline.Location = New System.Drawing.Point(8, 32)
        Me.lblHeadline.Name = "lblHeadline"
        Me.lblHeadline.Size = New System.Drawing.Size(520, 32)
        Me.lblHeadline.TabIndex = 51
        Me.lblHeadline.Text = "Royal Flash with Maximum Bet - 10,000"
        Me.lblHeadline.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPayRF
        '
        Me.lblPayRF.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPayRF.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayRF.ForeColor = System.Drawing.Color.White
        Me.lblPayRF.Location = New System.Drawing.Point(176, 72)
        Me.lblPayRF.Name = "lblPayRF"
        Me.lblPayRF.Size = New System.Drawing.Size(184, 24)
        Me.lblPayRF.TabIndex = 52
        Me.lblPayRF.Text = "Royal Flash x500"
        Me.lblPayRF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPaySF
        '
        Me.lblPaySF.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPaySF.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaySF.ForeColor = System.Drawing.Color.White
        Me.lblPaySF.Location = New System.Drawing.Point(8, 80)
        Me.lblPaySF.Name = "lblPaySF"
        Me.lblPaySF.Size = New System.Drawing.Size(160, 24)
        Me.lblPaySF.TabIndex = 53
        Me.lblPaySF.Text = "Straight Flash x100"
        Me.lblPaySF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPay4K
        '
        Me.lblPay4K.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPay4K.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPay4K.ForeColor = System.Drawing.Color.White
        Me.lblPay4K.Location = New System.Drawing.Point(368, 80)
        Me.lblPay4K.Name = "lblPay4K"
        Me.lblPay4K.Size = New System.Drawing.Size(160, 24)
        Me.lblPay4K.TabIndex = 54
        Me.lblPay4K.Text = "Four of a Kind x20"
        Me.lblPay4K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPayFH
        '
        Me.lblPayFH.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPayFH.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayFH.ForeColor = System.Drawing.Color.White
        Me.lblPayFH.Location = New System.Drawing.Point(200, 104)
        Me.lblPayFH.Name = "lblPayFH"
        Me.lblPayFH.Size = New System.Drawing.Size(136, 16)
        Me.lblPayFH.TabIndex = 55
        Me.lblPayFH.Text = "Fullhouse x6"
        Me.lblPayFH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPayFL
        '
        Me.lblPayFL.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPayFL.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayFL.ForeColor = System.Drawing.Color.White
        Me.lblPayFL.Location = New System.Drawing.Point(48, 112)
        Me.lblPayFL.Name = "lblPayFL"
        Me.lblPayFL.Size = New System.Drawing.Size(136, 16)
        Me.lblPayFL.TabIndex = 56
        Me.lblPayFL.Text = "Flush x5"
        Me.lblPayFL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPayST
        '
        Me.lblPayST.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPayST.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayST.ForeColor = System.Drawing.Color.White
        Me.lblPayST.Location = New System.Drawing.Point(352, 112)
        Me.lblPayST.Name = "lblPayST"
        Me.lblPayST.Size = New System.Drawing.Size(136, 16)
        Me.lblPayST.TabIndex = 57
        Me.lblPayST.Text = "Straight x4"
        Me.lblPayST.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPay3K
        '
        Me.lblPay3K.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPay3K.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPay3K.ForeColor = System.Drawing.Color.White
        Me.lblPay3K.Location = New System.Drawing.Point(200, 128)
        Me.lblPay3K.Name = "lblPay3K"
        Me.lblPay3K.Size = New System.Drawing.Size(136, 16)
        Me.lblPay3K.TabIndex = 58
        Me.lblPay3K.Text = "Three of a Kind x3"
        Me.lblPay3K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPayTP
        '
        Me.lblPayTP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPayTP.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayTP.ForeColor = System.Drawing.Color.White
        Me.lblPayTP.Location = New System.Drawing.Point(56, 136)
        Me.lblPayTP.Name = "lblPayTP"
        Me.lblPayTP.Size = New System.Drawing.Size(136, 16)
        Me.lblPayTP.TabIndex = 59
        Me.lblPayTP.Text = "Two Pair x2"
        Me.lblPayTP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPayJB
        '
        Me.lblPayJB.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPayJB.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayJB.ForeColor = System.Drawing.Color.White
        Me.lblPayJB.Location = New System.Drawing.Point(344, 136)
        Me.lblPayJB.Name = "lblPayJB"
        Me.lblPayJB.Size = New System.Drawing.Size(136, 16)
        Me.lblPayJB.TabIndex = 60
        Me.lblPayJB.Text = "Jacks or Better x1"
        Me.lblPayJB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMaxBet
        '
        Me.btnMaxBet.BackColor = System.Drawing.Color.LightGreen
        Me.btnMaxBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaxBet.Location = New System.Drawing.Point(160, 400)
        Me.btnMaxBet.Name = "btnMaxBet"
        Me.btnMaxBet.Size = New System.Drawing.Size(72, 56)
        Me.btnMaxBet.TabIndex = 61
        Me.btnMaxBet.Text = "Max Bet"
        Me.btnMaxBet.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.システムToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(536, 24)
        Me.MenuStrip1.TabIndex = 62
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'システムToolStripMenuItem
        '
        Me.システムToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.miAddCredit, Me.ToolStripMenuItem1, Me.miExit})
        Me.システムToolStripMenuItem.Name = "システムToolStripMenuItem"
        Me.システムToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.システムToolStripMenuItem.Text = "システム"
        '
        'miAddCredit
        '
        Me.miAddCredit.Name = "miAddCredit"
        Me.miAddCredit.Size = New System.Drawing.Size(141, 22)
        Me.miAddCredit.Text = "クレジット追加"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(138, 6)
        '
        'miExit
        '
        Me.miExit.Name = "miExit"
        Me.miExit.Size = New System.Drawing.Size(141, 22)
        Me.miExit.Text = "終了"
        '
        'frmJacksOrBetter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(536, 465)
        Me.Controls.Add(Me.btnMaxBet)
        Me.Controls.Add(Me.lblPayJB)
        Me.Controls.Add(Me.lblPayTP)
        Me.Controls.Add(Me.lblPay3K)
        Me.Controls.Add(Me.lblPayST)
        Me.Controls.Add(Me.lblPayFL)
        Me.Controls.Add(Me.lblPayFH)
        Me.Controls.Add(Me.lblPay4K)
        Me.Controls.Add(Me.lblPaySF)
        Me.Controls.Add(Me.lblPayRF)
        Me.Controls.Add(Me.lblHeadline)
        Me.Controls.Add(Me.lblHold4)
        Me.Controls.Add(Me.lblHold3)
        Me.Controls.Add(Me.lblHold2)
        Me.Controls.Add(Me.lblHold1)
        Me.Controls.Add(Me.lblPaid)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lblWin)
        Me.Controls.Add(Me.lblBet)
        Me.Controls.Add(Me.lblCredit)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnRepeatBet)
        Me.Controls.Add(Me.btnBet)
        Me.Controls.Add(Me.btnDeal)
        Me.Controls.Add(Me.lblHold5)
        Me.Controls.Add(Me.pbHand5)
        Me.Controls.Add(Me.pbHand4)
        Me.Controls.Add(Me.pbHand3)
        Me.Controls.Add(Me.pbHand2)
        Me.Controls.Add(Me.pbHand1)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmJacksOrBetter"
        Me.Text = "Jacks or Better"
        CType(Me.pbHand1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHand2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHand3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHand4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHand5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbHand1 As PictureBox
    Friend WithEvents pbHand2 As PictureBox
    Friend WithEvents pbHand3 As PictureBox
    Friend WithEvents pbHand4 As PictureBox
    Friend WithEvents pbHand5 As PictureBox
    Friend WithEvents lblHold5 As Label
    Friend WithEvents btnDeal As Button
    Friend WithEvents btnBet As Button
    Friend WithEvents btnRepeatBet As Button
    Friend WithEvents btnHelp As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents lblCredit As Label
    Friend WithEvents lblWin As Label
    Friend WithEvents lblBet As Label
    Friend WithEvents lblPaid As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents lblMessage As Label
    Friend WithEvents lblHold1 As Label
    Friend WithEvents lblHold2 As Label
    Friend WithEvents lblHold3 As Label
    Friend WithEvents lblHold4 As Label
    Friend WithEvents lblHeadline As Label
    Friend WithEvents lblPayRF As Label
    Friend WithEvents lblPaySF As Label
    Friend WithEvents lblPay4K As Label
    Friend WithEvents lblPayFH As Label
    Friend WithEvents lblPayFL As Label
    Friend WithEvents lblPayST As Label
    Friend WithEvents lblPay3K As Label
    Friend WithEvents lblPayTP As Label
    Friend WithEvents lblPayJB As Label
    Friend WithEvents btnMaxBet As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents システムToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents miAddCredit As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents miExit As ToolStripMenuItem
End Class
