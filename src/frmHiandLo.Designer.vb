<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHiandLo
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
        Me.pbCard1 = New System.Windows.Forms.PictureBox
        Me.pbCard2 = New System.Windows.Forms.PictureBox
        Me.lblMessage = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblBet = New System.Windows.Forms.Label
        Me.lblWin = New System.Windows.Forms.Label
        Me.lblCredit = New System.Windows.Forms.Label
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnMaxBet = New System.Windows.Forms.Button
        Me.btnBet = New System.Windows.Forms.Button
        Me.btnHigh = New System.Windows.Forms.Button
        Me.btnLow = New System.Windows.Forms.Button
        Me.btnDeal = New System.Windows.Forms.Button
        CType(Me.pbCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCard2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbCard1
        '
        Me.pbCard1.Image = My.Resources.back
        Me.pbCard1.Location = New System.Drawing.Point(112, 16)
        Me.pbCard1.Name = "pbCard1"
        Me.pbCard1.Size = New System.Drawing.Size(104, 136)
        Me.pbCard1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbCard1.TabIndex = 0
        Me.pbCard1.TabStop = False
        '
        'pbCard2
        '
        Me.pbCard2.Image = My.Resources.back
        Me.pbCard2.Location = New System.Drawing.Point(320, 16)
        Me.pbCard2.Name = "pbCard2"
        Me.pbCard2.Size = New System.Drawing.Size(104, 136)
        Me.pbCard2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbCard2.TabIndex = 1
        Me.pbCard2.TabStop = False
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.White
        Me.lblMessage.Location = New System.Drawing.Point(8, 160)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(520, 48)
        Me.lblMessage.TabIndex = 2
        Me.lblMessage.Text = "GAME OVER"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 216)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Bet"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(104, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Win"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(368, 216)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Credit"
        '
        'lblBet
        '
        Me.lblBet.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBet.ForeColor = System.Drawing.Color.White
        Me.lblBet.Location = New System.Drawing.Point(48, 216)
        Me.lblBet.Name = "lblBet"
        Me.lblBet.Size = New System.Drawing.Size(40, 24)
        Me.lblBet.TabIndex = 6
        Me.lblBet.Text = "0"
        Me.lblBet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWin
        '
        Me.lblWin.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblWin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWin.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWin.ForeColor = System.Drawing.Color.White
        Me.lblWin.Location = New System.Drawing.Point(144, 216)
        Me.lblWin.Name = "lblWin"
        Me.lblWin.Size = New System.Drawing.Size(96, 24)
        Me.lblWin.TabIndex = 7
        Me.lblWin.Text = "0"
        Me.lblWin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCredit
        '
        Me.lblCredit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCredit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCredit.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredit.ForeColor = System.Drawing.Color.White
        Me.lblCredit.Location = New System.Drawing.Point(432, 216)
        Me.lblCredit.Name = "lblCredit"
        Me.lblCredit.Size = New System.Drawing.Size(96, 24)
        Me.lblCredit.TabIndex = 8
        Me.lblCredit.Text = "0"
        Me.lblCredit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.Yellow
        Me.btnHelp.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.Location = New System.Drawing.Point(8, 248)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(64, 56)
        Me.btnHelp.TabIndex = 9
        Me.btnHelp.Text = "Help"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'btnMaxBet
        '
        Me.btnMaxBet.BackColor = System.Drawing.Color.LightGreen
        Me.btnMaxBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaxBet.Location = New System.Drawing.Point(80, 248)
        Me.btnMaxBet.Name = "btnMaxBet"
        Me.btnMaxBet.Size = New System.Drawing.Size(72, 56)
        Me.btnMaxBet.TabIndex = 10
        Me.btnMaxBet.Text = "Max Bet"
        Me.btnMaxBet.UseVisualStyleBackColor = False
        '
        'btnBet
        '
        Me.btnBet.BackColor = System.Drawing.Color.LightGreen
        Me.btnBet.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBet.Location = New System.Drawing.Point(160, 248)
        Me.btnBet.Name = "btnBet"
        Me.btnBet.Size = New System.Drawing.Size(72, 56)
        Me.btnBet.TabIndex = 11
        Me.btnBet.Text = "1 Bet"
        Me.btnBet.UseVisualStyleBackColor = False
        '
        'btnHigh
        '
        Me.btnHigh.BackColor = System.Drawing.Color.LightGreen
        Me.btnHigh.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHigh.Location = New System.Drawing.Point(256, 248)
        Me.btnHigh.Name = "btnHigh"
        Me.btnHigh.Size = New System.Drawing.Size(72, 56)
        Me.btnHigh.TabIndex = 12
        Me.btnHigh.Text = "High"
        Me.btnHigh.UseVisualStyleBackColor = False
        '
        'btnLow
        '
        Me.btnLow.BackColor = System.Drawing.Color.LightGreen
        Me.btnLow.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLow.Location = New System.Drawing.Point(336, 248)
        Me.btnLow.Name = "btnLow"
        Me.btnLow.Size = New System.Drawing.Size(72, 56)
        Me.btnLow.TabIndex = 13
        Me.btnLow.Text = "Low"
        Me.btnLow.UseVisualStyleBackColor = False
        '
        'btnDeal
        '
        Me.btnDeal.BackColor = System.Drawing.Color.LightGreen
        Me.btnDeal.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeal.Location = New System.Drawing.Point(416, 248)
        Me.btnDeal.Name = "btnDeal"
        Me.btnDeal.Size = New System.Drawing.Size(112, 56)
        Me.btnDeal.TabIndex = 14
        Me.btnDeal.Tag = "Deal"
        Me.btnDeal.Text = "Deal"
        Me.btnDeal.UseVisualStyleBackColor = False
        '
        'frmHiandLo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(536, 312)
        Me.Controls.Add(Me.btnDeal)
        Me.Controls.Add(Me.btnLow)
        Me.Controls.Add(Me.btnHigh)
        Me.Controls.Add(Me.btnBet)
        Me.Controls.Add(Me.btnMaxBet)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.lblCredit)
        Me.Controls.Add(Me.lblWin)
        Me.Controls.Add(Me.lblBet)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.pbCard2)
        Me.Controls.Add(Me.pbCard1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmHiandLo"
        Me.Text = "Hi-Lo Double"
        CType(Me.pbCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCard2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbCard1 As PictureBox
    Friend WithEvents pbCard2 As PictureBox
    Friend WithEvents lblMessage As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblBet As Label
    Friend WithEvents lblWin As Label
    Friend WithEvents lblCredit As Label
    Friend WithEvents btnHelp As Button
    Friend WithEvents btnMaxBet As Button
    Friend WithEvents btnBet As Button
    Friend WithEvents btnHigh As Button
    Friend WithEvents btnLow As Button
    Friend WithEvents btnDeal As Button
End Class
