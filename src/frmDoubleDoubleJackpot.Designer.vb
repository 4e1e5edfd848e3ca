<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDoubleDoubleJackpot
  Inherits System.Windows.Forms.Form

  'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Windows フォーム デザイナーで必要です。
  Private components As System.ComponentModel.IContainer

  'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
  'Windows フォーム デザイナーを使用して変更できます。  
  'コード エディターを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
    Me.btnMaxBet = New System.Windows.Forms.Button
    Me.lblPayJB = New System.Windows.Forms.Label
    Me.lblPayTP = New System.Windows.Forms.Label
    Me.lblPay3K = New System.Windows.Forms.Label
    Me.lblPayST = New System.Windows.Forms.Label
    Me.lblPayFL = New System.Windows.Forms.Label
    Me.lblPayFH = New System.Windows.Forms.Label
    Me.lblPay4AF = New System.Windows.Forms.Label
    Me.lblPaySF = New System.Windows.Forms.Label
    Me.lblPayRF = New System.Windows.Forms.Label
    Me.lblHeadline = New System.Windows.Forms.Label
    Me.lblHold4 = New System.Windows.Forms.Label
    Me.lblHold3 = New System.Windows.Forms.Label
    Me.lblHold2 = New System.Windows.Forms.Label
    Me.lblHold1 = New System.Windows.Forms.Label
    Me.lblPaid = New System.Windows.Forms.Label
    Me.Label23 = New System.Windows.Forms.Label
    Me.lblWin = New System.Windows.Forms.Label
    Me.lblBet = New System.Windows.Forms.Label
    Me.lblCredit = New System.Windows.Forms.Label
    Me.Label18 = New System.Windows.Forms.Label
    Me.Label17 = New System.Windows.Forms.Label
    Me.Label14 = New System.Windows.Forms.Label
    Me.btnHelp = New System.Windows.Forms.Button
    Me.btnRepeatBet = New System.Windows.Forms.Button
    Me.btnBet = New System.Windows.Forms.Button
    Me.btnDeal = New System.Windows.Forms.Button
    Me.lblHold5 = New System.Windows.Forms.Label
    Me.pbHand5 = New System.Windows.Forms.PictureBox
    Me.pbHand4 = New System.Windows.Forms.PictureBox
    Me.pbHand3 = New System.Windows.Forms.PictureBox
    Me.pbHand2 = New System.Windows.Forms.PictureBox
    Me.pbHand1 = New System.Windows.Forms.PictureBox
    Me.lblMessage = New System.Windows.Forms.Label
    Me.lblPay4A = New System.Windows.Forms.Label
    Me.lblPay4FA = New System.Windows.Forms.Label
    Me.lblPay4F = New System.Windows.Forms.Label
    Me.lblPay4K = New System.Windows.Forms.Label
    CType(Me.pbHand5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbHand4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbHand3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbHand2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbHand1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'MenuStrip1
    '
    Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
    Me.MenuStrip1.Name = "MenuStrip1"
    Me.MenuStrip1.Size = New System.Drawing.Size(536, 24)
    Me.MenuStrip1.TabIndex = 0
    Me.MenuStrip1.Text = "MenuStrip1"
    '
    'btnMaxBet
    '
    Me.btnMaxBet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.btnMaxBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnMaxBet.Location = New System.Drawing.Point(160, 464)
    Me.btnMaxBet.Name = "btnMaxBet"
    Me.btnMaxBet.Size = New System.Drawing.Size(72, 56)
    Me.btnMaxBet.TabIndex = 95
    Me.btnMaxBet.Text = "Max Bet"
    Me.btnMaxBet.UseVisualStyleBackColor = False
    '
    'lblPayJB
    '
    Me.lblPayJB.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPayJB.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPayJB.ForeColor = System.Drawing.Color.White
    Me.lblPayJB.Location = New System.Drawing.Point(336, 200)
    Me.lblPayJB.Name = "lblPayJB"
    Me.lblPayJB.Size = New System.Drawing.Size(144, 16)
    Me.lblPayJB.TabIndex = 94
    Me.lblPayJB.Text = "Jacks or Better x1"
    Me.lblPayJB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPayTP
    '
    Me.lblPayTP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPayTP.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPayTP.ForeColor = System.Drawing.Color.White
    Me.lblPayTP.Location = New System.Drawing.Point(208, 200)
    Me.lblPayTP.Name = "lblPayTP"
    Me.lblPayTP.Size = New System.Drawing.Size(120, 16)
    Me.lblPayTP.TabIndex = 93
    Me.lblPayTP.Text = "Two Pair x1"
    Me.lblPayTP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPay3K
    '
    Me.lblPay3K.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPay3K.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPay3K.ForeColor = System.Drawing.Color.White
    Me.lblPay3K.Location = New System.Drawing.Point(56, 200)
    Me.lblPay3K.Name = "lblPay3K"
    Me.lblPay3K.Size = New System.Drawing.Size(144, 16)
    Me.lblPay3K.TabIndex = 92
    Me.lblPay3K.Text = "Three of a Kind x3"
    Me.lblPay3K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPayST
    '
    Me.lblPayST.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPayST.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPayST.ForeColor = System.Drawing.Color.White
    Me.lblPayST.Location = New System.Drawing.Point(344, 176)
    Me.lblPayST.Name = "lblPayST"
    Me.lblPayST.Size = New System.Drawing.Size(144, 16)
    Me.lblPayST.TabIndex = 91
    Me.lblPayST.Text = "Straight x4"
    Me.lblPayST.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPayFL
    '
    Me.lblPayFL.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPayFL.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPayFL.ForeColor = System.Drawing.Color.White
    Me.lblPayFL.Location = New System.Drawing.Point(200, 176)
    Me.lblPayFL.Name = "lblPayFL"
    Me.lblPayFL.Size = New System.Drawing.Size(136, 16)
    Me.lblPayFL.TabIndex = 90
    Me.lblPayFL.Text = "Flush x6"
    Me.lblPayFL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPayFH
    '
    Me.lblPayFH.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPayFH.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPayFH.ForeColor = System.Drawing.Color.White
    Me.lblPayFH.Location = New System.Drawing.Point(48, 176)
    Me.lblPayFH.Name = "lblPayFH"
    Me.lblPayFH.Size = New System.Drawing.Size(144, 16)
    Me.lblPayFH.TabIndex = 89
    Me.lblPayFH.Text = "Fullhouse x7"
    Me.lblPayFH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPay4AF
    '
    Me.lblPay4AF.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPay4AF.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPay4AF.ForeColor = System.Drawing.Color.White
    Me.lblPay4AF.Location = New System.Drawing.Point(24, 96)
    Me.lblPay4AF.Name = "lblPay4AF"
    Me.lblPay4AF.Size = New System.Drawing.Size(488, 24)
    Me.lblPay4AF.TabIndex = 88
    Me.lblPay4AF.Text = "Four Aces with Face x320"
    Me.lblPay4AF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPaySF
    '
    Me.lblPaySF.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPaySF.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPaySF.ForeColor = System.Drawing.Color.White
    Me.lblPaySF.Location = New System.Drawing.Point(272, 72)
    Me.lblPaySF.Name = "lblPaySF"
    Me.lblPaySF.Size = New System.Drawing.Size(248, 16)
    Me.lblPaySF.TabIndex = 87
    Me.lblPaySF.Text = "Straight Flash x50"
    Me.lblPaySF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPayRF
    '
    Me.lblPayRF.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPayRF.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPayRF.ForeColor = System.Drawing.Color.White
    Me.lblPayRF.Location = New System.Drawing.Point(16, 72)
    Me.lblPayRF.Name = "lblPayRF"
    Me.lblPayRF.Size = New System.Drawing.Size(248, 16)
    Me.lblPayRF.TabIndex = 86
    Me.lblPayRF.Text = "Royal Flash x500"
    Me.lblPayRF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblHeadline
    '
    Me.lblHeadline.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblHeadline.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHeadline.ForeColor = System.Drawing.Color.White
    Me.lblHeadline.Location = New System.Drawing.Point(8, 32)
    Me.lblHeadline.Name = "lblHeadline"
    Me.lblHeadline.Size = New System.Drawing.Size(520, 32)
    Me.lblHeadline.TabIndex = 85
    Me.lblHeadline.Text = "Royal Flash with Maximum Bet - 10,000"
    Me.lblHeadline.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'lblHold4
    '
    Me.lblHold4.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHold4.ForeColor = System.Drawing.Color.White
    Me.lblHold4.Location = New System.Drawing.Point(320, 360)
    Me.lblHold4.Name = "lblHold4"
    Me.lblHold4.Size = New System.Drawing.Size(104, 24)
    Me.lblHold4.TabIndex = 84
    Me.lblHold4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblHold3
    '
    Me.lblHold3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHold3.ForeColor = System.Drawing.Color.White
    Me.lblHold3.Location = New System.Drawing.Point(216, 360)
    Me.lblHold3.Name = "lblHold3"
    Me.lblHold3.Size = New System.Drawing.Size(104, 24)
    Me.lblHold3.TabIndex = 83
    Me.lblHold3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblHold2
    '
    Me.lblHold2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHold2.ForeColor = System.Drawing.Color.White
    Me.lblHold2.Location = New System.Drawing.Point(112, 360)
    Me.lblHold2.Name = "lblHold2"
    Me.lblHold2.Size = New System.Drawing.Size(104, 24)
    Me.lblHold2.TabIndex = 82
    Me.lblHold2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblHold1
    '
    Me.lblHold1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHold1.ForeColor = System.Drawing.Color.White
    Me.lblHold1.Location = New System.Drawing.Point(8, 360)
    Me.lblHold1.Name = "lblHold1"
    Me.lblHold1.Size = New System.Drawing.Size(104, 24)
    Me.lblHold1.TabIndex = 81
    Me.lblHold1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPaid
    '
    Me.lblPaid.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPaid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblPaid.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPaid.ForeColor = System.Drawing.Color.White
    Me.lblPaid.Location = New System.Drawing.Point(280, 432)
    Me.lblPaid.Name = "lblPaid"
    Me.lblPaid.Size = New System.Drawing.Size(72, 24)
    Me.lblPaid.TabIndex = 79
    Me.lblPaid.Text = "0"
    Me.lblPaid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label23
    '
    Me.Label23.AutoSize = True
    Me.Label23.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label23.ForeColor = System.Drawing.Color.White
    Me.Label23.Location = New System.Drawing.Point(232, 432)
    Me.Label23.Name = "Label23"
    Me.Label23.Size = New System.Drawing.Size(49, 23)
    Me.Label23.TabIndex = 78
    Me.Label23.Text = "Paid"
    Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lblWin
    '
    Me.lblWin.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblWin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblWin.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblWin.ForeColor = System.Drawing.Color.White
    Me.lblWin.Location = New System.Drawing.Point(144, 432)
    Me.lblWin.Name = "lblWin"
    Me.lblWin.Size = New System.Drawing.Size(72, 24)
    Me.lblWin.TabIndex = 77
    Me.lblWin.Text = "0"
    Me.lblWin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblBet
    '
    Me.lblBet.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblBet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblBet.ForeColor = System.Drawing.Color.White
    Me.lblBet.Location = New System.Drawing.Point(48, 432)
    Me.lblBet.Name = "lblBet"
    Me.lblBet.Size = New System.Drawing.Size(40, 24)
    Me.lblBet.TabIndex = 76
    Me.lblBet.Text = "0"
    Me.lblBet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblCredit
    '
    Me.lblCredit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblCredit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblCredit.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCredit.ForeColor = System.Drawing.Color.White
    Me.lblCredit.Location = New System.Drawing.Point(432, 432)
    Me.lblCredit.Name = "lblCredit"
    Me.lblCredit.Size = New System.Drawing.Size(96, 24)
    Me.lblCredit.TabIndex = 75
    Me.lblCredit.Text = "0"
    Me.lblCredit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label18
    '
    Me.Label18.AutoSize = True
    Me.Label18.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label18.ForeColor = System.Drawing.Color.White
    Me.Label18.Location = New System.Drawing.Point(368, 432)
    Me.Label18.Name = "Label18"
    Me.Label18.Size = New System.Drawing.Size(63, 23)
    Me.Label18.TabIndex = 74
    Me.Label18.Text = "Credit"
    Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label17
    '
    Me.Label17.AutoSize = True
    Me.Label17.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.ForeColor = System.Drawing.Color.White
    Me.Label17.Location = New System.Drawing.Point(104, 432)
    Me.Label17.Name = "Label17"
    Me.Label17.Size = New System.Drawing.Size(42, 23)
    Me.Label17.TabIndex = 73
    Me.Label17.Text = "Win"
    Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label14
    '
    Me.Label14.AutoSize = True
    Me.Label14.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label14.ForeColor = System.Drawing.Color.White
    Me.Label14.Location = New System.Drawing.Point(8, 432)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(40, 23)
    Me.Label14.TabIndex = 72
    Me.Label14.Text = "Bet"
    '
    'btnHelp
    '
    Me.btnHelp.BackColor = System.Drawing.Color.Yellow
    Me.btnHelp.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnHelp.Location = New System.Drawing.Point(8, 464)
    Me.btnHelp.Name = "btnHelp"
    Me.btnHelp.Size = New System.Drawing.Size(64, 56)
    Me.btnHelp.TabIndex = 71
    Me.btnHelp.Text = "Help"
    Me.btnHelp.UseVisualStyleBackColor = False
    '
    'btnRepeatBet
    '
    Me.btnRepeatBet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.btnRepeatBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnRepeatBet.Location = New System.Drawing.Point(320, 464)
    Me.btnRepeatBet.Name = "btnRepeatBet"
    Me.btnRepeatBet.Size = New System.Drawing.Size(88, 56)
    Me.btnRepeatBet.TabIndex = 70
    Me.btnRepeatBet.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bet"
    Me.btnRepeatBet.UseVisualStyleBackColor = False
    '
    'btnBet
    '
    Me.btnBet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.btnBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnBet.Location = New System.Drawing.Point(240, 464)
    Me.btnBet.Name = "btnBet"
    Me.btnBet.Size = New System.Drawing.Size(72, 56)
    Me.btnBet.TabIndex = 69
    Me.btnBet.Text = "1 Bet"
    Me.btnBet.UseVisualStyleBackColor = False
    '
    'btnDeal
    '
    Me.btnDeal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.btnDeal.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnDeal.Location = New System.Drawing.Point(416, 464)
    Me.btnDeal.Name = "btnDeal"
    Me.btnDeal.Size = New System.Drawing.Size(112, 56)
    Me.btnDeal.TabIndex = 68
    Me.btnDeal.Tag = "Deal"
    Me.btnDeal.Text = "Deal"
    Me.btnDeal.UseVisualStyleBackColor = False
    '
    'lblHold5
    '
    Me.lblHold5.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblHold5.ForeColor = System.Drawing.Color.White
    Me.lblHold5.Location = New System.Drawing.Point(424, 360)
    Me.lblHold5.Name = "lblHold5"
    Me.lblHold5.Size = New System.Drawing.Size(104, 24)
    Me.lblHold5.TabIndex = 67
    Me.lblHold5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pbHand5
    '
    Me.pbHand5.Image = My.Resources.sK
    Me.pbHand5.Location = New System.Drawing.Point(424, 224)
    Me.pbHand5.Name = "pbHand5"
    Me.pbHand5.Size = New System.Drawing.Size(104, 136)
    Me.pbHand5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.pbHand5.TabIndex = 66
    Me.pbHand5.TabStop = False
    Me.pbHand5.Tag = "4"
    '
    'pbHand4
    '
    Me.pbHand4.Image = My.Resources.dA
    Me.pbHand4.Location = New System.Drawing.Point(320, 224)
    Me.pbHand4.Name = "pbHand4"
    Me.pbHand4.Size = New System.Drawing.Size(104, 136)
    Me.pbHand4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.pbHand4.TabIndex = 65
    Me.pbHand4.TabStop = False
    Me.pbHand4.Tag = "3"
    '
    'pbHand3
    '
    Me.pbHand3.Image = My.Resources.cA
    Me.pbHand3.Location = New System.Drawing.Point(216, 224)
    Me.pbHand3.Name = "pbHand3"
    Me.pbHand3.Size = New System.Drawing.Size(104, 136)
    Me.pbHand3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.pbHand3.TabIndex = 64
    Me.pbHand3.TabStop = False
    Me.pbHand3.Tag = "2"
    '
    'pbHand2
    '
    Me.pbHand2.Image = My.Resources.hA
    Me.pbHand2.Location = New System.Drawing.Point(112, 224)
    Me.pbHand2.Name = "pbHand2"
    Me.pbHand2.Size = New System.Drawing.Size(104, 136)
    Me.pbHand2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.pbHand2.TabIndex = 63
    Me.pbHand2.TabStop = False
    Me.pbHand2.Tag = "1"
    '
    'pbHand1
    '
    Me.pbHand1.Image = My.Resources.sA
    Me.pbHand1.Location = New System.Drawing.Point(8, 224)
    Me.pbHand1.Name = "pbHand1"
    Me.pbHand1.Size = New System.Drawing.Size(104, 136)
    Me.pbHand1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
    Me.pbHand1.TabIndex = 62
    Me.pbHand1.TabStop = False
    Me.pbHand1.Tag = "0"
    '
    'lblMessage
    '
    Me.lblMessage.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMessage.ForeColor = System.Drawing.Color.White
    Me.lblMessage.Location = New System.Drawing.Point(8, 384)
    Me.lblMessage.Name = "lblMessage"
    Me.lblMessage.Size = New System.Drawing.Size(520, 48)
    Me.lblMessage.TabIndex = 80
    Me.lblMessage.Text = "GAME OVER"
    Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'lblPay4A
    '
    Me.lblPay4A.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPay4A.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPay4A.ForeColor = System.Drawing.Color.White
    Me.lblPay4A.Location = New System.Drawing.Point(32, 128)
    Me.lblPay4A.Name = "lblPay4A"
    Me.lblPay4A.Size = New System.Drawing.Size(232, 16)
    Me.lblPay4A.TabIndex = 96
    Me.lblPay4A.Text = "Four Aces x160"
    Me.lblPay4A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPay4FA
    '
    Me.lblPay4FA.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPay4FA.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPay4FA.ForeColor = System.Drawing.Color.White
    Me.lblPay4FA.Location = New System.Drawing.Point(272, 128)
    Me.lblPay4FA.Name = "lblPay4FA"
    Me.lblPay4FA.Size = New System.Drawing.Size(232, 16)
    Me.lblPay4FA.TabIndex = 97
    Me.lblPay4FA.Text = "Four Faces w/ Face or Ace x160"
    Me.lblPay4FA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPay4F
    '
    Me.lblPay4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPay4F.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPay4F.ForeColor = System.Drawing.Color.White
    Me.lblPay4F.Location = New System.Drawing.Point(40, 152)
    Me.lblPay4F.Name = "lblPay4F"
    Me.lblPay4F.Size = New System.Drawing.Size(224, 16)
    Me.lblPay4F.TabIndex = 98
    Me.lblPay4F.Text = "Four Faces x80"
    Me.lblPay4F.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblPay4K
    '
    Me.lblPay4K.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.lblPay4K.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPay4K.ForeColor = System.Drawing.Color.White
    Me.lblPay4K.Location = New System.Drawing.Point(272, 152)
    Me.lblPay4K.Name = "lblPay4K"
    Me.lblPay4K.Size = New System.Drawing.Size(224, 16)
    Me.lblPay4K.TabIndex = 99
    Me.lblPay4K.Text = "Four of a Kind x40"
    Me.lblPay4K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'frmDoubleDoubleJackpot
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(536, 528)
    Me.Controls.Add(Me.lblPay4K)
    Me.Controls.Add(Me.lblPay4F)
    Me.Controls.Add(Me.lblPay4FA)
    Me.Controls.Add(Me.lblPay4A)
    Me.Controls.Add(Me.btnMaxBet)
    Me.Controls.Add(Me.lblPayJB)
    Me.Controls.Add(Me.lblPayTP)
    Me.Controls.Add(Me.lblPay3K)
    Me.Controls.Add(Me.lblPayST)
    Me.Controls.Add(Me.lblPayFL)
    Me.Controls.Add(Me.lblPayFH)
    Me.Controls.Add(Me.lblPay4AF)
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
    Me.Name = "frmDoubleDoubleJackpot"
    Me.Text = "Double Double Jackpot"
    CType(Me.pbHand5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbHand4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbHand3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbHand2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbHand1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
  Friend WithEvents btnMaxBet As System.Windows.Forms.Button
  Friend WithEvents lblPayJB As System.Windows.Forms.Label
  Friend WithEvents lblPayTP As System.Windows.Forms.Label
  Friend WithEvents lblPay3K As System.Windows.Forms.Label
  Friend WithEvents lblPayST As System.Windows.Forms.Label
  Friend WithEvents lblPayFL As System.Windows.Forms.Label
  Friend WithEvents lblPayFH As System.Windows.Forms.Label
  Friend WithEvents lblPay4AF As System.Windows.Forms.Label
  Friend WithEvents lblPaySF As System.Windows.Forms.Label
  Friend WithEvents lblPayRF As System.Windows.Forms.Label
  Friend WithEvents lblHeadline As System.Windows.Forms.Label
  Friend WithEvents lblHold4 As System.Windows.Forms.Label
  Friend WithEvents lblHold3 As System.Windows.Forms.Label
  Friend WithEvents lblHold2 As System.Windows.Forms.Label
  Friend WithEvents lblHold1 As System.Windows.Forms.Label
  Friend WithEvents lblPaid As System.Windows.Forms.Label
  Friend WithEvents Label23 As System.Windows.Forms.Label
  Friend WithEvents lblWin As System.Windows.Forms.Label
  Friend WithEvents lblBet As System.Windows.Forms.Label
  Friend WithEvents lblCredit As System.Windows.Forms.Label
  Friend WithEvents Label18 As System.Windows.Forms.Label
  Friend WithEvents Label17 As System.Windows.Forms.Label
  Friend WithEvents Label14 As System.Windows.Forms.Label
  Friend WithEvents btnHelp As System.Windows.Forms.Button
  Friend WithEvents btnRepeatBet As System.Windows.Forms.Button
  Friend WithEvents btnBet As System.Windows.Forms.Button
  Friend WithEvents btnDeal As System.Windows.Forms.Button
  Friend WithEvents lblHold5 As System.Windows.Forms.Label
  Friend WithEvents pbHand5 As System.Windows.Forms.PictureBox
  Friend WithEvents pbHand4 As System.Windows.Forms.PictureBox
  Friend WithEvents pbHand3 As System.Windows.Forms.PictureBox
  Friend WithEvents pbHand2 As System.Windows.Forms.PictureBox
  Friend WithEvents pbHand1 As System.Windows.Forms.PictureBox
  Friend WithEvents lblMessage As System.Windows.Forms.Label
  Friend WithEvents lblPay4A As System.Windows.Forms.Label
  Friend WithEvents lblPay4FA As System.Windows.Forms.Label
  Friend WithEvents lblPay4F As System.Windows.Forms.Label
  Friend WithEvents lblPay4K As System.Windows.Forms.Label
End Class
