Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lbMsg4
        '
        Me.lbMsg4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMsg4.ForeColor = System.Drawing.Color.White
        Me.lbMsg4.Location = New System.Drawing.Point(8, 120)
        Me.lbMsg4.Name = "lbMsg4"
        Me.lbMsg4.Size = New System.Drawing.Size(45, 15)
        Me.lbMsg4.TabIndex = 480
        Me.lbMsg4.Text = "Msg4>"
        Me.ToolTip1.SetToolTip(Me.lbMsg4, "Wheel to change size ")
        '
        'lbMsg3
        '
        Me.lbMsg3.AutoSize = True
        Me.lbMsg3.BackColor = System.Drawing.Color.Blue
        Me.lbMsg3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMsg3.ForeColor = System.Drawing.Color.White
        Me.lbMsg3.Location = New System.Drawing.Point(8, 79)
        Me.lbMsg3.Name = "lbMsg3"
        Me.lbMsg3.Size = New System.Drawing.Size(45, 15)
        Me.lbMsg3.TabIndex = 479
        Me.lbMsg3.Text = "Msg3>"
        Me.ToolTip1.SetToolTip(Me.lbMsg3, "Wheel to change size ")
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Yellow
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(8, 44)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(45, 15)
        Me.Label46.TabIndex = 454
        Me.Label46.Tag = ""
        Me.Label46.Text = "Msg2>"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Red
        Me.Label110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(8, 14)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(45, 15)
        Me.Label110.TabIndex = 453
        Me.Label110.Text = "Msg1>"
        '
        'PicTXAdd
        '
        Me.PicTXAdd.BackColor = System.Drawing.Color.Black
        Me.PicTXAdd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicTXAdd.Location = New System.Drawing.Point(162, 6)
        Me.PicTXAdd.Name = "PicTXAdd"
        Me.PicTXAdd.Size = New System.Drawing.Size(142, 98)
        Me.PicTXAdd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicTXAdd.TabIndex = 487
        Me.PicTXAdd.TabStop = False
        Me.PicTXAdd.Visible = False
        '
        'ckWall
        '
        Me.ckWall.AutoSize = True
        Me.ckWall.Location = New System.Drawing.Point(167, 557)
        Me.ckWall.Name = "ckWall"
        Me.ckWall.Size = New System.Drawing.Size(71, 19)
        Me.ckWall.TabIndex = 486
        Me.ckWall.Text = "Wall+TX"
        Me.ckWall.UseVisualStyleBackColor = True
        '
        'txFont4
        '
        Me.txFont4.BackColor = System.Drawing.Color.Black
        Me.txFont4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txFont4.ForeColor = System.Drawing.Color.White
        Me.txFont4.Location = New System.Drawing.Point(47, 298)
        Me.txFont4.Name = "txFont4"
        Me.txFont4.Size = New System.Drawing.Size(82, 39)
        Me.txFont4.TabIndex = 482
        Me.txFont4.Text = "AA"
        Me.txFont4.Visible = False
        '
        'txFont3
        '
        Me.txFont3.BackColor = System.Drawing.Color.Black
        Me.txFont3.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txFont3.ForeColor = System.Drawing.Color.White
        Me.txFont3.Location = New System.Drawing.Point(47, 242)
        Me.txFont3.Name = "txFont3"
        Me.txFont3.Size = New System.Drawing.Size(82, 50)
        Me.txFont3.TabIndex = 476
        Me.txFont3.Text = "AA"
        Me.txFont3.Visible = False
        '
        'lbPicture
        '
        Me.lbPicture.AutoSize = True
        Me.lbPicture.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPicture.Location = New System.Drawing.Point(8, 172)
        Me.lbPicture.Name = "lbPicture"
        Me.lbPicture.Size = New System.Drawing.Size(19, 14)
        Me.lbPicture.TabIndex = 471
        Me.lbPicture.Text = "***"
        Me.lbPicture.Visible = False
        '
        'lstSlide
        '
        Me.lstSlide.FormattingEnabled = True
        Me.lstSlide.ItemHeight = 15
        Me.lstSlide.Location = New System.Drawing.Point(10, 135)
        Me.lstSlide.Name = "lstSlide"
        Me.lstSlide.Size = New System.Drawing.Size(114, 34)
        Me.lstSlide.TabIndex = 470
        Me.lstSlide.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(369, 407)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 14)
        Me.Label10.TabIndex = 468
        Me.Label10.Text = "IMG Size"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txFont2
        '
        Me.txFont2.BackColor = System.Drawing.Color.Black
        Me.txFont2.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txFont2.ForeColor = System.Drawing.Color.White
        Me.txFont2.Location = New System.Drawing.Point(47, 79)
        Me.txFont2.Name = "txFont2"
        Me.txFont2.Size = New System.Drawing.Size(82, 50)
        Me.txFont2.TabIndex = 466
        Me.txFont2.Text = "AA"
        Me.txFont2.Visible = False
        '
        'txFont1
        '
        Me.txFont1.BackColor = System.Drawing.Color.Black
        Me.txFont1.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txFont1.ForeColor = System.Drawing.Color.White
        Me.txFont1.Location = New System.Drawing.Point(47, 23)
        Me.txFont1.Name = "txFont1"
        Me.txFont1.Size = New System.Drawing.Size(82, 50)
        Me.txFont1.TabIndex = 465
        Me.txFont1.Text = "AA"
        Me.txFont1.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox18)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.TextBox33)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.TextBox36)
        Me.GroupBox6.Controls.Add(Me.btHisGet)
        Me.GroupBox6.Controls.Add(Me.ckMulti)
        Me.GroupBox6.Controls.Add(Me.ckRX)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox6.Location = New System.Drawing.Point(316, 421)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(220, 63)
        Me.GroupBox6.TabIndex = 460
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "His Data"
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(46, 39)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(76, 21)
        Me.TextBox18.TabIndex = 450
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(125, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 15)
        Me.Label12.TabIndex = 448
        Me.Label12.Text = "SNR"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 41)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 15)
        Me.Label11.TabIndex = 449
        Me.Label11.Text = "Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(127, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 15)
        Me.Label5.TabIndex = 448
        Me.Label5.Text = "SNR"
        '
        'TextBox33
        '
        Me.TextBox33.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(46, 17)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(75, 21)
        Me.TextBox33.TabIndex = 447
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(4, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 15)
        Me.Label6.TabIndex = 449
        Me.Label6.Text = "Name"
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(160, 17)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(57, 21)
        Me.TextBox36.TabIndex = 451
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btHisGet
        '
        Me.btHisGet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHisGet.ForeColor = System.Drawing.Color.Red
        Me.btHisGet.Location = New System.Drawing.Point(4, 17)
        Me.btHisGet.Name = "btHisGet"
        Me.btHisGet.Size = New System.Drawing.Size(42, 21)
        Me.btHisGet.TabIndex = 452
        Me.btHisGet.Text = "Call"
        Me.btHisGet.UseVisualStyleBackColor = True
        '
        'ckMulti
        '
        Me.ckMulti.AutoSize = True
        Me.ckMulti.Location = New System.Drawing.Point(168, 41)
        Me.ckMulti.Name = "ckMulti"
        Me.ckMulti.Size = New System.Drawing.Size(51, 19)
        Me.ckMulti.TabIndex = 485
        Me.ckMulti.Text = "Multi"
        Me.ckMulti.UseVisualStyleBackColor = True
        '
        'ckRX
        '
        Me.ckRX.AutoSize = True
        Me.ckRX.Location = New System.Drawing.Point(126, 41)
        Me.ckRX.Name = "ckRX"
        Me.ckRX.Size = New System.Drawing.Size(42, 19)
        Me.ckRX.TabIndex = 469
        Me.ckRX.Text = "RX"
        Me.ckRX.UseVisualStyleBackColor = True
        '
        'btTX
        '
        Me.btTX.BackColor = System.Drawing.Color.LightGray
        Me.btTX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btTX.ForeColor = System.Drawing.Color.Red
        Me.btTX.Location = New System.Drawing.Point(447, 556)
        Me.btTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btTX.Name = "btTX"
        Me.btTX.Size = New System.Drawing.Size(93, 47)
        Me.btTX.TabIndex = 458
        Me.btTX.Text = "TX IMAGE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CALL/IMAGE"
        Me.btTX.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.r731)
        Me.GroupBox1.Controls.Add(Me.ckItalic)
        Me.GroupBox1.Controls.Add(Me.ckMsg5)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.ckMsg2)
        Me.GroupBox1.Controls.Add(Me.ckMsg4)
        Me.GroupBox1.Controls.Add(Me.ckMsg3)
        Me.GroupBox1.Controls.Add(Me.ckMsg1)
        Me.GroupBox1.Controls.Add(Me.rRRR2)
        Me.GroupBox1.Controls.Add(Me.rRRR1)
        Me.GroupBox1.Controls.Add(Me.txMsg2)
        Me.GroupBox1.Controls.Add(Me.rCQ1)
        Me.GroupBox1.Controls.Add(Me.txMsg1)
        Me.GroupBox1.Controls.Add(Me.btGet)
        Me.GroupBox1.Controls.Add(Me.cmbFontMemo)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 421)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(311, 129)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Message"
        '
        'r731
        '
        Me.r731.AutoSize = True
        Me.r731.Location = New System.Drawing.Point(147, 14)
        Me.r731.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.r731.Name = "r731"
        Me.r731.Size = New System.Drawing.Size(39, 19)
        Me.r731.TabIndex = 3
        Me.r731.Text = "73"
        Me.r731.UseVisualStyleBackColor = True
        '
        'ckItalic
        '
        Me.ckItalic.AutoSize = True
        Me.ckItalic.Location = New System.Drawing.Point(245, 106)
        Me.ckItalic.Name = "ckItalic"
        Me.ckItalic.Size = New System.Drawing.Size(51, 19)
        Me.ckItalic.TabIndex = 10
        Me.ckItalic.Text = "Italic"
        Me.ckItalic.UseVisualStyleBackColor = True
        '
        'ckMsg5
        '
        Me.ckMsg5.AutoSize = True
        Me.ckMsg5.Location = New System.Drawing.Point(245, 87)
        Me.ckMsg5.Name = "ckMsg5"
        Me.ckMsg5.Size = New System.Drawing.Size(63, 19)
        Me.ckMsg5.TabIndex = 475
        Me.ckMsg5.Text = "Report"
        Me.ckMsg5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(189, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 22)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Macro"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.LightGray
        Me.Button7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(165, 104)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 24)
        Me.Button7.TabIndex = 500
        Me.Button7.Text = "Set Font"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'ckMsg2
        '
        Me.ckMsg2.AutoSize = True
        Me.ckMsg2.Checked = True
        Me.ckMsg2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckMsg2.Location = New System.Drawing.Point(245, 32)
        Me.ckMsg2.Name = "ckMsg2"
        Me.ckMsg2.Size = New System.Drawing.Size(56, 19)
        Me.ckMsg2.TabIndex = 7
        Me.ckMsg2.Text = "Msg2"
        Me.ckMsg2.UseVisualStyleBackColor = True
        '
        'ckMsg4
        '
        Me.ckMsg4.AutoSize = True
        Me.ckMsg4.Location = New System.Drawing.Point(245, 69)
        Me.ckMsg4.Name = "ckMsg4"
        Me.ckMsg4.Size = New System.Drawing.Size(56, 19)
        Me.ckMsg4.TabIndex = 474
        Me.ckMsg4.Text = "Msg4"
        Me.ckMsg4.UseVisualStyleBackColor = True
        '
        'ckMsg3
        '
        Me.ckMsg3.AutoSize = True
        Me.ckMsg3.Location = New System.Drawing.Point(245, 51)
        Me.ckMsg3.Name = "ckMsg3"
        Me.ckMsg3.Size = New System.Drawing.Size(56, 19)
        Me.ckMsg3.TabIndex = 473
        Me.ckMsg3.Text = "Msg3"
        Me.ckMsg3.UseVisualStyleBackColor = True
        '
        'ckMsg1
        '
        Me.ckMsg1.AutoSize = True
        Me.ckMsg1.Checked = True
        Me.ckMsg1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckMsg1.Location = New System.Drawing.Point(245, 14)
        Me.ckMsg1.Name = "ckMsg1"
        Me.ckMsg1.Size = New System.Drawing.Size(56, 19)
        Me.ckMsg1.TabIndex = 6
        Me.ckMsg1.Text = "Msg1"
        Me.ckMsg1.UseVisualStyleBackColor = True
        '
        'rRRR2
        '
        Me.rRRR2.AutoSize = True
        Me.rRRR2.Location = New System.Drawing.Point(92, 14)
        Me.rRRR2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rRRR2.Name = "rRRR2"
        Me.rRRR2.Size = New System.Drawing.Size(57, 19)
        Me.rRRR2.TabIndex = 5
        Me.rRRR2.Text = "Nice2"
        Me.rRRR2.UseVisualStyleBackColor = True
        '
        'rRRR1
        '
        Me.rRRR1.AutoSize = True
        Me.rRRR1.Location = New System.Drawing.Point(47, 14)
        Me.rRRR1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rRRR1.Name = "rRRR1"
        Me.rRRR1.Size = New System.Drawing.Size(50, 19)
        Me.rRRR1.TabIndex = 4
        Me.rRRR1.Text = "Nice"
        Me.rRRR1.UseVisualStyleBackColor = True
        '
        'txMsg2
        '
        Me.txMsg2.Location = New System.Drawing.Point(3, 67)
        Me.txMsg2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txMsg2.Multiline = True
        Me.txMsg2.Name = "txMsg2"
        Me.txMsg2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txMsg2.Size = New System.Drawing.Size(237, 36)
        Me.txMsg2.TabIndex = 1
        Me.txMsg2.Text = "Hello All <DATE>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Test"
        '
        'rCQ1
        '
        Me.rCQ1.AutoSize = True
        Me.rCQ1.Location = New System.Drawing.Point(6, 14)
        Me.rCQ1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rCQ1.Name = "rCQ1"
        Me.rCQ1.Size = New System.Drawing.Size(43, 19)
        Me.rCQ1.TabIndex = 2
        Me.rCQ1.Text = "CQ"
        Me.rCQ1.UseVisualStyleBackColor = True
        '
        'txMsg1
        '
        Me.txMsg1.Location = New System.Drawing.Point(3, 33)
        Me.txMsg1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txMsg1.Multiline = True
        Me.txMsg1.Name = "txMsg1"
        Me.txMsg1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txMsg1.Size = New System.Drawing.Size(237, 34)
        Me.txMsg1.TabIndex = 1
        Me.txMsg1.Text = "CQ de <MY>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Test"
        '
        'btGet
        '
        Me.btGet.BackColor = System.Drawing.Color.LightGray
        Me.btGet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGet.ForeColor = System.Drawing.Color.Black
        Me.btGet.Location = New System.Drawing.Point(75, 104)
        Me.btGet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btGet.Name = "btGet"
        Me.btGet.Size = New System.Drawing.Size(48, 24)
        Me.btGet.TabIndex = 479
        Me.btGet.Text = "Get Font"
        Me.btGet.UseVisualStyleBackColor = False
        '
        'cmbFontMemo
        '
        Me.cmbFontMemo.FormattingEnabled = True
        Me.cmbFontMemo.Items.AddRange(New Object() {"Font1", "Font2", "Font3", "Font4", "Font5", "Font6", "Font7", "Font8", "Font9", "Font10"})
        Me.cmbFontMemo.Location = New System.Drawing.Point(3, 104)
        Me.cmbFontMemo.Name = "cmbFontMemo"
        Me.cmbFontMemo.Size = New System.Drawing.Size(73, 23)
        Me.cmbFontMemo.TabIndex = 477
        Me.cmbFontMemo.Text = "Font Memory"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.LightGray
        Me.Button13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(121, 104)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(46, 24)
        Me.Button13.TabIndex = 478
        Me.Button13.Text = "Save"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'picTX
        '
        Me.picTX.BackColor = System.Drawing.Color.DarkGray
        Me.picTX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picTX.ContextMenuStrip = Me.TX
        Me.picTX.Location = New System.Drawing.Point(0, 0)
        Me.picTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picTX.Name = "picTX"
        Me.picTX.Size = New System.Drawing.Size(537, 403)
        Me.picTX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picTX.TabIndex = 0
        Me.picTX.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picTX, "Right Click to show large image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Left Click to Copy to Clipboard")
        '
        'TX
        '
        Me.TX.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToClipBora, Me.PasteClipBoard, Me.ckReport, Me.GetReport, Me.QSLData, Me.LeftRight, Me.UpperLower, Me.PasteClipRX, Me.MessageMacro, Me.OpenLogoFolderT, Me.UseMyServer2, Me.RotateRight90, Me.RotateLeft90})
        Me.TX.Name = "TX"
        Me.TX.Size = New System.Drawing.Size(228, 290)
        '
        'CopyToClipBora
        '
        Me.CopyToClipBora.Name = "CopyToClipBora"
        Me.CopyToClipBora.Size = New System.Drawing.Size(227, 22)
        Me.CopyToClipBora.Text = "Copy to Clip Board"
        '
        'PasteClipBoard
        '
        Me.PasteClipBoard.Name = "PasteClipBoard"
        Me.PasteClipBoard.Size = New System.Drawing.Size(227, 22)
        Me.PasteClipBoard.Text = "Copy Clip Board for TX Image"
        '
        'ckReport
        '
        Me.ckReport.CheckOnClick = True
        Me.ckReport.Name = "ckReport"
        Me.ckReport.Size = New System.Drawing.Size(227, 22)
        Me.ckReport.Text = "Report Popup Off"
        '
        'GetReport
        '
        Me.GetReport.Name = "GetReport"
        Me.GetReport.Size = New System.Drawing.Size(227, 22)
        Me.GetReport.Text = "Get Report"
        '
        'QSLData
        '
        Me.QSLData.Name = "QSLData"
        Me.QSLData.Size = New System.Drawing.Size(227, 22)
        Me.QSLData.Text = "QSL Data"
        '
        'LeftRight
        '
        Me.LeftRight.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmbLR})
        Me.LeftRight.Name = "LeftRight"
        Me.LeftRight.Size = New System.Drawing.Size(227, 22)
        Me.LeftRight.Text = "Move Left-Right"
        Me.LeftRight.Visible = False
        '
        'cmbLR
        '
        Me.cmbLR.Items.AddRange(New Object() {"95", "90", "85", "80", "75", "70", "65", "60", "55", "50", "45", "40", "35", "30", "25", "20", "15", "10", "5"})
        Me.cmbLR.Name = "cmbLR"
        Me.cmbLR.Size = New System.Drawing.Size(121, 23)
        Me.cmbLR.Text = "50"
        '
        'UpperLower
        '
        Me.UpperLower.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmbUL})
        Me.UpperLower.Name = "UpperLower"
        Me.UpperLower.Size = New System.Drawing.Size(227, 22)
        Me.UpperLower.Text = "Move Upper - Lower"
        Me.UpperLower.Visible = False
        '
        'cmbUL
        '
        Me.cmbUL.Items.AddRange(New Object() {"95", "90", "85", "80", "75", "70", "65", "60", "55", "50", "45", "40", "35", "30", "25", "20", "15", "10", "5"})
        Me.cmbUL.Name = "cmbUL"
        Me.cmbUL.Size = New System.Drawing.Size(121, 23)
        Me.cmbUL.Text = "50"
        '
        'PasteClipRX
        '
        Me.PasteClipRX.Name = "PasteClipRX"
        Me.PasteClipRX.Size = New System.Drawing.Size(227, 22)
        Me.PasteClipRX.Text = "Paste Clip Board to RX image"
        '
        'MessageMacro
        '
        Me.MessageMacro.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Macro1, Me.Macro2, Me.Macro3, Me.Macro4})
        Me.MessageMacro.Name = "MessageMacro"
        Me.MessageMacro.Size = New System.Drawing.Size(227, 22)
        Me.MessageMacro.Text = "Message Macro"
        '
        'Macro1
        '
        Me.Macro1.CheckOnClick = True
        Me.Macro1.Name = "Macro1"
        Me.Macro1.Size = New System.Drawing.Size(117, 22)
        Me.Macro1.Text = "Macro 1"
        '
        'Macro2
        '
        Me.Macro2.CheckOnClick = True
        Me.Macro2.Name = "Macro2"
        Me.Macro2.Size = New System.Drawing.Size(117, 22)
        Me.Macro2.Text = "Macro 2"
        '
        'Macro3
        '
        Me.Macro3.CheckOnClick = True
        Me.Macro3.Name = "Macro3"
        Me.Macro3.Size = New System.Drawing.Size(117, 22)
        Me.Macro3.Text = "Macro 3"
        '
        'Macro4
        '
        Me.Macro4.CheckOnClick = True
        Me.Macro4.Name = "Macro4"
        Me.Macro4.Size = New System.Drawing.Size(117, 22)
        Me.Macro4.Text = "Macro 4"
        '
        'OpenLogoFolderT
        '
        Me.OpenLogoFolderT.Name = "OpenLogoFolderT"
        Me.OpenLogoFolderT.Size = New System.Drawing.Size(227, 22)
        Me.OpenLogoFolderT.Text = "Open Logo Folder"
        '
        'UseMyServer2
        '
        Me.UseMyServer2.CheckOnClick = True
        Me.UseMyServer2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmbMyServer2})
        Me.UseMyServer2.Name = "UseMyServer2"
        Me.UseMyServer2.Size = New System.Drawing.Size(227, 22)
        Me.UseMyServer2.Text = "Use My Server"
        Me.UseMyServer2.Visible = False
        '
        'cmbMyServer2
        '
        Me.cmbMyServer2.Items.AddRange(New Object() {"System Server"})
        Me.cmbMyServer2.Name = "cmbMyServer2"
        Me.cmbMyServer2.Size = New System.Drawing.Size(121, 23)
        Me.cmbMyServer2.Text = "Select My Server"
        '
        'RotateRight90
        '
        Me.RotateRight90.Name = "RotateRight90"
        Me.RotateRight90.Size = New System.Drawing.Size(227, 22)
        Me.RotateRight90.Text = "Rotate Right 90"
        '
        'RotateLeft90
        '
        Me.RotateLeft90.Name = "RotateLeft90"
        Me.RotateLeft90.Size = New System.Drawing.Size(227, 22)
        Me.RotateLeft90.Text = "Rotate Left 90"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Silver
        Me.TabPage2.Controls.Add(Me.ckRecMP3)
        Me.TabPage2.Controls.Add(Me.lbRXSize)
        Me.TabPage2.Controls.Add(Me.Button33)
        Me.TabPage2.Controls.Add(Me.CkGIFStop)
        Me.TabPage2.Controls.Add(Me.ComboBox7)
        Me.TabPage2.Controls.Add(Me.stHTMLClose)
        Me.TabPage2.Controls.Add(Me.CkGIFDisp)
        Me.TabPage2.Controls.Add(Me.Label70)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.ckOnlyHis)
        Me.TabPage2.Controls.Add(Me.Button36)
        Me.TabPage2.Controls.Add(Me.Button34)
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.cmbDigiJ)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.rxSNR0)
        Me.TabPage2.Controls.Add(Me.ckUpload)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.stClose)
        Me.TabPage2.Controls.Add(Me.ckRXPop)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.ListBox1)
        Me.TabPage2.Controls.Add(Me.ckSame)
        Me.TabPage2.Controls.Add(Me.ListBox9)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.TextBox17)
        Me.TabPage2.Controls.Add(Me.TextBox12)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.picRX0)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New System.Drawing.Size(541, 631)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "RX"
        '
        'ckRecMP3
        '
        Me.ckRecMP3.AutoSize = True
        Me.ckRecMP3.Checked = True
        Me.ckRecMP3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckRecMP3.Location = New System.Drawing.Point(391, 562)
        Me.ckRecMP3.Name = "ckRecMP3"
        Me.ckRecMP3.Size = New System.Drawing.Size(140, 19)
        Me.ckRecMP3.TabIndex = 537
        Me.ckRecMP3.Text = "Show mp3/mp4/html"
        Me.ckRecMP3.UseVisualStyleBackColor = True
        '
        'lbRXSize
        '
        Me.lbRXSize.AutoSize = True
        Me.lbRXSize.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRXSize.Location = New System.Drawing.Point(392, 408)
        Me.lbRXSize.Name = "lbRXSize"
        Me.lbRXSize.Size = New System.Drawing.Size(19, 15)
        Me.lbRXSize.TabIndex = 344
        Me.lbRXSize.Text = "***"
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.LightGray
        Me.Button33.ForeColor = System.Drawing.Color.Black
        Me.Button33.Location = New System.Drawing.Point(398, 584)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(59, 24)
        Me.Button33.TabIndex = 436
        Me.Button33.Text = "Open"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'CkGIFStop
        '
        Me.CkGIFStop.AutoSize = True
        Me.CkGIFStop.Location = New System.Drawing.Point(310, 609)
        Me.CkGIFStop.Name = "CkGIFStop"
        Me.CkGIFStop.Size = New System.Drawing.Size(73, 19)
        Me.CkGIFStop.TabIndex = 536
        Me.CkGIFStop.Text = "Stop GIF"
        Me.CkGIFStop.UseVisualStyleBackColor = True
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(260, 535)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(208, 23)
        Me.ComboBox7.TabIndex = 334
        '
        'stHTMLClose
        '
        Me.stHTMLClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stHTMLClose.Location = New System.Drawing.Point(273, 583)
        Me.stHTMLClose.Name = "stHTMLClose"
        Me.stHTMLClose.Size = New System.Drawing.Size(20, 21)
        Me.stHTMLClose.TabIndex = 439
        Me.stHTMLClose.Text = "10"
        Me.stHTMLClose.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CkGIFDisp
        '
        Me.CkGIFDisp.AutoSize = True
        Me.CkGIFDisp.Checked = True
        Me.CkGIFDisp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkGIFDisp.Location = New System.Drawing.Point(268, 562)
        Me.CkGIFDisp.Name = "CkGIFDisp"
        Me.CkGIFDisp.Size = New System.Drawing.Size(89, 19)
        Me.CkGIFDisp.TabIndex = 535
        Me.CkGIFDisp.Text = "Display GIF"
        Me.CkGIFDisp.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(296, 586)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(27, 15)
        Me.Label70.TabIndex = 442
        Me.Label70.Text = "sec"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(182, 586)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(83, 15)
        Me.Label71.TabIndex = 441
        Me.Label71.Text = "HTML Display"
        '
        'ckOnlyHis
        '
        Me.ckOnlyHis.AutoSize = True
        Me.ckOnlyHis.Location = New System.Drawing.Point(9, 562)
        Me.ckOnlyHis.Name = "ckOnlyHis"
        Me.ckOnlyHis.Size = New System.Drawing.Size(110, 19)
        Me.ckOnlyHis.TabIndex = 438
        Me.ckOnlyHis.Text = "Only His Image"
        Me.ckOnlyHis.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.LightGray
        Me.Button36.ForeColor = System.Drawing.Color.Black
        Me.Button36.Location = New System.Drawing.Point(468, 535)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(67, 23)
        Me.Button36.TabIndex = 437
        Me.Button36.Text = "DeleteRX"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.LightGray
        Me.Button34.ForeColor = System.Drawing.Color.Black
        Me.Button34.Location = New System.Drawing.Point(398, 607)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(59, 24)
        Me.Button34.TabIndex = 435
        Me.Button34.Text = "Refresh"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.LightGray
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(457, 607)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(78, 24)
        Me.Button12.TabIndex = 434
        Me.Button12.Text = "Manual Up"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'cmbDigiJ
        '
        Me.cmbDigiJ.FormattingEnabled = True
        Me.cmbDigiJ.Location = New System.Drawing.Point(94, 607)
        Me.cmbDigiJ.Name = "cmbDigiJ"
        Me.cmbDigiJ.Size = New System.Drawing.Size(100, 23)
        Me.cmbDigiJ.TabIndex = 342
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(7, 610)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(86, 15)
        Me.Label30.TabIndex = 343
        Me.Label30.Text = "Using DigiSIte"
        '
        'rxSNR0
        '
        Me.rxSNR0.AutoSize = True
        Me.rxSNR0.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rxSNR0.Location = New System.Drawing.Point(12, 408)
        Me.rxSNR0.Name = "rxSNR0"
        Me.rxSNR0.Size = New System.Drawing.Size(19, 15)
        Me.rxSNR0.TabIndex = 343
        Me.rxSNR0.Text = "***"
        '
        'ckUpload
        '
        Me.ckUpload.AutoSize = True
        Me.ckUpload.Location = New System.Drawing.Point(196, 610)
        Me.ckUpload.Name = "ckUpload"
        Me.ckUpload.Size = New System.Drawing.Size(93, 19)
        Me.ckUpload.TabIndex = 343
        Me.ckUpload.Text = "Auto Upload"
        Me.ckUpload.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(152, 586)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(27, 15)
        Me.Label13.TabIndex = 433
        Me.Label13.Text = "sec"
        '
        'stClose
        '
        Me.stClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stClose.Location = New System.Drawing.Point(128, 583)
        Me.stClose.Name = "stClose"
        Me.stClose.Size = New System.Drawing.Size(23, 21)
        Me.stClose.TabIndex = 432
        Me.stClose.Text = "5"
        Me.stClose.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ckRXPop
        '
        Me.ckRXPop.AutoSize = True
        Me.ckRXPop.Checked = True
        Me.ckRXPop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckRXPop.Location = New System.Drawing.Point(9, 585)
        Me.ckRXPop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ckRXPop.Name = "ckRXPop"
        Me.ckRXPop.Size = New System.Drawing.Size(119, 19)
        Me.ckRXPop.TabIndex = 431
        Me.ckRXPop.Text = "RX Image Popup"
        Me.ckRXPop.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightGray
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(457, 584)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(79, 24)
        Me.Button5.TabIndex = 430
        Me.Button5.Text = "WhoIsOnAir"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(329, 296)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(195, 49)
        Me.ListBox1.TabIndex = 429
        Me.ListBox1.Visible = False
        '
        'ckSame
        '
        Me.ckSame.AutoSize = True
        Me.ckSame.Location = New System.Drawing.Point(120, 562)
        Me.ckSame.Name = "ckSame"
        Me.ckSame.Size = New System.Drawing.Size(137, 19)
        Me.ckSame.TabIndex = 428
        Me.ckSame.Text = "Same not to Digisite"
        Me.ckSame.UseVisualStyleBackColor = True
        '
        'ListBox9
        '
        Me.ListBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.ItemHeight = 14
        Me.ListBox9.Location = New System.Drawing.Point(23, 28)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(286, 172)
        Me.ListBox9.Sorted = True
        Me.ListBox9.TabIndex = 342
        Me.ListBox9.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 540)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 15)
        Me.Label14.TabIndex = 330
        Me.Label14.Text = "Call"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(136, 540)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 15)
        Me.Label18.TabIndex = 332
        Me.Label18.Text = "Report"
        '
        'TextBox17
        '
        Me.TextBox17.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(41, 536)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(91, 21)
        Me.TextBox17.TabIndex = 331
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(184, 536)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(48, 21)
        Me.TextBox12.TabIndex = 333
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(233, 540)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 15)
        Me.Label9.TabIndex = 335
        Me.Label9.Text = "List"
        '
        'GroupBox2
        '
        Me.GroupBox2.ContextMenuStrip = Me.RX
        Me.GroupBox2.Controls.Add(Me.rxSNR5)
        Me.GroupBox2.Controls.Add(Me.rxSNR4)
        Me.GroupBox2.Controls.Add(Me.rxSNR3)
        Me.GroupBox2.Controls.Add(Me.rxSNR2)
        Me.GroupBox2.Controls.Add(Me.rxSNR1)
        Me.GroupBox2.Controls.Add(Me.picRX5)
        Me.GroupBox2.Controls.Add(Me.picRX4)
        Me.GroupBox2.Controls.Add(Me.picRX3)
        Me.GroupBox2.Controls.Add(Me.picRX2)
        Me.GroupBox2.Controls.Add(Me.picRX1)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(5, 423)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(530, 110)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'RX
        '
        Me.RX.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ckReject, Me.RXTabCopyToClip, Me.NoReceiveMyself, Me.RXDisplaySize, Me.NoDisplaySame, Me.DownloadVideoAndMusic, Me.MusicPlayTimeSec, Me.SendReceivingReport, Me.SendNoImg, Me.ShowRXLog, Me.CkGMSKOnly})
        Me.RX.Name = "RX"
        Me.RX.Size = New System.Drawing.Size(252, 246)
        '
        'ckReject
        '
        Me.ckReject.Checked = True
        Me.ckReject.CheckOnClick = True
        Me.ckReject.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckReject.Name = "ckReject"
        Me.ckReject.Size = New System.Drawing.Size(251, 22)
        Me.ckReject.Text = "Refuse Effective"
        '
        'RXTabCopyToClip
        '
        Me.RXTabCopyToClip.Name = "RXTabCopyToClip"
        Me.RXTabCopyToClip.Size = New System.Drawing.Size(251, 22)
        Me.RXTabCopyToClip.Text = "Copy to Clip Board"
        '
        'NoReceiveMyself
        '
        Me.NoReceiveMyself.Checked = True
        Me.NoReceiveMyself.CheckOnClick = True
        Me.NoReceiveMyself.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NoReceiveMyself.Name = "NoReceiveMyself"
        Me.NoReceiveMyself.Size = New System.Drawing.Size(251, 22)
        Me.NoReceiveMyself.Text = "No Receive Myself"
        '
        'RXDisplaySize
        '
        Me.RXDisplaySize.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RXSize})
        Me.RXDisplaySize.Name = "RXDisplaySize"
        Me.RXDisplaySize.Size = New System.Drawing.Size(251, 22)
        Me.RXDisplaySize.Text = "RX Display Size"
        '
        'RXSize
        '
        Me.RXSize.Items.AddRange(New Object() {"His Size", "1800", "1700", "1600", "1500", "1400", "1280", "1024"})
        Me.RXSize.Name = "RXSize"
        Me.RXSize.Size = New System.Drawing.Size(121, 23)
        Me.RXSize.Text = "1280"
        '
        'NoDisplaySame
        '
        Me.NoDisplaySame.AutoToolTip = True
        Me.NoDisplaySame.Checked = True
        Me.NoDisplaySame.CheckOnClick = True
        Me.NoDisplaySame.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NoDisplaySame.Name = "NoDisplaySame"
        Me.NoDisplaySame.Size = New System.Drawing.Size(251, 22)
        Me.NoDisplaySame.Text = "No Display Same Image on RX tab"
        '
        'DownloadVideoAndMusic
        '
        Me.DownloadVideoAndMusic.CheckOnClick = True
        Me.DownloadVideoAndMusic.Name = "DownloadVideoAndMusic"
        Me.DownloadVideoAndMusic.Size = New System.Drawing.Size(251, 22)
        Me.DownloadVideoAndMusic.Text = "Download Video and Music file"
        '
        'MusicPlayTimeSec
        '
        Me.MusicPlayTimeSec.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.txMusicPlayTime})
        Me.MusicPlayTimeSec.Name = "MusicPlayTimeSec"
        Me.MusicPlayTimeSec.Size = New System.Drawing.Size(251, 22)
        Me.MusicPlayTimeSec.Text = "Music Play Time sec"
        '
        'txMusicPlayTime
        '
        Me.txMusicPlayTime.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.txMusicPlayTime.Name = "txMusicPlayTime"
        Me.txMusicPlayTime.Size = New System.Drawing.Size(100, 23)
        Me.txMusicPlayTime.Tag = ""
        Me.txMusicPlayTime.Text = "30"
        '
        'SendReceivingReport
        '
        Me.SendReceivingReport.Checked = True
        Me.SendReceivingReport.CheckOnClick = True
        Me.SendReceivingReport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SendReceivingReport.Name = "SendReceivingReport"
        Me.SendReceivingReport.Size = New System.Drawing.Size(251, 22)
        Me.SendReceivingReport.Text = "Send Receiving Report"
        '
        'SendNoImg
        '
        Me.SendNoImg.Checked = True
        Me.SendNoImg.CheckOnClick = True
        Me.SendNoImg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SendNoImg.Name = "SendNoImg"
        Me.SendNoImg.Size = New System.Drawing.Size(251, 22)
        Me.SendNoImg.Text = "Send No and Same Image Report"
        '
        'ShowRXLog
        '
        Me.ShowRXLog.Enabled = False
        Me.ShowRXLog.Name = "ShowRXLog"
        Me.ShowRXLog.Size = New System.Drawing.Size(251, 22)
        Me.ShowRXLog.Text = "Show RX Log"
        '
        'CkGMSKOnly
        '
        Me.CkGMSKOnly.CheckOnClick = True
        Me.CkGMSKOnly.Name = "CkGMSKOnly"
        Me.CkGMSKOnly.Size = New System.Drawing.Size(251, 22)
        Me.CkGMSKOnly.Text = "GMSK Only"
        '
        'rxSNR5
        '
        Me.rxSNR5.AutoSize = True
        Me.rxSNR5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rxSNR5.Location = New System.Drawing.Point(419, 93)
        Me.rxSNR5.Name = "rxSNR5"
        Me.rxSNR5.Size = New System.Drawing.Size(19, 15)
        Me.rxSNR5.TabIndex = 12
        Me.rxSNR5.Text = "***"
        '
        'rxSNR4
        '
        Me.rxSNR4.AutoSize = True
        Me.rxSNR4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rxSNR4.Location = New System.Drawing.Point(317, 93)
        Me.rxSNR4.Name = "rxSNR4"
        Me.rxSNR4.Size = New System.Drawing.Size(19, 15)
        Me.rxSNR4.TabIndex = 11
        Me.rxSNR4.Text = "***"
        '
        'rxSNR3
        '
        Me.rxSNR3.AutoSize = True
        Me.rxSNR3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rxSNR3.Location = New System.Drawing.Point(211, 93)
        Me.rxSNR3.Name = "rxSNR3"
        Me.rxSNR3.Size = New System.Drawing.Size(19, 15)
        Me.rxSNR3.TabIndex = 10
        Me.rxSNR3.Text = "***"
        '
        'rxSNR2
        '
        Me.rxSNR2.AutoSize = True
        Me.rxSNR2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rxSNR2.Location = New System.Drawing.Point(108, 93)
        Me.rxSNR2.Name = "rxSNR2"
        Me.rxSNR2.Size = New System.Drawing.Size(19, 15)
        Me.rxSNR2.TabIndex = 9
        Me.rxSNR2.Text = "***"
        '
        'rxSNR1
        '
        Me.rxSNR1.AutoSize = True
        Me.rxSNR1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rxSNR1.Location = New System.Drawing.Point(9, 93)
        Me.rxSNR1.Name = "rxSNR1"
        Me.rxSNR1.Size = New System.Drawing.Size(19, 15)
        Me.rxSNR1.TabIndex = 8
        Me.rxSNR1.Text = "***"
        '
        'picRX5
        '
        Me.picRX5.BackColor = System.Drawing.Color.DarkGray
        Me.picRX5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picRX5.Location = New System.Drawing.Point(419, 16)
        Me.picRX5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picRX5.Name = "picRX5"
        Me.picRX5.Size = New System.Drawing.Size(100, 75)
        Me.picRX5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRX5.TabIndex = 7
        Me.picRX5.TabStop = False
        '
        'picRX4
        '
        Me.picRX4.BackColor = System.Drawing.Color.DarkGray
        Me.picRX4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picRX4.Location = New System.Drawing.Point(317, 16)
        Me.picRX4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picRX4.Name = "picRX4"
        Me.picRX4.Size = New System.Drawing.Size(100, 75)
        Me.picRX4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRX4.TabIndex = 6
        Me.picRX4.TabStop = False
        '
        'picRX3
        '
        Me.picRX3.BackColor = System.Drawing.Color.DarkGray
        Me.picRX3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picRX3.Location = New System.Drawing.Point(214, 16)
        Me.picRX3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picRX3.Name = "picRX3"
        Me.picRX3.Size = New System.Drawing.Size(100, 75)
        Me.picRX3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRX3.TabIndex = 5
        Me.picRX3.TabStop = False
        '
        'picRX2
        '
        Me.picRX2.BackColor = System.Drawing.Color.DarkGray
        Me.picRX2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picRX2.Location = New System.Drawing.Point(111, 16)
        Me.picRX2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picRX2.Name = "picRX2"
        Me.picRX2.Size = New System.Drawing.Size(100, 75)
        Me.picRX2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRX2.TabIndex = 4
        Me.picRX2.TabStop = False
        '
        'picRX1
        '
        Me.picRX1.BackColor = System.Drawing.Color.DarkGray
        Me.picRX1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picRX1.Location = New System.Drawing.Point(8, 16)
        Me.picRX1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picRX1.Name = "picRX1"
        Me.picRX1.Size = New System.Drawing.Size(100, 75)
        Me.picRX1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRX1.TabIndex = 3
        Me.picRX1.TabStop = False
        '
        'picRX0
        '
        Me.picRX0.BackColor = System.Drawing.Color.DarkGray
        Me.picRX0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picRX0.ContextMenuStrip = Me.RX
        Me.picRX0.Location = New System.Drawing.Point(10, 10)
        Me.picRX0.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picRX0.Name = "picRX0"
        Me.picRX0.Size = New System.Drawing.Size(522, 380)
        Me.picRX0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRX0.TabIndex = 1
        Me.picRX0.TabStop = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Silver
        Me.TabPage8.Controls.Add(Me.GroupBox21)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(541, 631)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "Slide"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.GroupBox24)
        Me.GroupBox21.Controls.Add(Me.txSave)
        Me.GroupBox21.Controls.Add(Me.lbS8)
        Me.GroupBox21.Controls.Add(Me.lbS7)
        Me.GroupBox21.Controls.Add(Me.lbS6)
        Me.GroupBox21.Controls.Add(Me.lbS5)
        Me.GroupBox21.Controls.Add(Me.lbS4)
        Me.GroupBox21.Controls.Add(Me.lbS3)
        Me.GroupBox21.Controls.Add(Me.lbS2)
        Me.GroupBox21.Controls.Add(Me.lbS1)
        Me.GroupBox21.Controls.Add(Me.lbTitle)
        Me.GroupBox21.Controls.Add(Me.txSlide)
        Me.GroupBox21.Controls.Add(Me.txSlideMenu)
        Me.GroupBox21.Controls.Add(Me.Button47)
        Me.GroupBox21.Controls.Add(Me.Button46)
        Me.GroupBox21.Controls.Add(Me.Button45)
        Me.GroupBox21.Controls.Add(Me.lstSlideMenu)
        Me.GroupBox21.Controls.Add(Me.lbSlide8)
        Me.GroupBox21.Controls.Add(Me.lbSlide7)
        Me.GroupBox21.Controls.Add(Me.lbSlide6)
        Me.GroupBox21.Controls.Add(Me.lbSlide5)
        Me.GroupBox21.Controls.Add(Me.picSlide8)
        Me.GroupBox21.Controls.Add(Me.picSlide1)
        Me.GroupBox21.Controls.Add(Me.picSlide7)
        Me.GroupBox21.Controls.Add(Me.picSlide4)
        Me.GroupBox21.Controls.Add(Me.picSlide3)
        Me.GroupBox21.Controls.Add(Me.picSlide5)
        Me.GroupBox21.Controls.Add(Me.lbSlide4)
        Me.GroupBox21.Controls.Add(Me.lbSlide3)
        Me.GroupBox21.Controls.Add(Me.lbSlide2)
        Me.GroupBox21.Controls.Add(Me.lbSlide1)
        Me.GroupBox21.Controls.Add(Me.picSlide2)
        Me.GroupBox21.Controls.Add(Me.picSlide6)
        Me.GroupBox21.Controls.Add(Me.PictureBox10)
        Me.GroupBox21.Location = New System.Drawing.Point(3, 1)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(532, 360)
        Me.GroupBox21.TabIndex = 483
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Slide Image"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.ckWMSG)
        Me.GroupBox24.Controls.Add(Me.SelectTXimg)
        Me.GroupBox24.Controls.Add(Me.Label52)
        Me.GroupBox24.Location = New System.Drawing.Point(191, 313)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(328, 41)
        Me.GroupBox24.TabIndex = 499
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Image Data"
        '
        'ckWMSG
        '
        Me.ckWMSG.AutoSize = True
        Me.ckWMSG.Location = New System.Drawing.Point(194, 19)
        Me.ckWMSG.Name = "ckWMSG"
        Me.ckWMSG.Size = New System.Drawing.Size(91, 19)
        Me.ckWMSG.TabIndex = 502
        Me.ckWMSG.Text = "W/Message"
        Me.ckWMSG.UseVisualStyleBackColor = True
        '
        'SelectTXimg
        '
        Me.SelectTXimg.FormattingEnabled = True
        Me.SelectTXimg.Items.AddRange(New Object() {"None", "TX", "Slide1", "Slide2", "Slide3", "Slide4", "Slide5", "Slide6", "Slide7", "Slide8"})
        Me.SelectTXimg.Location = New System.Drawing.Point(109, 15)
        Me.SelectTXimg.Name = "SelectTXimg"
        Me.SelectTXimg.Size = New System.Drawing.Size(63, 23)
        Me.SelectTXimg.TabIndex = 498
        Me.SelectTXimg.Text = "TX"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(4, 18)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(103, 15)
        Me.Label52.TabIndex = 494
        Me.Label52.Text = "<MYPIC><BACK>"
        '
        'txSave
        '
        Me.txSave.Location = New System.Drawing.Point(300, 285)
        Me.txSave.Name = "txSave"
        Me.txSave.Size = New System.Drawing.Size(222, 21)
        Me.txSave.TabIndex = 495
        '
        'lbS8
        '
        Me.lbS8.AutoSize = True
        Me.lbS8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbS8.Location = New System.Drawing.Point(409, 138)
        Me.lbS8.Name = "lbS8"
        Me.lbS8.Size = New System.Drawing.Size(19, 14)
        Me.lbS8.TabIndex = 494
        Me.lbS8.Text = "***"
        Me.lbS8.Visible = False
        '
        'lbS7
        '
        Me.lbS7.AutoSize = True
        Me.lbS7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbS7.Location = New System.Drawing.Point(309, 138)
        Me.lbS7.Name = "lbS7"
        Me.lbS7.Size = New System.Drawing.Size(19, 14)
        Me.lbS7.TabIndex = 493
        Me.lbS7.Text = "***"
        Me.lbS7.Visible = False
        '
        'lbS6
        '
        Me.lbS6.AutoSize = True
        Me.lbS6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbS6.Location = New System.Drawing.Point(177, 138)
        Me.lbS6.Name = "lbS6"
        Me.lbS6.Size = New System.Drawing.Size(19, 14)
        Me.lbS6.TabIndex = 492
        Me.lbS6.Text = "***"
        Me.lbS6.Visible = False
        '
        'lbS5
        '
        Me.lbS5.AutoSize = True
        Me.lbS5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbS5.Location = New System.Drawing.Point(37, 139)
        Me.lbS5.Name = "lbS5"
        Me.lbS5.Size = New System.Drawing.Size(19, 14)
        Me.lbS5.TabIndex = 491
        Me.lbS5.Text = "***"
        Me.lbS5.Visible = False
        '
        'lbS4
        '
        Me.lbS4.AutoSize = True
        Me.lbS4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbS4.Location = New System.Drawing.Point(409, 59)
        Me.lbS4.Name = "lbS4"
        Me.lbS4.Size = New System.Drawing.Size(19, 14)
        Me.lbS4.TabIndex = 490
        Me.lbS4.Text = "***"
        Me.lbS4.Visible = False
        '
        'lbS3
        '
        Me.lbS3.AutoSize = True
        Me.lbS3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbS3.Location = New System.Drawing.Point(316, 60)
        Me.lbS3.Name = "lbS3"
        Me.lbS3.Size = New System.Drawing.Size(19, 14)
        Me.lbS3.TabIndex = 489
        Me.lbS3.Text = "***"
        Me.lbS3.Visible = False
        '
        'lbS2
        '
        Me.lbS2.AutoSize = True
        Me.lbS2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbS2.Location = New System.Drawing.Point(189, 60)
        Me.lbS2.Name = "lbS2"
        Me.lbS2.Size = New System.Drawing.Size(19, 14)
        Me.lbS2.TabIndex = 488
        Me.lbS2.Text = "***"
        Me.lbS2.Visible = False
        '
        'lbS1
        '
        Me.lbS1.AutoSize = True
        Me.lbS1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbS1.Location = New System.Drawing.Point(51, 60)
        Me.lbS1.Name = "lbS1"
        Me.lbS1.Size = New System.Drawing.Size(19, 14)
        Me.lbS1.TabIndex = 487
        Me.lbS1.Text = "***"
        Me.lbS1.Visible = False
        '
        'lbTitle
        '
        Me.lbTitle.AutoSize = True
        Me.lbTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTitle.Location = New System.Drawing.Point(13, 342)
        Me.lbTitle.Name = "lbTitle"
        Me.lbTitle.Size = New System.Drawing.Size(19, 14)
        Me.lbTitle.TabIndex = 484
        Me.lbTitle.Text = "***"
        '
        'txSlide
        '
        Me.txSlide.Location = New System.Drawing.Point(300, 228)
        Me.txSlide.Name = "txSlide"
        Me.txSlide.Size = New System.Drawing.Size(222, 21)
        Me.txSlide.TabIndex = 483
        '
        'txSlideMenu
        '
        Me.txSlideMenu.Location = New System.Drawing.Point(300, 250)
        Me.txSlideMenu.Multiline = True
        Me.txSlideMenu.Name = "txSlideMenu"
        Me.txSlideMenu.Size = New System.Drawing.Size(222, 34)
        Me.txSlideMenu.TabIndex = 482
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.LightGray
        Me.Button47.ForeColor = System.Drawing.Color.Black
        Me.Button47.Location = New System.Drawing.Point(188, 284)
        Me.Button47.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(111, 24)
        Me.Button47.TabIndex = 481
        Me.Button47.Text = "Save Combi'n"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.LightGray
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.Location = New System.Drawing.Point(188, 227)
        Me.Button46.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(111, 24)
        Me.Button46.TabIndex = 480
        Me.Button46.Text = "Open Img Folder"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.LightGray
        Me.Button45.ForeColor = System.Drawing.Color.Black
        Me.Button45.Location = New System.Drawing.Point(188, 250)
        Me.Button45.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(111, 34)
        Me.Button45.TabIndex = 479
        Me.Button45.Text = "Set Slide Folder"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'lstSlideMenu
        '
        Me.lstSlideMenu.ContextMenuStrip = Me.ConSlide
        Me.lstSlideMenu.FormattingEnabled = True
        Me.lstSlideMenu.ItemHeight = 15
        Me.lstSlideMenu.Location = New System.Drawing.Point(13, 228)
        Me.lstSlideMenu.Name = "lstSlideMenu"
        Me.lstSlideMenu.Size = New System.Drawing.Size(174, 109)
    End Sub

End Class
