Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.SeletctedHTML.Location = New System.Drawing.Point(1315, 65)
        Me.SeletctedHTML.Name = "SeletctedHTML"
        Me.SeletctedHTML.Size = New System.Drawing.Size(19, 14)
        Me.SeletctedHTML.TabIndex = 492
        Me.SeletctedHTML.Text = "***"
        Me.SeletctedHTML.Visible = False
        '
        'lbVideo
        '
        Me.lbVideo.AutoSize = True
        Me.lbVideo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVideo.Location = New System.Drawing.Point(1340, 65)
        Me.lbVideo.Name = "lbVideo"
        Me.lbVideo.Size = New System.Drawing.Size(19, 14)
        Me.lbVideo.TabIndex = 497
        Me.lbVideo.Text = "***"
        Me.lbVideo.Visible = False
        '
        'lbMusic
        '
        Me.lbMusic.AutoSize = True
        Me.lbMusic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMusic.Location = New System.Drawing.Point(1358, 65)
        Me.lbMusic.Name = "lbMusic"
        Me.lbMusic.Size = New System.Drawing.Size(19, 14)
        Me.lbMusic.TabIndex = 498
        Me.lbMusic.Text = "***"
        Me.lbMusic.Visible = False
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.txTXURLMy)
        Me.GroupBox26.Controls.Add(Me.Label64)
        Me.GroupBox26.Controls.Add(Me.Label65)
        Me.GroupBox26.Controls.Add(Me.txDirMy)
        Me.GroupBox26.Controls.Add(Me.Label66)
        Me.GroupBox26.Controls.Add(Me.Label67)
        Me.GroupBox26.Controls.Add(Me.txPassMy)
        Me.GroupBox26.Controls.Add(Me.txIDMy)
        Me.GroupBox26.Controls.Add(Me.Label68)
        Me.GroupBox26.Controls.Add(Me.Label69)
        Me.GroupBox26.Controls.Add(Me.txFTPMy)
        Me.GroupBox26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox26.Location = New System.Drawing.Point(995, 110)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox26.Size = New System.Drawing.Size(382, 127)
        Me.GroupBox26.TabIndex = 499
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "My Server for TX image and HTML"
        Me.GroupBox26.Visible = False
        '
        'txTXURLMy
        '
        Me.txTXURLMy.Location = New System.Drawing.Point(92, 100)
        Me.txTXURLMy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txTXURLMy.Name = "txTXURLMy"
        Me.txTXURLMy.Size = New System.Drawing.Size(284, 21)
        Me.txTXURLMy.TabIndex = 345
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 102)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(49, 15)
        Me.Label64.TabIndex = 344
        Me.Label64.Text = "TX URL"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Silver
        Me.Label65.Location = New System.Drawing.Point(6, 17)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(60, 15)
        Me.Label65.TabIndex = 328
        Me.Label65.Text = "ftpサーバー"
        '
        'txDirMy
        '
        Me.txDirMy.Location = New System.Drawing.Point(92, 79)
        Me.txDirMy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txDirMy.Name = "txDirMy"
        Me.txDirMy.Size = New System.Drawing.Size(284, 21)
        Me.txDirMy.TabIndex = 335
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(362, -3)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(14, 15)
        Me.Label66.TabIndex = 347
        Me.Label66.Text = "0"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Silver
        Me.Label67.Location = New System.Drawing.Point(6, 40)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(19, 15)
        Me.Label67.TabIndex = 329
        Me.Label67.Text = "ID"
        '
        'txPassMy
        '
        Me.txPassMy.Location = New System.Drawing.Point(92, 58)
        Me.txPassMy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txPassMy.Name = "txPassMy"
        Me.txPassMy.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txPassMy.Size = New System.Drawing.Size(284, 21)
        Me.txPassMy.TabIndex = 334
        '
        'txIDMy
        '
        Me.txIDMy.Location = New System.Drawing.Point(92, 36)
        Me.txIDMy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txIDMy.Name = "txIDMy"
        Me.txIDMy.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txIDMy.Size = New System.Drawing.Size(284, 21)
        Me.txIDMy.TabIndex = 333
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 61)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(54, 15)
        Me.Label68.TabIndex = 330
        Me.Label68.Text = "パスワード"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 83)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(23, 15)
        Me.Label69.TabIndex = 331
        Me.Label69.Text = "Dir"
        '
        'txFTPMy
        '
        Me.txFTPMy.Location = New System.Drawing.Point(93, 15)
        Me.txFTPMy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txFTPMy.Name = "txFTPMy"
        Me.txFTPMy.Size = New System.Drawing.Size(284, 21)
        Me.txFTPMy.TabIndex = 332
        '
        'Timer106
        '
        Me.Timer106.Interval = 2000
        '
        'Timer5
        '
        Me.Timer5.Interval = 2000
        '
        'Timer7
        '
        Me.Timer7.Interval = 15000
        '
        'Timer8
        '
        Me.Timer8.Interval = 15000
        '
        'Timer9
        '
        Me.Timer9.Interval = 1000
        '
        'MenuRX
        '
        Me.MenuRX.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasteClipboardToRX})
        Me.MenuRX.Name = "MenuRX"
        Me.MenuRX.Size = New System.Drawing.Size(188, 26)
        '
        'PasteClipboardToRX
        '
        Me.PasteClipboardToRX.Name = "PasteClipboardToRX"
        Me.PasteClipboardToRX.Size = New System.Drawing.Size(187, 22)
        Me.PasteClipboardToRX.Text = "Paste Clipboard to RX"
        '
        'Timer13
        '
        Me.Timer13.Interval = 500
        '
        'Timer15
        '
        Me.Timer15.Interval = 5000
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.Button68)
        Me.GroupBox38.Controls.Add(Me.TextBox4)
        Me.GroupBox38.Controls.Add(Me.Button32)
        Me.GroupBox38.Controls.Add(Me.Label42)
        Me.GroupBox38.Controls.Add(Me.ListBox7)
        Me.GroupBox38.Controls.Add(Me.ckLogo)
        Me.GroupBox38.Controls.Add(Me.ckQSLHTML)
        Me.GroupBox38.Controls.Add(Me.cmbEZTimming)
        Me.GroupBox38.Controls.Add(Me.Label28)
        Me.GroupBox38.Controls.Add(Me.PicSomething)
        Me.GroupBox38.Controls.Add(Me.Button14)
        Me.GroupBox38.Controls.Add(Me.Button9)
        Me.GroupBox38.Controls.Add(Me.Label47)
        Me.GroupBox38.Controls.Add(Me.lbYoniQ)
        Me.GroupBox38.Controls.Add(Me.lbEZOnAir)
        Me.GroupBox38.Controls.Add(Me.DataCheck)
        Me.GroupBox38.Controls.Add(Me.rxSNR)
        Me.GroupBox38.Controls.Add(Me.picTXY)
        Me.GroupBox38.Location = New System.Drawing.Point(553, 7)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(384, 252)
        Me.GroupBox38.TabIndex = 537
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "ETC"
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(245, 117)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(113, 25)
        Me.Button68.TabIndex = 581
        Me.Button68.Text = "Button68"
        Me.Button68.UseVisualStyleBackColor = True
        Me.Button68.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(30, 176)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(303, 21)
        Me.TextBox4.TabIndex = 580
        Me.TextBox4.Visible = False
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(66, 118)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(117, 29)
        Me.Button32.TabIndex = 579
        Me.Button32.Text = "Button32"
        Me.Button32.UseVisualStyleBackColor = True
        Me.Button32.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(39, 120)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(19, 15)
        Me.Label42.TabIndex = 578
        Me.Label42.Text = "***"
        Me.Label42.Visible = False
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.ItemHeight = 15
        Me.ListBox7.Location = New System.Drawing.Point(47, 154)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(241, 19)
        Me.ListBox7.TabIndex = 0
        Me.ListBox7.Visible = False
        '
        'cmbEZTimming
        '
        Me.cmbEZTimming.FormattingEnabled = True
        Me.cmbEZTimming.Items.AddRange(New Object() {"3", "4", "5", "6"})
        Me.cmbEZTimming.Location = New System.Drawing.Point(189, 227)
        Me.cmbEZTimming.Name = "cmbEZTimming"
        Me.cmbEZTimming.Size = New System.Drawing.Size(38, 23)
        Me.cmbEZTimming.TabIndex = 576
        Me.cmbEZTimming.Text = "3"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 230)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(175, 15)
        Me.Label28.TabIndex = 577
        Me.Label28.Text = "EZPix Connection timming sec"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(31, 71)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(119, 23)
        Me.Button14.TabIndex = 575
        Me.Button14.Text = "Get EZPix image1"
        Me.Button14.UseVisualStyleBackColor = True
        Me.Button14.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(31, 42)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(119, 23)
        Me.Button9.TabIndex = 574
        Me.Button9.Text = "Check Image"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'DataCheck
        '
        Me.DataCheck.AutoSize = True
        Me.DataCheck.Location = New System.Drawing.Point(11, 21)
        Me.DataCheck.Name = "DataCheck"
        Me.DataCheck.Size = New System.Drawing.Size(118, 19)
        Me.DataCheck.TabIndex = 567
        Me.DataCheck.Text = "Data Check Print"
        Me.DataCheck.UseVisualStyleBackColor = True
        Me.DataCheck.Visible = False
        '
        'picTXY
        '
        Me.picTXY.BackColor = System.Drawing.Color.DarkGray
        Me.picTXY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picTXY.Location = New System.Drawing.Point(116, 194)
        Me.picTXY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picTXY.Name = "picTXY"
        Me.picTXY.Size = New System.Drawing.Size(58, 23)
        Me.picTXY.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picTXY.TabIndex = 93
        Me.picTXY.TabStop = False
        Me.picTXY.Visible = False
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(986, 628)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(49, 24)
        Me.Button62.TabIndex = 538
        Me.Button62.Text = "Play"
        Me.Button62.UseVisualStyleBackColor = True
        Me.Button62.Visible = False
        '
        'Timer19
        '
        Me.Timer19.Interval = 1000
        '
        'txGifFont2
        '
        Me.txGifFont2.BackColor = System.Drawing.Color.Black
        Me.txGifFont2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txGifFont2.ForeColor = System.Drawing.Color.White
        Me.txGifFont2.Location = New System.Drawing.Point(997, 408)
        Me.txGifFont2.Name = "txGifFont2"
        Me.txGifFont2.Size = New System.Drawing.Size(82, 39)
        Me.txGifFont2.TabIndex = 566
        Me.txGifFont2.Text = "AA"
        Me.txGifFont2.Visible = False
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(960, 462)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(99, 36)
        Me.Button64.TabIndex = 568
        Me.Button64.Text = "Button64"
        Me.Button64.UseVisualStyleBackColor = True
        Me.Button64.Visible = False
        '
        'txGifFont12
        '
        Me.txGifFont12.BackColor = System.Drawing.Color.Black
        Me.txGifFont12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txGifFont12.ForeColor = System.Drawing.Color.White
        Me.txGifFont12.Location = New System.Drawing.Point(1087, 512)
        Me.txGifFont12.Name = "txGifFont12"
        Me.txGifFont12.Size = New System.Drawing.Size(82, 39)
        Me.txGifFont12.TabIndex = 570
        Me.txGifFont12.Text = "AA"
        Me.txGifFont12.Visible = False
        '
        'txGifFont10
        '
        Me.txGifFont10.BackColor = System.Drawing.Color.Black
        Me.txGifFont10.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txGifFont10.ForeColor = System.Drawing.Color.White
        Me.txGifFont10.Location = New System.Drawing.Point(1085, 446)
        Me.txGifFont10.Name = "txGifFont10"
        Me.txGifFont10.Size = New System.Drawing.Size(145, 50)
        Me.txGifFont10.TabIndex = 569
        Me.txGifFont10.Text = "AA"
        Me.txGifFont10.Visible = False
        '
        'Timer20
        '
        Me.Timer20.Interval = 3000
        '
        'Timer21
        '
        Me.Timer21.Interval = 3000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1351, 664)
        Me.Controls.Add(Me.GroupBox39)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Button10wMP3)
        Me.Controls.Add(Me.txGifFont12)
        Me.Controls.Add(Me.txGifFont10)
        Me.Controls.Add(Me.cmbS2)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.cmbS4)
        Me.Controls.Add(Me.txGifFont2)
        Me.Controls.Add(Me.txGifFont)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.GroupBox32)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.txEZOnAir)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.btMusic)
        Me.Controls.Add(Me.btVideo)
        Me.Controls.Add(Me.GroupBox26)
        Me.Controls.Add(Me.lbMusic)
        Me.Controls.Add(Me.lbVideo)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.SeletctedHTML)
        Me.Controls.Add(Me.lbHTML)
        Me.Controls.Add(Me.lstHTML)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.rxSNRm)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.GroupBox38)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmMain"
        Me.Text = " "
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.grSize.ResumeLayout(False)
        Me.grSize.PerformLayout()
        Me.ResizeImage.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.grPgm.ResumeLayout(False)
        Me.grPgm.PerformLayout()
        Me.grDigi.ResumeLayout(False)
        Me.grDigi.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PicLogo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRXClip2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRXClip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        CType(Me.picQSLLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picQSL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTXAdd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picTX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TX.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.RX.ResumeLayout(False)
        CType(Me.picRX5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRX4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRX3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRX0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.ConSlide.ResumeLayout(False)
        CType(Me.picSlide8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSlide1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSlide7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSlide4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSlide3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSlide5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSlide2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSlide6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbWall.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.picIcon5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIcon4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIcon3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIcon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIcon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.picTXW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWall1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.picDigi2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Digi.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.picDigi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.picHTML, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.picWallCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CSS.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.gAnime.ResumeLayout(False)
        Me.gAnime.PerformLayout()
        Me.RXM.ResumeLayout(False)
        CType(Me.picGIF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.grRXHTML.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        CType(Me.picGMSKHTML, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PicSomething, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.MenuRX.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        CType(Me.picTXY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
