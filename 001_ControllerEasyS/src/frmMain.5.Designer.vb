Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txSNRH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txHisH.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txHisH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txHisH.Location = New System.Drawing.Point(47, 15)
        Me.txHisH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txHisH.Name = "txHisH"
        Me.txHisH.Size = New System.Drawing.Size(54, 21)
        Me.txHisH.TabIndex = 492
        Me.txHisH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btUpRX
        '
        Me.btUpRX.BackColor = System.Drawing.Color.LightGray
        Me.btUpRX.ForeColor = System.Drawing.Color.Black
        Me.btUpRX.Location = New System.Drawing.Point(3, 61)
        Me.btUpRX.Name = "btUpRX"
        Me.btUpRX.Size = New System.Drawing.Size(270, 24)
        Me.btUpRX.TabIndex = 538
        Me.btUpRX.Text = "Upload RX as Call_received.jpg"
        Me.btUpRX.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.Red
        Me.Button49.Location = New System.Drawing.Point(5, 15)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(42, 21)
        Me.Button49.TabIndex = 497
        Me.Button49.Text = "Call"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(106, 18)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(33, 15)
        Me.Label50.TabIndex = 493
        Me.Label50.Text = "SNR"
        '
        'txNameH
        '
        Me.txNameH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNameH.Location = New System.Drawing.Point(47, 37)
        Me.txNameH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txNameH.Name = "txNameH"
        Me.txNameH.Size = New System.Drawing.Size(154, 21)
        Me.txNameH.TabIndex = 495
        Me.txNameH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lb29
        '
        Me.Lb29.AutoSize = True
        Me.Lb29.Location = New System.Drawing.Point(28, 281)
        Me.Lb29.Name = "Lb29"
        Me.Lb29.Size = New System.Drawing.Size(12, 15)
        Me.Lb29.TabIndex = 504
        Me.Lb29.Text = "x"
        '
        'msgH3
        '
        Me.msgH3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgH3.Location = New System.Drawing.Point(52, 218)
        Me.msgH3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.msgH3.Multiline = True
        Me.msgH3.Name = "msgH3"
        Me.msgH3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.msgH3.Size = New System.Drawing.Size(155, 40)
        Me.msgH3.TabIndex = 475
        Me.msgH3.Text = "<GM>"
        '
        'msgH2
        '
        Me.msgH2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgH2.Location = New System.Drawing.Point(52, 178)
        Me.msgH2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.msgH2.Multiline = True
        Me.msgH2.Name = "msgH2"
        Me.msgH2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.msgH2.Size = New System.Drawing.Size(155, 40)
        Me.msgH2.TabIndex = 1
        Me.msgH2.Text = "Hello All <DATE>"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(6, 40)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 15)
        Me.Label51.TabIndex = 494
        Me.Label51.Text = "Name"
        '
        'msgH4
        '
        Me.msgH4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgH4.Location = New System.Drawing.Point(52, 258)
        Me.msgH4.Multiline = True
        Me.msgH4.Name = "msgH4"
        Me.msgH4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.msgH4.Size = New System.Drawing.Size(155, 37)
        Me.msgH4.TabIndex = 485
        '
        'msgH1
        '
        Me.msgH1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.msgH1.Location = New System.Drawing.Point(52, 138)
        Me.msgH1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.msgH1.Multiline = True
        Me.msgH1.Name = "msgH1"
        Me.msgH1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.msgH1.Size = New System.Drawing.Size(155, 40)
        Me.msgH1.TabIndex = 1
        Me.msgH1.Text = "Simple CQ de <MY>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        '
        'ckToTX
        '
        Me.ckToTX.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ckToTX.AutoSize = True
        Me.ckToTX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckToTX.Location = New System.Drawing.Point(121, 89)
        Me.ckToTX.Name = "ckToTX"
        Me.ckToTX.Size = New System.Drawing.Size(80, 19)
        Me.ckToTX.TabIndex = 502
        Me.ckToTX.Text = "To TX Img"
        Me.ckToTX.UseVisualStyleBackColor = True
        '
        'rRecHTML
        '
        Me.rRecHTML.BackColor = System.Drawing.Color.LightGray
        Me.rRecHTML.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rRecHTML.ForeColor = System.Drawing.Color.Red
        Me.rRecHTML.Location = New System.Drawing.Point(208, 258)
        Me.rRecHTML.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rRecHTML.Name = "rRecHTML"
        Me.rRecHTML.Size = New System.Drawing.Size(68, 38)
        Me.rRecHTML.TabIndex = 501
        Me.rRecHTML.Text = "Received" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HTML"
        Me.rRecHTML.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.LightGray
        Me.Button48.ForeColor = System.Drawing.Color.Black
        Me.Button48.Location = New System.Drawing.Point(208, 99)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(68, 42)
        Me.Button48.TabIndex = 476
        Me.Button48.Text = "MSG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Macro"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'ckMsgH4
        '
        Me.ckMsgH4.AutoSize = True
        Me.ckMsgH4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckMsgH4.Location = New System.Drawing.Point(3, 258)
        Me.ckMsgH4.Name = "ckMsgH4"
        Me.ckMsgH4.Size = New System.Drawing.Size(52, 18)
        Me.ckMsgH4.TabIndex = 474
        Me.ckMsgH4.Text = "Msg4"
        Me.ckMsgH4.UseVisualStyleBackColor = True
        '
        'ckMsgH3
        '
        Me.ckMsgH3.AutoSize = True
        Me.ckMsgH3.Checked = True
        Me.ckMsgH3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckMsgH3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckMsgH3.Location = New System.Drawing.Point(3, 218)
        Me.ckMsgH3.Name = "ckMsgH3"
        Me.ckMsgH3.Size = New System.Drawing.Size(52, 18)
        Me.ckMsgH3.TabIndex = 473
        Me.ckMsgH3.Text = "Msg3"
        Me.ckMsgH3.UseVisualStyleBackColor = True
        '
        'ckMsgH2
        '
        Me.ckMsgH2.AutoSize = True
        Me.ckMsgH2.Checked = True
        Me.ckMsgH2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckMsgH2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckMsgH2.Location = New System.Drawing.Point(3, 177)
        Me.ckMsgH2.Name = "ckMsgH2"
        Me.ckMsgH2.Size = New System.Drawing.Size(52, 18)
        Me.ckMsgH2.TabIndex = 7
        Me.ckMsgH2.Text = "Msg2"
        Me.ckMsgH2.UseVisualStyleBackColor = True
        '
        'ckReverse
        '
        Me.ckReverse.AutoSize = True
        Me.ckReverse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckReverse.Location = New System.Drawing.Point(5, 89)
        Me.ckReverse.Name = "ckReverse"
        Me.ckReverse.Size = New System.Drawing.Size(115, 19)
        Me.ckReverse.TabIndex = 490
        Me.ckReverse.Text = "Msg3/4 Reverse"
        Me.ckReverse.UseVisualStyleBackColor = True
        '
        'btHTML
        '
        Me.btHTML.BackColor = System.Drawing.Color.LightGray
        Me.btHTML.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHTML.ForeColor = System.Drawing.Color.Red
        Me.btHTML.Location = New System.Drawing.Point(208, 177)
        Me.btHTML.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btHTML.Name = "btHTML"
        Me.btHTML.Size = New System.Drawing.Size(68, 41)
        Me.btHTML.TabIndex = 481
        Me.btHTML.Text = "TX HTML"
        Me.btHTML.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.LightGray
        Me.Button40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.Red
        Me.Button40.Location = New System.Drawing.Point(208, 218)
        Me.Button40.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(68, 41)
        Me.Button40.TabIndex = 480
        Me.Button40.Text = "HALT"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'ckMsgH1
        '
        Me.ckMsgH1.AutoSize = True
        Me.ckMsgH1.Checked = True
        Me.ckMsgH1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckMsgH1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckMsgH1.Location = New System.Drawing.Point(3, 138)
        Me.ckMsgH1.Name = "ckMsgH1"
        Me.ckMsgH1.Size = New System.Drawing.Size(52, 18)
        Me.ckMsgH1.TabIndex = 6
        Me.ckMsgH1.Text = "Msg1"
        Me.ckMsgH1.UseVisualStyleBackColor = True
        '
        'rCQH3
        '
        Me.rCQH3.AutoSize = True
        Me.rCQH3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCQH3.Location = New System.Drawing.Point(107, 111)
        Me.rCQH3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rCQH3.Name = "rCQH3"
        Me.rCQH3.Size = New System.Drawing.Size(57, 19)
        Me.rCQH3.TabIndex = 5
        Me.rCQH3.Text = "Nice2"
        Me.rCQH3.UseVisualStyleBackColor = True
        '
        'btWebCheck
        '
        Me.btWebCheck.BackColor = System.Drawing.Color.LightGray
        Me.btWebCheck.ForeColor = System.Drawing.Color.Red
        Me.btWebCheck.Location = New System.Drawing.Point(208, 140)
        Me.btWebCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btWebCheck.Name = "btWebCheck"
        Me.btWebCheck.Size = New System.Drawing.Size(68, 38)
        Me.btWebCheck.TabIndex = 478
        Me.btWebCheck.Text = "Check WebSite"
        Me.btWebCheck.UseVisualStyleBackColor = False
        '
        'rCQH4
        '
        Me.rCQH4.AutoSize = True
        Me.rCQH4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCQH4.Location = New System.Drawing.Point(167, 111)
        Me.rCQH4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rCQH4.Name = "rCQH4"
        Me.rCQH4.Size = New System.Drawing.Size(39, 19)
        Me.rCQH4.TabIndex = 3
        Me.rCQH4.Text = "73"
        Me.rCQH4.UseVisualStyleBackColor = True
        '
        'rCQH2
        '
        Me.rCQH2.AutoSize = True
        Me.rCQH2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCQH2.Location = New System.Drawing.Point(55, 111)
        Me.rCQH2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rCQH2.Name = "rCQH2"
        Me.rCQH2.Size = New System.Drawing.Size(50, 19)
        Me.rCQH2.TabIndex = 4
        Me.rCQH2.Text = "Nice"
        Me.rCQH2.UseVisualStyleBackColor = True
        '
        'rCQH1
        '
        Me.rCQH1.AutoSize = True
        Me.rCQH1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rCQH1.Location = New System.Drawing.Point(5, 111)
        Me.rCQH1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rCQH1.Name = "rCQH1"
        Me.rCQH1.Size = New System.Drawing.Size(43, 19)
        Me.rCQH1.TabIndex = 2
        Me.rCQH1.Text = "CQ"
        Me.rCQH1.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.btUploadGMSK)
        Me.GroupBox18.Controls.Add(Me.btUploadVideoGMSK)
        Me.GroupBox18.Controls.Add(Me.Button38)
        Me.GroupBox18.Controls.Add(Me.txTemplate)
        Me.GroupBox18.Controls.Add(Me.Label44)
        Me.GroupBox18.Controls.Add(Me.ckPC)
        Me.GroupBox18.Controls.Add(Me.Label43)
        Me.GroupBox18.Controls.Add(Me.picWallCheck)
        Me.GroupBox18.Controls.Add(Me.cbWall)
        Me.GroupBox18.Controls.Add(Me.ckTemplate)
        Me.GroupBox18.Controls.Add(Me.rUser2)
        Me.GroupBox18.Controls.Add(Me.Label53)
        Me.GroupBox18.Controls.Add(Me.rUser1)
        Me.GroupBox18.Controls.Add(Me.rUser0)
        Me.GroupBox18.Controls.Add(Me.btUploadAllImage)
        Me.GroupBox18.Controls.Add(Me.btPlayMusic)
        Me.GroupBox18.Controls.Add(Me.btUploadMusic)
        Me.GroupBox18.Controls.Add(Me.btLoadMusic)
        Me.GroupBox18.Controls.Add(Me.ListBox6)
        Me.GroupBox18.Controls.Add(Me.btPlayVideo)
        Me.GroupBox18.Controls.Add(Me.btLoadVideo)
        Me.GroupBox18.Controls.Add(Me.btUpload)
        Me.GroupBox18.Controls.Add(Me.Button37)
        Me.GroupBox18.Controls.Add(Me.btUploadVideo)
        Me.GroupBox18.Location = New System.Drawing.Point(4, 326)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(251, 301)
        Me.GroupBox18.TabIndex = 0
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Template"
        '
        'btUploadGMSK
        '
        Me.btUploadGMSK.BackColor = System.Drawing.Color.LightGray
        Me.btUploadGMSK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUploadGMSK.ForeColor = System.Drawing.Color.Red
        Me.btUploadGMSK.Location = New System.Drawing.Point(158, 208)
        Me.btUploadGMSK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btUploadGMSK.Name = "btUploadGMSK"
        Me.btUploadGMSK.Size = New System.Drawing.Size(91, 25)
        Me.btUploadGMSK.TabIndex = 515
        Me.btUploadGMSK.Text = "Up GMSK HTML"
        Me.btUploadGMSK.UseVisualStyleBackColor = False
        '
        'btUploadVideoGMSK
        '
        Me.btUploadVideoGMSK.BackColor = System.Drawing.Color.LightGray
        Me.btUploadVideoGMSK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUploadVideoGMSK.ForeColor = System.Drawing.Color.Red
        Me.btUploadVideoGMSK.Location = New System.Drawing.Point(2, 208)
        Me.btUploadVideoGMSK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btUploadVideoGMSK.Name = "btUploadVideoGMSK"
        Me.btUploadVideoGMSK.Size = New System.Drawing.Size(84, 25)
        Me.btUploadVideoGMSK.TabIndex = 514
        Me.btUploadVideoGMSK.Text = "Upload GMSK"
        Me.btUploadVideoGMSK.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.LightGray
        Me.Button38.ForeColor = System.Drawing.Color.Black
        Me.Button38.Location = New System.Drawing.Point(206, 30)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(42, 23)
        Me.Button38.TabIndex = 486
        Me.Button38.Text = "Set"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'txTemplate
        '
        Me.txTemplate.Location = New System.Drawing.Point(6, 31)
        Me.txTemplate.Name = "txTemplate"
        Me.txTemplate.Size = New System.Drawing.Size(201, 21)
        Me.txTemplate.TabIndex = 485
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(95, 260)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 14)
        Me.Label44.TabIndex = 513
        Me.Label44.Text = "*******"
        '
        'ckPC
        '
        Me.ckPC.AutoSize = True
        Me.ckPC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckPC.Location = New System.Drawing.Point(3, 237)
        Me.ckPC.Name = "ckPC"
        Me.ckPC.Size = New System.Drawing.Size(72, 19)
        Me.ckPC.TabIndex = 492
        Me.ckPC.Text = "PC Data"
        Me.ckPC.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(6, 260)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(35, 14)
        Me.Label43.TabIndex = 504
        Me.Label43.Text = "*******"
        '
        'picWallCheck
        '
        Me.picWallCheck.BackColor = System.Drawing.Color.DarkGray
        Me.picWallCheck.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWallCheck.Location = New System.Drawing.Point(191, 261)
        Me.picWallCheck.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWallCheck.Name = "picWallCheck"
        Me.picWallCheck.Size = New System.Drawing.Size(52, 31)
        Me.picWallCheck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWallCheck.TabIndex = 512
        Me.picWallCheck.TabStop = False
        '
        'cbWall
        '
        Me.cbWall.FormattingEnabled = True
        Me.cbWall.Items.AddRange(New Object() {"None", "Slide1", "Slide2", "Slide3", "Slide4", "Slide5", "Slide6", "Slide7", "Slide8", "Wall1", "Wall2", "Wall3", "Wall4", "Wall5", "Wall6", "Wall7", "Wall8", "TX", "Wall21", "Wall22", "Wall23", "Wall24", "Wall25"})
        Me.cbWall.Location = New System.Drawing.Point(166, 234)
        Me.cbWall.Name = "cbWall"
        Me.cbWall.Size = New System.Drawing.Size(79, 23)
        Me.cbWall.TabIndex = 500
        Me.cbWall.Text = "Wall1"
        '
        'ckTemplate
        '
        Me.ckTemplate.AutoSize = True
        Me.ckTemplate.Checked = True
        Me.ckTemplate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckTemplate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckTemplate.Location = New System.Drawing.Point(7, 278)
        Me.ckTemplate.Name = "ckTemplate"
        Me.ckTemplate.Size = New System.Drawing.Size(180, 18)
        Me.ckTemplate.TabIndex = 509
        Me.ckTemplate.Text = "Upload Image by HTML Template"
        Me.ckTemplate.UseVisualStyleBackColor = True
        '
        'rUser2
        '
        Me.rUser2.AutoSize = True
        Me.rUser2.Location = New System.Drawing.Point(186, 10)
        Me.rUser2.Name = "rUser2"
        Me.rUser2.Size = New System.Drawing.Size(59, 19)
        Me.rUser2.TabIndex = 506
        Me.rUser2.Text = "User2"
        Me.rUser2.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(108, 238)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(56, 15)
        Me.Label53.TabIndex = 499
        Me.Label53.Text = "<WALL> "
        '
        'rUser1
        '
        Me.rUser1.AutoSize = True
        Me.rUser1.Location = New System.Drawing.Point(127, 10)
        Me.rUser1.Name = "rUser1"
        Me.rUser1.Size = New System.Drawing.Size(59, 19)
        Me.rUser1.TabIndex = 505
        Me.rUser1.Text = "User1"
        Me.rUser1.UseVisualStyleBackColor = True
        '
        'rUser0
        '
        Me.rUser0.AutoSize = True
        Me.rUser0.Checked = True
        Me.rUser0.Location = New System.Drawing.Point(63, 10)
        Me.rUser0.Name = "rUser0"
        Me.rUser0.Size = New System.Drawing.Size(64, 19)
        Me.rUser0.TabIndex = 504
        Me.rUser0.TabStop = True
        Me.rUser0.Text = "Default"
        Me.rUser0.UseVisualStyleBackColor = True
        '
        'btUploadAllImage
        '
        Me.btUploadAllImage.BackColor = System.Drawing.Color.LightGray
        Me.btUploadAllImage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUploadAllImage.ForeColor = System.Drawing.Color.Red
        Me.btUploadAllImage.Location = New System.Drawing.Point(158, 166)
        Me.btUploadAllImage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btUploadAllImage.Name = "btUploadAllImage"
        Me.btUploadAllImage.Size = New System.Drawing.Size(91, 22)
        Me.btUploadAllImage.TabIndex = 503
        Me.btUploadAllImage.Text = "Upload IMG"
        Me.btUploadAllImage.UseVisualStyleBackColor = False
        '
        'btPlayMusic
        '
        Me.btPlayMusic.BackColor = System.Drawing.Color.LightGray
        Me.btPlayMusic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlayMusic.ForeColor = System.Drawing.Color.Black
        Me.btPlayMusic.Location = New System.Drawing.Point(82, 165)
        Me.btPlayMusic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btPlayMusic.Name = "btPlayMusic"
        Me.btPlayMusic.Size = New System.Drawing.Size(79, 22)
        Me.btPlayMusic.TabIndex = 481
        Me.btPlayMusic.Text = "Play Music"
        Me.btPlayMusic.UseVisualStyleBackColor = False
        '
        'btUploadMusic
        '
        Me.btUploadMusic.BackColor = System.Drawing.Color.LightGray
        Me.btUploadMusic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUploadMusic.ForeColor = System.Drawing.Color.Red
        Me.btUploadMusic.Location = New System.Drawing.Point(82, 185)
        Me.btUploadMusic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btUploadMusic.Name = "btUploadMusic"
        Me.btUploadMusic.Size = New System.Drawing.Size(79, 25)
        Me.btUploadMusic.TabIndex = 482
        Me.btUploadMusic.Text = "Upload Music"
        Me.btUploadMusic.UseVisualStyleBackColor = False
        '
        'btLoadMusic
        '
        Me.btLoadMusic.BackColor = System.Drawing.Color.LightGray
        Me.btLoadMusic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLoadMusic.ForeColor = System.Drawing.Color.Blue
        Me.btLoadMusic.Location = New System.Drawing.Point(82, 146)
        Me.btLoadMusic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btLoadMusic.Name = "btLoadMusic"
        Me.btLoadMusic.Size = New System.Drawing.Size(79, 22)
        Me.btLoadMusic.TabIndex = 482
        Me.btLoadMusic.Text = "Load Music"
        Me.ToolTip1.SetToolTip(Me.btLoadMusic, "Drag and Drop for Video & Music File")
        Me.btLoadMusic.UseVisualStyleBackColor = False
        '
        'ListBox6
        '
        Me.ListBox6.ContextMenuStrip = Me.CSS
        Me.ListBox6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.ItemHeight = 15
        Me.ListBox6.Location = New System.Drawing.Point(2, 52)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(246, 94)
        Me.ListBox6.Sorted = True
        Me.ListBox6.TabIndex = 476
        Me.ListBox6.Tag = "Click to show HTML"
        Me.ToolTip1.SetToolTip(Me.ListBox6, "Right Click to Menu")
        '
        'CSS
        '
        Me.CSS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshCSS, Me.EditHTML, Me.CopyToNewFile, Me.RenameHTML, Me.DeleteHTML, Me.EdiitCSSUsed, Me.CSSList, Me.QSLDataH})
        Me.CSS.Name = "CSS"
        Me.CSS.Size = New System.Drawing.Size(211, 180)
        '
        'RefreshCSS
        '
        Me.RefreshCSS.Name = "RefreshCSS"
        Me.RefreshCSS.Size = New System.Drawing.Size(210, 22)
        Me.RefreshCSS.Text = "Refresh"
        '
        'EditHTML
        '
        Me.EditHTML.Name = "EditHTML"
        Me.EditHTML.Size = New System.Drawing.Size(210, 22)
        Me.EditHTML.Text = "Edit HTML"
        '
        'CopyToNewFile
        '
        Me.CopyToNewFile.Name = "CopyToNewFile"
        Me.CopyToNewFile.Size = New System.Drawing.Size(210, 22)
        Me.CopyToNewFile.Text = "Copy to New File"
        '
        'RenameHTML
        '
        Me.RenameHTML.Name = "RenameHTML"
        Me.RenameHTML.Size = New System.Drawing.Size(210, 22)
        Me.RenameHTML.Text = "Rename"
        '
        'DeleteHTML
        '
        Me.DeleteHTML.Name = "DeleteHTML"
        Me.DeleteHTML.Size = New System.Drawing.Size(210, 22)
        Me.DeleteHTML.Text = "Delete"
        '
        'EdiitCSSUsed
        '
        Me.EdiitCSSUsed.Name = "EdiitCSSUsed"
        Me.EdiitCSSUsed.Size = New System.Drawing.Size(210, 22)
        Me.EdiitCSSUsed.Text = "Ediit CSS used in Template"
        '
        'CSSList
        '
        Me.CSSList.Name = "CSSList"
        Me.CSSList.Size = New System.Drawing.Size(210, 22)
        Me.CSSList.Text = "CSS List and Edit"
        '
        'QSLDataH
        '
        Me.QSLDataH.Name = "QSLDataH"
        Me.QSLDataH.Size = New System.Drawing.Size(210, 22)
        Me.QSLDataH.Text = "QSL Data"
        '
        'btPlayVideo
        '
        Me.btPlayVideo.BackColor = System.Drawing.Color.LightGray
        Me.btPlayVideo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlayVideo.ForeColor = System.Drawing.Color.Black
        Me.btPlayVideo.Location = New System.Drawing.Point(1, 165)
        Me.btPlayVideo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btPlayVideo.Name = "btPlayVideo"
        Me.btPlayVideo.Size = New System.Drawing.Size(84, 22)
        Me.btPlayVideo.TabIndex = 480
        Me.btPlayVideo.Text = "Play Video"
        Me.btPlayVideo.UseVisualStyleBackColor = False
        '
        'btLoadVideo
        '
        Me.btLoadVideo.BackColor = System.Drawing.Color.LightGray
        Me.btLoadVideo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLoadVideo.ForeColor = System.Drawing.Color.Blue
        Me.btLoadVideo.Location = New System.Drawing.Point(1, 146)
        Me.btLoadVideo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btLoadVideo.Name = "btLoadVideo"
        Me.btLoadVideo.Size = New System.Drawing.Size(84, 22)
        Me.btLoadVideo.TabIndex = 479
        Me.btLoadVideo.Text = "Load Video"
        Me.ToolTip1.SetToolTip(Me.btLoadVideo, "Drag and Drop for Video & Music File")
        Me.btLoadVideo.UseVisualStyleBackColor = False
        '
        'btUpload
        '
        Me.btUpload.BackColor = System.Drawing.Color.LightGray
        Me.btUpload.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUpload.ForeColor = System.Drawing.Color.Red
        Me.btUpload.Location = New System.Drawing.Point(158, 185)
        Me.btUpload.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btUpload.Name = "btUpload"
        Me.btUpload.Size = New System.Drawing.Size(91, 25)
        Me.btUpload.TabIndex = 475
        Me.btUpload.Text = "Up FT8 HTML"
        Me.btUpload.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.LightGray
        Me.Button37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.Red
        Me.Button37.Location = New System.Drawing.Point(158, 146)
        Me.Button37.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(91, 22)
        Me.Button37.TabIndex = 477
        Me.Button37.Text = "Macro"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'btUploadVideo
        '
        Me.btUploadVideo.BackColor = System.Drawing.Color.LightGray
        Me.btUploadVideo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUploadVideo.ForeColor = System.Drawing.Color.Red
        Me.btUploadVideo.Location = New System.Drawing.Point(1, 185)
        Me.btUploadVideo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btUploadVideo.Name = "btUploadVideo"
        Me.btUploadVideo.Size = New System.Drawing.Size(84, 25)
        Me.btUploadVideo.TabIndex = 476
        Me.btUploadVideo.Text = "Upload FT8"
        Me.btUploadVideo.UseVisualStyleBackColor = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Silver
        Me.TabPage9.Controls.Add(Me.GroupBox23)
        Me.TabPage9.Controls.Add(Me.gAnime)
        Me.TabPage9.Location = New System.Drawing.Point(4, 24)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(541, 631)
        Me.TabPage9.TabIndex = 9
        Me.TabPage9.Text = "Animation"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.GroupBox29)
        Me.GroupBox23.Controls.Add(Me.GroupBox25)
        Me.GroupBox23.Location = New System.Drawing.Point(8, 304)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(527, 182)
        Me.GroupBox23.TabIndex = 532
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Other Files"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.txExtension)
        Me.GroupBox29.Controls.Add(Me.Label88)
        Me.GroupBox29.Controls.Add(Me.Button72)
        Me.GroupBox29.Controls.Add(Me.lstOthers)
        Me.GroupBox29.Controls.Add(Me.Button51)
        Me.GroupBox29.Controls.Add(Me.Button54)
        Me.GroupBox29.Controls.Add(Me.Button67)
        Me.GroupBox29.Location = New System.Drawing.Point(234, 17)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(289, 160)
        Me.GroupBox29.TabIndex = 447
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "RX"
        '
        'txExtension
        '
        Me.txExtension.Location = New System.Drawing.Point(240, 115)
        Me.txExtension.Name = "txExtension"
        Me.txExtension.Size = New System.Drawing.Size(43, 21)
        Me.txExtension.TabIndex = 452
        Me.txExtension.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(225, 115)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(13, 19)
        Me.Label88.TabIndex = 539
        Me.Label88.Text = "."
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.LightGray
        Me.Button72.ForeColor = System.Drawing.Color.Black
        Me.Button72.Location = New System.Drawing.Point(196, 85)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(91, 25)
        Me.Button72.TabIndex = 446
        Me.Button72.Text = "Open File"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'lstOthers
        '
        Me.lstOthers.FormattingEnabled = True
        Me.lstOthers.ItemHeight = 15
        Me.lstOthers.Location = New System.Drawing.Point(6, 15)
        Me.lstOthers.Name = "lstOthers"
        Me.lstOthers.Size = New System.Drawing.Size(190, 139)
        Me.lstOthers.TabIndex = 445
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.LightGray
        Me.Button51.ForeColor = System.Drawing.Color.Black
        Me.Button51.Location = New System.Drawing.Point(196, 38)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(91, 25)
        Me.Button51.TabIndex = 443
        Me.Button51.Text = "Open Folder"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.LightGray
        Me.Button54.ForeColor = System.Drawing.Color.Black
        Me.Button54.Location = New System.Drawing.Point(195, 61)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(92, 25)
        Me.Button54.TabIndex = 444
        Me.Button54.Text = "Delete"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.LightGray
        Me.Button67.ForeColor = System.Drawing.Color.Black
        Me.Button67.Location = New System.Drawing.Point(196, 15)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(91, 25)
        Me.Button67.TabIndex = 442
        Me.Button67.Text = "Refresh"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.txOutExt)
        Me.GroupBox25.Controls.Add(Me.Label106)
        Me.GroupBox25.Controls.Add(Me.Label113)
        Me.GroupBox25.Controls.Add(Me.Button73)
        Me.GroupBox25.Controls.Add(Me.Label104)
        Me.GroupBox25.Controls.Add(Me.Button71)
        Me.GroupBox25.Controls.Add(Me.Label90)
        Me.GroupBox25.Controls.Add(Me.Button69)
        Me.GroupBox25.Controls.Add(Me.TextBox9)
        Me.GroupBox25.Controls.Add(Me.TextBox8)
        Me.GroupBox25.Controls.Add(Me.Button70)
        Me.GroupBox25.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(223, 159)
        Me.GroupBox25.TabIndex = 446
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "TX"
        '
        'txOutExt
        '
        Me.txOutExt.Location = New System.Drawing.Point(178, 137)
        Me.txOutExt.Name = "txOutExt"
        Me.txOutExt.Size = New System.Drawing.Size(43, 21)
        Me.txOutExt.TabIndex = 540
        Me.txOutExt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(50, 139)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(32, 15)
        Me.Label106.TabIndex = 543
        Me.Label106.Text = "*****"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(5, 138)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(30, 15)
        Me.Label113.TabIndex = 544
        Me.Label113.Text = "Size"
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.LightGray
        Me.Button73.ForeColor = System.Drawing.Color.Black
        Me.Button73.Location = New System.Drawing.Point(76, 15)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(78, 25)
        Me.Button73.TabIndex = 542
        Me.Button73.Text = "Open File"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(5, 42)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(27, 15)
        Me.Label104.TabIndex = 541
        Me.Label104.Text = "File"
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.LightGray
        Me.Button71.ForeColor = System.Drawing.Color.Black
        Me.Button71.Location = New System.Drawing.Point(47, 112)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(174, 25)
        Me.Button71.TabIndex = 448
        Me.Button71.Text = "TX IMAGE"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(3, 79)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(42, 15)
        Me.Label90.TabIndex = 540
        Me.Label90.Text = "Folder"
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.LightGray
        Me.Button69.ForeColor = System.Drawing.Color.Black
        Me.Button69.Location = New System.Drawing.Point(152, 15)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(68, 25)
        Me.Button69.TabIndex = 445
        Me.Button69.Text = "Upload"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(48, 41)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(171, 35)
        Me.TextBox9.TabIndex = 454
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(48, 77)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(171, 35)
        Me.TextBox8.TabIndex = 453
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.LightGray
        Me.Button70.ForeColor = System.Drawing.Color.Black
        Me.Button70.Location = New System.Drawing.Point(7, 15)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(71, 25)
        Me.Button70.TabIndex = 447
        Me.Button70.Text = "Load File"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'gAnime
        '
        Me.gAnime.ContextMenuStrip = Me.RXM
        Me.gAnime.Controls.Add(Me.Button65)
        Me.gAnime.Controls.Add(Me.Button58)
        Me.gAnime.Controls.Add(Me.Button63)
        Me.gAnime.Controls.Add(Me.btUploadGIFwMp3)
        Me.gAnime.Controls.Add(Me.btUploadGIF)
        Me.gAnime.Controls.Add(Me.btGIFSend)
        Me.gAnime.Controls.Add(Me.txGifSize)
        Me.gAnime.Controls.Add(Me.Label107)
        Me.gAnime.Controls.Add(Me.Button57)
        Me.gAnime.Controls.Add(Me.Button56)
        Me.gAnime.Controls.Add(Me.btLoadGif)
        Me.gAnime.Controls.Add(Me.picGIF)
        Me.gAnime.Location = New System.Drawing.Point(8, 7)
        Me.gAnime.Name = "gAnime"
        Me.gAnime.Size = New System.Drawing.Size(527, 293)
        Me.gAnime.TabIndex = 531
        Me.gAnime.TabStop = False
        Me.gAnime.Text = "GIF Animation"
        '
        'RXM
        '
        Me.RXM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ckRejectY})
        Me.RXM.Name = "RX"
        Me.RXM.Size = New System.Drawing.Size(157, 26)
        '
        'ckRejectY
        '
        Me.ckRejectY.Checked = True
        Me.ckRejectY.CheckOnClick = True
        Me.ckRejectY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckRejectY.Name = "ckRejectY"
        Me.ckRejectY.Size = New System.Drawing.Size(156, 22)
        Me.ckRejectY.Text = "Refuse Effective"
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.LightGray
        Me.Button65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.Black
        Me.Button65.Location = New System.Drawing.Point(373, 39)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(149, 30)
        Me.Button65.TabIndex = 542
        Me.Button65.Text = "GIF Anime Simple"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.LightGray
        Me.Button58.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.Red
        Me.Button58.Location = New System.Drawing.Point(373, 243)
        Me.Button58.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(149, 30)
        Me.Button58.TabIndex = 543
        Me.Button58.Text = "HALT"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.LightGray
        Me.Button63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.Black
        Me.Button63.Location = New System.Drawing.Point(373, 10)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(149, 30)
        Me.Button63.TabIndex = 541
        Me.Button63.Text = "GIF Anime Editor"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'btUploadGIFwMp3
        '
        Me.btUploadGIFwMp3.BackColor = System.Drawing.Color.LightGray
        Me.btUploadGIFwMp3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUploadGIFwMp3.ForeColor = System.Drawing.Color.Black
        Me.btUploadGIFwMp3.Location = New System.Drawing.Point(372, 184)
        Me.btUploadGIFwMp3.Name = "btUploadGIFwMp3"
        Me.btUploadGIFwMp3.Size = New System.Drawing.Size(149, 30)
        Me.btUploadGIFwMp3.TabIndex = 541
        Me.btUploadGIFwMp3.Text = "Upload with mp3"
        Me.btUploadGIFwMp3.UseVisualStyleBackColor = False
        '
        'btUploadGIF
        '
        Me.btUploadGIF.BackColor = System.Drawing.Color.LightGray
        Me.btUploadGIF.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btUploadGIF.ForeColor = System.Drawing.Color.Black
        Me.btUploadGIF.Location = New System.Drawing.Point(372, 155)
        Me.btUploadGIF.Name = "btUploadGIF"
        Me.btUploadGIF.Size = New System.Drawing.Size(149, 30)
        Me.btUploadGIF.TabIndex = 533
        Me.btUploadGIF.Text = "Upload"
        Me.btUploadGIF.UseVisualStyleBackColor = False
        '
        'btGIFSend
        '
        Me.btGIFSend.BackColor = System.Drawing.Color.LightGray
        Me.btGIFSend.Enabled = False
        Me.btGIFSend.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGIFSend.ForeColor = System.Drawing.Color.Blue
        Me.btGIFSend.Location = New System.Drawing.Point(372, 213)
        Me.btGIFSend.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btGIFSend.Name = "btGIFSend"
        Me.btGIFSend.Size = New System.Drawing.Size(149, 30)
        Me.btGIFSend.TabIndex = 540
        Me.btGIFSend.Text = "TX IMAGE"
        Me.btGIFSend.UseVisualStyleBackColor = False
        '
        'txGifSize
        '
        Me.txGifSize.AutoSize = True
        Me.txGifSize.Location = New System.Drawing.Point(58, 269)
        Me.txGifSize.Name = "txGifSize"
        Me.txGifSize.Size = New System.Drawing.Size(37, 15)
        Me.txGifSize.TabIndex = 538
        Me.txGifSize.Text = "******"
        Me.txGifSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(8, 269)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(30, 15)
        Me.Label107.TabIndex = 539
        Me.Label107.Text = "Size"
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.LightGray
        Me.Button57.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.Black
        Me.Button57.Location = New System.Drawing.Point(372, 126)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(149, 30)
        Me.Button57.TabIndex = 535
        Me.Button57.Text = "Open Folder"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.LightGray
        Me.Button56.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.Black
        Me.Button56.Location = New System.Drawing.Point(372, 97)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(149, 30)
        Me.Button56.TabIndex = 534
        Me.Button56.Text = "Run/Stop"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'btLoadGif
        '
        Me.btLoadGif.BackColor = System.Drawing.Color.LightGray
        Me.btLoadGif.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btLoadGif.ForeColor = System.Drawing.Color.Black
        Me.btLoadGif.Location = New System.Drawing.Point(372, 68)
        Me.btLoadGif.Name = "btLoadGif"
        Me.btLoadGif.Size = New System.Drawing.Size(149, 30)
        Me.btLoadGif.TabIndex = 532
        Me.btLoadGif.Text = "Load GIF"
        Me.btLoadGif.UseVisualStyleBackColor = False
        '
        'picGIF
        '
        Me.picGIF.BackColor = System.Drawing.Color.DimGray
        Me.picGIF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picGIF.Location = New System.Drawing.Point(10, 17)
        Me.picGIF.Name = "picGIF"
        Me.picGIF.Size = New System.Drawing.Size(357, 247)
        Me.picGIF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picGIF.TabIndex = 530
        Me.picGIF.TabStop = False
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Silver
        Me.TabPage10.Controls.Add(Me.GroupBox3)
        Me.TabPage10.Controls.Add(Me.GroupBox28)
        Me.TabPage10.Location = New System.Drawing.Point(4, 24)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(541, 631)
        Me.TabPage10.TabIndex = 10
        Me.TabPage10.Text = "ETC/Server"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.BtMySave)
        Me.GroupBox3.Controls.Add(Me.cmbMyServer)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.RDeleNo)
        Me.GroupBox3.Controls.Add(Me.txEZPass)
        Me.GroupBox3.Controls.Add(Me.RDeleImage1)
        Me.GroupBox3.Controls.Add(Me.Label97)
        Me.GroupBox3.Controls.Add(Me.Label96)
        Me.GroupBox3.Controls.Add(Me.CkHybrid)
        Me.GroupBox3.Controls.Add(Me.txEZURL)
        Me.GroupBox3.Controls.Add(Me.RDeleAll)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.txEZFTP)
        Me.GroupBox3.Controls.Add(Me.Label95)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.txEZID)
        Me.GroupBox3.Controls.Add(Me.Label94)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(529, 196)
        Me.GroupBox3.TabIndex = 578
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "TX Image Server"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(6, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 582
        Me.Label3.Text = "使用サーバー"
        '
        'BtMySave
        '
        Me.BtMySave.BackColor = System.Drawing.Color.LightGray
        Me.BtMySave.ForeColor = System.Drawing.Color.Black
        Me.BtMySave.Location = New System.Drawing.Point(205, 15)
        Me.BtMySave.Name = "BtMySave"
        Me.BtMySave.Size = New System.Drawing.Size(96, 24)
        Me.BtMySave.TabIndex = 581
        Me.BtMySave.Text = "Save"
        Me.BtMySave.UseVisualStyleBackColor = False
        '
        'cmbMyServer
        '
        Me.cmbMyServer.FormattingEnabled = True
        Me.cmbMyServer.Location = New System.Drawing.Point(89, 15)
        Me.cmbMyServer.Name = "cmbMyServer"
        Me.cmbMyServer.Size = New System.Drawing.Size(115, 23)
        Me.cmbMyServer.TabIndex = 580
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(319, 14)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 15)
        Me.Label29.TabIndex = 579
        Me.Label29.Text = "***"
        '
        'RDeleNo
        '
        Me.RDeleNo.AutoSize = True
        Me.RDeleNo.Location = New System.Drawing.Point(157, 170)
        Me.RDeleNo.Name = "RDeleNo"
        Me.RDeleNo.Size = New System.Drawing.Size(68, 19)
        Me.RDeleNo.TabIndex = 490
        Me.RDeleNo.Text = "Nothing"
        Me.RDeleNo.UseVisualStyleBackColor = True
        '
        'txEZPass
        '
        Me.txEZPass.Location = New System.Drawing.Point(89, 81)
        Me.txEZPass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEZPass.Name = "txEZPass"
        Me.txEZPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txEZPass.Size = New System.Drawing.Size(211, 21)
        Me.txEZPass.TabIndex = 334
        '
        'RDeleImage1
        '
        Me.RDeleImage1.AutoSize = True
        Me.RDeleImage1.Checked = True
        Me.RDeleImage1.Location = New System.Drawing.Point(81, 170)
        Me.RDeleImage1.Name = "RDeleImage1"
        Me.RDeleImage1.Size = New System.Drawing.Size(67, 19)
        Me.RDeleImage1.TabIndex = 489
        Me.RDeleImage1.TabStop = True
        Me.RDeleImage1.Text = "image1"
        Me.RDeleImage1.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(7, 84)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(54, 15)
        Me.Label97.TabIndex = 330
        Me.Label97.Text = "パスワード"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Location = New System.Drawing.Point(7, 63)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(19, 15)
        Me.Label96.TabIndex = 329
        Me.Label96.Text = "ID"
        '
        'CkHybrid
        '
        Me.CkHybrid.AutoSize = True
        Me.CkHybrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkHybrid.ForeColor = System.Drawing.Color.Blue
        Me.CkHybrid.Location = New System.Drawing.Point(5, 129)
        Me.CkHybrid.Name = "CkHybrid"
        Me.CkHybrid.Size = New System.Drawing.Size(125, 19)
        Me.CkHybrid.TabIndex = 428
        Me.CkHybrid.Text = "Use SytemServer"
        Me.CkHybrid.UseVisualStyleBackColor = True
        '
        'txEZURL
        '
        Me.txEZURL.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.txEZURL.Location = New System.Drawing.Point(89, 102)
        Me.txEZURL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEZURL.Name = "txEZURL"
        Me.txEZURL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txEZURL.Size = New System.Drawing.Size(211, 21)
        Me.txEZURL.TabIndex = 335
        '
        'RDeleAll
        '
        Me.RDeleAll.AutoSize = True
        Me.RDeleAll.Location = New System.Drawing.Point(23, 170)
        Me.RDeleAll.Name = "RDeleAll"
        Me.RDeleAll.Size = New System.Drawing.Size(38, 19)
        Me.RDeleAll.TabIndex = 487
        Me.RDeleAll.Text = "All"
        Me.RDeleAll.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(9, 152)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(208, 15)
        Me.Label27.TabIndex = 488
        Me.Label27.Text = "At Shut Down, delete image in server"
        '
        'txEZFTP
        '
        Me.txEZFTP.Location = New System.Drawing.Point(89, 39)
        Me.txEZFTP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEZFTP.Name = "txEZFTP"
        Me.txEZFTP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txEZFTP.Size = New System.Drawing.Size(211, 21)
        Me.txEZFTP.TabIndex = 332
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Location = New System.Drawing.Point(7, 41)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(72, 15)
        Me.Label95.TabIndex = 328
        Me.Label95.Text = "ftpサーバー名"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(197, 129)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(106, 19)
        Me.CheckBox1.TabIndex = 345
        Me.CheckBox1.Text = "Show ID/Pswd"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txEZID
        '
        Me.txEZID.Location = New System.Drawing.Point(89, 60)
        Me.txEZID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEZID.Name = "txEZID"
        Me.txEZID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txEZID.Size = New System.Drawing.Size(211, 21)
        Me.txEZID.TabIndex = 333
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(7, 106)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(70, 15)
        Me.Label94.TabIndex = 344
        Me.Label94.Text = "Image URL"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.GroupBox8)
        Me.GroupBox28.Controls.Add(Me.grRXHTML)
        Me.GroupBox28.Controls.Add(Me.Cmbmpx)
        Me.GroupBox28.Controls.Add(Me.Label87)
        Me.GroupBox28.Controls.Add(Me.Cmbmpy)
        Me.GroupBox28.Controls.Add(Me.GroupBox9)
        Me.GroupBox28.Controls.Add(Me.GroupBox35)
        Me.GroupBox28.Controls.Add(Me.GroupBox5)
        Me.GroupBox28.Controls.Add(Me.Button55)
        Me.GroupBox28.Controls.Add(Me.Button41)
        Me.GroupBox28.Controls.Add(Me.Button53)
        Me.GroupBox28.Controls.Add(Me.txEZPix)
        Me.GroupBox28.Controls.Add(Me.Button52)
        Me.GroupBox28.Controls.Add(Me.CkMakeLog)
        Me.GroupBox28.Controls.Add(Me.Label92)
        Me.GroupBox28.Controls.Add(Me.GroupBox31)
        Me.GroupBox28.Controls.Add(Me.ckCursor)
        Me.GroupBox28.Controls.Add(Me.ckRXUpload)
        Me.GroupBox28.Location = New System.Drawing.Point(5, 203)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(529, 422)
        Me.GroupBox28.TabIndex = 484
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Other Setting"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button16)
        Me.GroupBox8.Controls.Add(Me.Button17)
        Me.GroupBox8.Controls.Add(Me.Button18)
        Me.GroupBox8.Controls.Add(Me.CmbVideoRX)
        Me.GroupBox8.Location = New System.Drawing.Point(259, 261)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(264, 72)
        Me.GroupBox8.TabIndex = 579
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Received Video"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.LightGray
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Location = New System.Drawing.Point(91, 42)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(82, 25)
        Me.Button16.TabIndex = 439
        Me.Button16.Text = "Open"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.LightGray
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Location = New System.Drawing.Point(11, 42)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(82, 25)
        Me.Button17.TabIndex = 440
        Me.Button17.Text = "Delete"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.LightGray
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.Location = New System.Drawing.Point(171, 42)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(82, 25)
        Me.Button18.TabIndex = 438
        Me.Button18.Text = "Refresh"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'CmbVideoRX
        '
        Me.CmbVideoRX.FormattingEnabled = True
        Me.CmbVideoRX.Location = New System.Drawing.Point(12, 20)
        Me.CmbVideoRX.Name = "CmbVideoRX"
        Me.CmbVideoRX.Size = New System.Drawing.Size(240, 23)
        Me.CmbVideoRX.TabIndex = 0
        '
        'grRXHTML
        '
        Me.grRXHTML.Controls.Add(Me.Button59)
        Me.grRXHTML.Controls.Add(Me.Button60)
        Me.grRXHTML.Controls.Add(Me.Button61)
        Me.grRXHTML.Controls.Add(Me.cmbHTMLRX)
        Me.grRXHTML.Location = New System.Drawing.Point(259, 185)
        Me.grRXHTML.Name = "grRXHTML"
        Me.grRXHTML.Size = New System.Drawing.Size(264, 72)
        Me.grRXHTML.TabIndex = 487
        Me.grRXHTML.TabStop = False
        Me.grRXHTML.Text = "Received HTML"
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.LightGray
        Me.Button59.ForeColor = System.Drawing.Color.Black
        Me.Button59.Location = New System.Drawing.Point(92, 42)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(82, 25)
        Me.Button59.TabIndex = 439
        Me.Button59.Text = "Open"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.LightGray
        Me.Button60.ForeColor = System.Drawing.Color.Black
        Me.Button60.Location = New System.Drawing.Point(11, 42)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(82, 25)
        Me.Button60.TabIndex = 440
        Me.Button60.Text = "Delete"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.LightGray
        Me.Button61.ForeColor = System.Drawing.Color.Black
        Me.Button61.Location = New System.Drawing.Point(172, 42)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(82, 25)
        Me.Button61.TabIndex = 438
        Me.Button61.Text = "Refresh"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'cmbHTMLRX
        '
        Me.cmbHTMLRX.FormattingEnabled = True
        Me.cmbHTMLRX.Location = New System.Drawing.Point(12, 20)
        Me.cmbHTMLRX.Name = "cmbHTMLRX"
        Me.cmbHTMLRX.Size = New System.Drawing.Size(241, 23)
        Me.cmbHTMLRX.TabIndex = 0
        '
        'Cmbmpx
        '
        Me.Cmbmpx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmbmpx.FormattingEnabled = True
        Me.Cmbmpx.Items.AddRange(New Object() {"1820", "1700", "1600", "1400", "1280", "1024", "1000", "900", "800", "640", "500"})
        Me.Cmbmpx.Location = New System.Drawing.Point(398, 364)
        Me.Cmbmpx.Name = "Cmbmpx"
        Me.Cmbmpx.Size = New System.Drawing.Size(59, 23)
        Me.Cmbmpx.TabIndex = 584
        Me.Cmbmpx.Text = "1280"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
