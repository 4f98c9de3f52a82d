Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.CkTX.TabIndex = 570
        Me.CkTX.Text = "GMSK Mode"
        Me.CkTX.UseVisualStyleBackColor = False
        Me.CkTX.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(283, 149)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(37, 15)
        Me.Label26.TabIndex = 575
        Me.Label26.Text = "Clear"
        '
        'ckQSO
        '
        Me.ckQSO.AutoSize = True
        Me.ckQSO.Checked = True
        Me.ckQSO.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckQSO.Location = New System.Drawing.Point(330, 333)
        Me.ckQSO.Name = "ckQSO"
        Me.ckQSO.Size = New System.Drawing.Size(91, 19)
        Me.ckQSO.TabIndex = 3
        Me.ckQSO.Text = "Receive CQ"
        Me.ckQSO.UseVisualStyleBackColor = True
        '
        'grSize
        '
        Me.grSize.ContextMenuStrip = Me.ResizeImage
        Me.grSize.Controls.Add(Me.Label63)
        Me.grSize.Controls.Add(Me.ckExp)
        Me.grSize.Controls.Add(Me.cmbHeight)
        Me.grSize.Controls.Add(Me.cmbSize)
        Me.grSize.Controls.Add(Me.Label59)
        Me.grSize.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grSize.Location = New System.Drawing.Point(364, 435)
        Me.grSize.Name = "grSize"
        Me.grSize.Size = New System.Drawing.Size(171, 95)
        Me.grSize.TabIndex = 435
        Me.grSize.TabStop = False
        Me.grSize.Text = "Max Picture Size"
        '
        'ResizeImage
        '
        Me.ResizeImage.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResizeJPGImage})
        Me.ResizeImage.Name = "ResizeImage"
        Me.ResizeImage.Size = New System.Drawing.Size(164, 26)
        '
        'ResizeJPGImage
        '
        Me.ResizeJPGImage.Name = "ResizeJPGImage"
        Me.ResizeJPGImage.Size = New System.Drawing.Size(163, 22)
        Me.ResizeJPGImage.Text = "Resize JPG Image"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(7, 25)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(38, 15)
        Me.Label63.TabIndex = 249
        Me.Label63.Text = "Width"
        '
        'ckExp
        '
        Me.ckExp.AutoSize = True
        Me.ckExp.Checked = True
        Me.ckExp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckExp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckExp.Location = New System.Drawing.Point(8, 73)
        Me.ckExp.Name = "ckExp"
        Me.ckExp.Size = New System.Drawing.Size(127, 19)
        Me.ckExp.TabIndex = 259
        Me.ckExp.Text = "Expantion at small"
        Me.ckExp.UseVisualStyleBackColor = True
        '
        'cmbHeight
        '
        Me.cmbHeight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHeight.FormattingEnabled = True
        Me.cmbHeight.Items.AddRange(New Object() {"800", "900", "960", "1000", "1024", "1080", "1280"})
        Me.cmbHeight.Location = New System.Drawing.Point(63, 44)
        Me.cmbHeight.Name = "cmbHeight"
        Me.cmbHeight.Size = New System.Drawing.Size(69, 23)
        Me.cmbHeight.TabIndex = 242
        Me.cmbHeight.Text = "1080"
        '
        'cmbSize
        '
        Me.cmbSize.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSize.FormattingEnabled = True
        Me.cmbSize.Items.AddRange(New Object() {"1820", "1800", "1700", "1600", "1500", "1400", "1280", "1024", "1000", "900", "800"})
        Me.cmbSize.Location = New System.Drawing.Point(63, 20)
        Me.cmbSize.Name = "cmbSize"
        Me.cmbSize.Size = New System.Drawing.Size(69, 23)
        Me.cmbSize.TabIndex = 38
        Me.cmbSize.Text = "1400"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(7, 48)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(43, 15)
        Me.Label59.TabIndex = 243
        Me.Label59.Text = "Height"
        '
        'cmbMaxSize
        '
        Me.cmbMaxSize.FormattingEnabled = True
        Me.cmbMaxSize.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbMaxSize.Location = New System.Drawing.Point(494, 268)
        Me.cmbMaxSize.Name = "cmbMaxSize"
        Me.cmbMaxSize.Size = New System.Drawing.Size(38, 23)
        Me.cmbMaxSize.TabIndex = 1
        Me.cmbMaxSize.Text = "10"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(445, 272)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(47, 15)
        Me.Label108.TabIndex = 330
        Me.Label108.Text = "Up Max"
        '
        'cmbFreq
        '
        Me.cmbFreq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFreq.FormattingEnabled = True
        Me.cmbFreq.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFreq.Items.AddRange(New Object() {"1.838", "1.850", "3.521", "3.576", "3.733", "7.031", "7.035", "7.039", "7.041", "7.058", "7.074", "7.076", "7.078", "7.172", "10.138", "14.074", "14.075", "14.078", "14.233", "18.102", _
            "21.075", "21.337", "24.920", "28.075", "28.680", "50.276", "144.195", "432.125", "PEANUT", "Choose Frequency"})
        Me.cmbFreq.Location = New System.Drawing.Point(98, 29)
        Me.cmbFreq.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFreq.Name = "cmbFreq"
        Me.cmbFreq.Size = New System.Drawing.Size(109, 23)
        Me.cmbFreq.TabIndex = 424
        Me.cmbFreq.TabStop = False
        Me.cmbFreq.Text = "Choose Frequency"
        '
        'ckEvenJP
        '
        Me.ckEvenJP.AutoSize = True
        Me.ckEvenJP.Location = New System.Drawing.Point(330, 131)
        Me.ckEvenJP.Name = "ckEvenJP"
        Me.ckEvenJP.Size = New System.Drawing.Size(190, 19)
        Me.ckEvenJP.TabIndex = 569
        Me.ckEvenJP.Text = "Macro English even JPN Lang"
        Me.ckEvenJP.UseVisualStyleBackColor = True
        '
        'ReceiveGIFOnRX
        '
        Me.ReceiveGIFOnRX.AutoSize = True
        Me.ReceiveGIFOnRX.Checked = True
        Me.ReceiveGIFOnRX.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ReceiveGIFOnRX.Location = New System.Drawing.Point(330, 251)
        Me.ReceiveGIFOnRX.Name = "ReceiveGIFOnRX"
        Me.ReceiveGIFOnRX.Size = New System.Drawing.Size(151, 19)
        Me.ReceiveGIFOnRX.TabIndex = 568
        Me.ReceiveGIFOnRX.Text = "Receive GIF on RX Tab"
        Me.ReceiveGIFOnRX.UseVisualStyleBackColor = True
        '
        'ckUpGif
        '
        Me.ckUpGif.AutoSize = True
        Me.ckUpGif.Checked = True
        Me.ckUpGif.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckUpGif.Location = New System.Drawing.Point(330, 271)
        Me.ckUpGif.Name = "ckUpGif"
        Me.ckUpGif.Size = New System.Drawing.Size(104, 19)
        Me.ckUpGif.TabIndex = 535
        Me.ckUpGif.Text = "GIF to DigiSite"
        Me.ckUpGif.UseVisualStyleBackColor = True
        '
        'ckUTC
        '
        Me.ckUTC.AutoSize = True
        Me.ckUTC.Checked = True
        Me.ckUTC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckUTC.Location = New System.Drawing.Point(330, 111)
        Me.ckUTC.Name = "ckUTC"
        Me.ckUTC.Size = New System.Drawing.Size(118, 19)
        Me.ckUTC.TabIndex = 417
        Me.ckUTC.Text = "Macro Time UTC"
        Me.ckUTC.UseVisualStyleBackColor = True
        '
        'ckSecond
        '
        Me.ckSecond.AutoSize = True
        Me.ckSecond.Location = New System.Drawing.Point(330, 231)
        Me.ckSecond.Name = "ckSecond"
        Me.ckSecond.Size = New System.Drawing.Size(135, 19)
        Me.ckSecond.TabIndex = 473
        Me.ckSecond.Text = "2nd GMSK Program"
        Me.ckSecond.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label40)
        Me.GroupBox13.Controls.Add(Me.txJTDX)
        Me.GroupBox13.Controls.Add(Me.cmbTiming)
        Me.GroupBox13.Controls.Add(Me.Label35)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 392)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(311, 40)
        Me.GroupBox13.TabIndex = 440
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Parameter Setting"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(175, 19)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(60, 15)
        Me.Label40.TabIndex = 331
        Me.Label40.Text = "JTDX Log"
        '
        'txJTDX
        '
        Me.txJTDX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txJTDX.Location = New System.Drawing.Point(236, 16)
        Me.txJTDX.Name = "txJTDX"
        Me.txJTDX.Size = New System.Drawing.Size(63, 21)
        Me.txJTDX.TabIndex = 330
        Me.txJTDX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbTiming
        '
        Me.cmbTiming.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTiming.FormattingEnabled = True
        Me.cmbTiming.Items.AddRange(New Object() {"0.5", "1", "2", "3", "4", "5", "6", "7"})
        Me.cmbTiming.Location = New System.Drawing.Point(124, 14)
        Me.cmbTiming.Name = "cmbTiming"
        Me.cmbTiming.Size = New System.Drawing.Size(45, 23)
        Me.cmbTiming.TabIndex = 311
        Me.cmbTiming.Text = "2"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(114, 15)
        Me.Label35.TabIndex = 310
        Me.Label35.Text = "Decode Timing sec"
        '
        'ckSend
        '
        Me.ckSend.AutoSize = True
        Me.ckSend.Location = New System.Drawing.Point(330, 211)
        Me.ckSend.Name = "ckSend"
        Me.ckSend.Size = New System.Drawing.Size(124, 19)
        Me.ckSend.TabIndex = 450
        Me.ckSend.Text = "Send HTML/Video"
        Me.ckSend.UseVisualStyleBackColor = True
        '
        'ckRecHTML
        '
        Me.ckRecHTML.AutoSize = True
        Me.ckRecHTML.Location = New System.Drawing.Point(330, 191)
        Me.ckRecHTML.Name = "ckRecHTML"
        Me.ckRecHTML.Size = New System.Drawing.Size(139, 19)
        Me.ckRecHTML.TabIndex = 449
        Me.ckRecHTML.Text = "Receive HTML/Video"
        Me.ckRecHTML.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button19)
        Me.GroupBox15.Location = New System.Drawing.Point(364, 582)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(172, 45)
        Me.GroupBox15.TabIndex = 448
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "ReSet"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.LightGray
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Location = New System.Drawing.Point(6, 18)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(162, 24)
        Me.Button19.TabIndex = 446
        Me.Button19.Text = "TX  Image Reset"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'ckMove
        '
        Me.ckMove.AutoSize = True
        Me.ckMove.Location = New System.Drawing.Point(330, 171)
        Me.ckMove.Name = "ckMove"
        Me.ckMove.Size = New System.Drawing.Size(124, 19)
        Me.ckMove.TabIndex = 445
        Me.ckMove.Text = "Move to RX Image"
        Me.ckMove.UseVisualStyleBackColor = True
        '
        'txMax
        '
        Me.txMax.Location = New System.Drawing.Point(494, 150)
        Me.txMax.Name = "txMax"
        Me.txMax.Size = New System.Drawing.Size(41, 21)
        Me.txMax.TabIndex = 405
        Me.txMax.Text = "100"
        Me.txMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ckMax
        '
        Me.ckMax.AutoSize = True
        Me.ckMax.Checked = True
        Me.ckMax.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckMax.Location = New System.Drawing.Point(330, 151)
        Me.ckMax.Name = "ckMax"
        Me.ckMax.Size = New System.Drawing.Size(134, 19)
        Me.ckMax.TabIndex = 404
        Me.ckMax.Text = "Max Easy RX Image"
        Me.ckMax.UseVisualStyleBackColor = True
        '
        'txTime
        '
        Me.txTime.BackColor = System.Drawing.Color.Black
        Me.txTime.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txTime.ForeColor = System.Drawing.Color.White
        Me.txTime.Location = New System.Drawing.Point(128, 111)
        Me.txTime.Name = "txTime"
        Me.txTime.Size = New System.Drawing.Size(196, 35)
        Me.txTime.TabIndex = 442
        Me.txTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox5
        '
        Me.ListBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 14
        Me.ListBox5.Location = New System.Drawing.Point(6, 315)
        Me.ListBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(314, 74)
        Me.ListBox5.Sorted = True
        Me.ListBox5.TabIndex = 349
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(300, 299)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(14, 13)
        Me.PictureBox19.TabIndex = 441
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.bRefuse)
        Me.GroupBox10.Controls.Add(Me.bName)
        Me.GroupBox10.Location = New System.Drawing.Point(364, 534)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(171, 49)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Master Setting"
        '
        'bRefuse
        '
        Me.bRefuse.BackColor = System.Drawing.Color.LightGray
        Me.bRefuse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bRefuse.ForeColor = System.Drawing.Color.Black
        Me.bRefuse.Location = New System.Drawing.Point(83, 20)
        Me.bRefuse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bRefuse.Name = "bRefuse"
        Me.bRefuse.Size = New System.Drawing.Size(85, 24)
        Me.bRefuse.TabIndex = 434
        Me.bRefuse.Text = "Refuse List"
        Me.bRefuse.UseVisualStyleBackColor = False
        '
        'bName
        '
        Me.bName.BackColor = System.Drawing.Color.LightGray
        Me.bName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bName.ForeColor = System.Drawing.Color.Black
        Me.bName.Location = New System.Drawing.Point(3, 20)
        Me.bName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bName.Name = "bName"
        Me.bName.Size = New System.Drawing.Size(80, 24)
        Me.bName.TabIndex = 435
        Me.bName.TabStop = False
        Me.bName.Text = "Name List"
        Me.bName.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 297)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 15)
        Me.Label8.TabIndex = 439
        Me.Label8.Text = "Received Data"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 149)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 15)
        Me.Label7.TabIndex = 438
        Me.Label7.Text = "Program Status"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ckEZPix)
        Me.GroupBox4.Controls.Add(Me.rFT8)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 103)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(119, 44)
        Me.GroupBox4.TabIndex = 434
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Mode"
        '
        'ckEZPix
        '
        Me.ckEZPix.AutoSize = True
        Me.ckEZPix.Location = New System.Drawing.Point(56, 18)
        Me.ckEZPix.Name = "ckEZPix"
        Me.ckEZPix.Size = New System.Drawing.Size(60, 19)
        Me.ckEZPix.TabIndex = 6
        Me.ckEZPix.Text = "GMSK"
        Me.ckEZPix.UseVisualStyleBackColor = True
        '
        'rFT8
        '
        Me.rFT8.AutoSize = True
        Me.rFT8.Checked = True
        Me.rFT8.Location = New System.Drawing.Point(8, 18)
        Me.rFT8.Name = "rFT8"
        Me.rFT8.Size = New System.Drawing.Size(46, 19)
        Me.rFT8.TabIndex = 0
        Me.rFT8.TabStop = True
        Me.rFT8.Text = "FT8"
        Me.rFT8.UseVisualStyleBackColor = True
        '
        'grPgm
        '
        Me.grPgm.Controls.Add(Me.ckNone)
        Me.grPgm.Controls.Add(Me.rWSJT)
        Me.grPgm.Controls.Add(Me.Button2)
        Me.grPgm.Controls.Add(Me.rJTDX)
        Me.grPgm.Controls.Add(Me.txLogDir)
        Me.grPgm.Location = New System.Drawing.Point(6, 58)
        Me.grPgm.Name = "grPgm"
        Me.grPgm.Size = New System.Drawing.Size(529, 44)
        Me.grPgm.TabIndex = 433
        Me.grPgm.TabStop = False
        Me.grPgm.Text = "Used Program and Log File"
        '
        'ckNone
        '
        Me.ckNone.AutoSize = True
        Me.ckNone.Location = New System.Drawing.Point(407, 18)
        Me.ckNone.Name = "ckNone"
        Me.ckNone.Size = New System.Drawing.Size(109, 19)
        Me.ckNone.TabIndex = 427
        Me.ckNone.Text = "Use Self Macro"
        Me.ckNone.UseVisualStyleBackColor = True
        '
        'rWSJT
        '
        Me.rWSJT.AutoSize = True
        Me.rWSJT.Location = New System.Drawing.Point(65, 20)
        Me.rWSJT.Name = "rWSJT"
        Me.rWSJT.Size = New System.Drawing.Size(67, 19)
        Me.rWSJT.TabIndex = 433
        Me.rWSJT.Text = "WSJT-X"
        Me.rWSJT.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(373, 16)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 22)
        Me.Button2.TabIndex = 432
        Me.Button2.Text = "Set"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'rJTDX
        '
        Me.rJTDX.AutoSize = True
        Me.rJTDX.Checked = True
        Me.rJTDX.Location = New System.Drawing.Point(7, 19)
        Me.rJTDX.Name = "rJTDX"
        Me.rJTDX.Size = New System.Drawing.Size(54, 19)
        Me.rJTDX.TabIndex = 432
        Me.rJTDX.TabStop = True
        Me.rJTDX.Text = "JTDX"
        Me.rJTDX.UseVisualStyleBackColor = True
        '
        'txLogDir
        '
        Me.txLogDir.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txLogDir.ForeColor = System.Drawing.Color.Black
        Me.txLogDir.Location = New System.Drawing.Point(131, 17)
        Me.txLogDir.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txLogDir.Multiline = True
        Me.txLogDir.Name = "txLogDir"
        Me.txLogDir.Size = New System.Drawing.Size(242, 21)
        Me.txLogDir.TabIndex = 430
        '
        'txCheck1
        '
        Me.txCheck1.Location = New System.Drawing.Point(7, 167)
        Me.txCheck1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txCheck1.Multiline = True
        Me.txCheck1.Name = "txCheck1"
        Me.txCheck1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txCheck1.Size = New System.Drawing.Size(314, 127)
        Me.txCheck1.TabIndex = 427
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 426
        Me.Label2.Text = "On Air Band"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(9, 12)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(46, 15)
        Me.Label89.TabIndex = 339
        Me.Label89.Text = "My Call"
        '
        'txMyCall
        '
        Me.txMyCall.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txMyCall.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txMyCall.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txMyCall.Location = New System.Drawing.Point(98, 6)
        Me.txMyCall.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txMyCall.Name = "txMyCall"
        Me.txMyCall.Size = New System.Drawing.Size(107, 21)
        Me.txMyCall.TabIndex = 340
        Me.txMyCall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grDigi
        '
        Me.grDigi.Controls.Add(Me.Label54)
        Me.grDigi.Controls.Add(Me.ckDigiSIteSize)
        Me.grDigi.Controls.Add(Me.Button50)
        Me.grDigi.Controls.Add(Me.UpSize)
        Me.grDigi.Controls.Add(Me.lbNo2)
        Me.grDigi.Controls.Add(Me.cmbDigi)
        Me.grDigi.Controls.Add(Me.bSaveDigi)
        Me.grDigi.Controls.Add(Me.ckNoRef)
        Me.grDigi.Controls.Add(Me.lbNo)
        Me.grDigi.Controls.Add(Me.txDigiURL)
        Me.grDigi.Controls.Add(Me.Label4)
        Me.grDigi.Controls.Add(Me.Label1)
        Me.grDigi.Controls.Add(Me.ckShow)
        Me.grDigi.Controls.Add(Me.txID)
        Me.grDigi.Controls.Add(Me.Label81)
        Me.grDigi.Controls.Add(Me.txDir)
        Me.grDigi.Controls.Add(Me.Label80)
        Me.grDigi.Controls.Add(Me.txPass)
        Me.grDigi.Controls.Add(Me.Label79)
        Me.grDigi.Controls.Add(Me.Label73)
        Me.grDigi.Controls.Add(Me.txFTP)
        Me.grDigi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grDigi.Location = New System.Drawing.Point(6, 435)
        Me.grDigi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grDigi.Name = "grDigi"
        Me.grDigi.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grDigi.Size = New System.Drawing.Size(354, 191)
        Me.grDigi.TabIndex = 338
        Me.grDigi.TabStop = False
        Me.grDigi.Text = "DigiSite Server Setting "
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(280, 172)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 15)
        Me.Label54.TabIndex = 463
        Me.Label54.Text = "0"
        '
        'ckDigiSIteSize
        '
        Me.ckDigiSIteSize.AutoSize = True
        Me.ckDigiSIteSize.Location = New System.Drawing.Point(5, 147)
        Me.ckDigiSIteSize.Name = "ckDigiSIteSize"
        Me.ckDigiSIteSize.Size = New System.Drawing.Size(138, 19)
        Me.ckDigiSIteSize.TabIndex = 2
        Me.ckDigiSIteSize.Text = "DigiSite Upload Size"
        Me.ckDigiSIteSize.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.LightGray
        Me.Button50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.ForeColor = System.Drawing.Color.Black
        Me.Button50.Location = New System.Drawing.Point(214, 144)
        Me.Button50.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(136, 24)
        Me.Button50.TabIndex = 500
        Me.Button50.TabStop = False
        Me.Button50.Text = "Setting Check"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'UpSize
        '
        Me.UpSize.FormattingEnabled = True
        Me.UpSize.Items.AddRange(New Object() {"800", "900", "1000", "1024", "1280"})
        Me.UpSize.Location = New System.Drawing.Point(150, 145)
        Me.UpSize.Name = "UpSize"
        Me.UpSize.Size = New System.Drawing.Size(63, 23)
        Me.UpSize.TabIndex = 1
        Me.UpSize.Text = "1024"
        '
        'lbNo2
        '
        Me.lbNo2.AutoSize = True
        Me.lbNo2.Location = New System.Drawing.Point(321, 173)
        Me.lbNo2.Name = "lbNo2"
        Me.lbNo2.Size = New System.Drawing.Size(14, 15)
        Me.lbNo2.TabIndex = 474
        Me.lbNo2.Text = "0"
        '
        'cmbDigi
        '
        Me.cmbDigi.FormattingEnabled = True
        Me.cmbDigi.Location = New System.Drawing.Point(92, 16)
        Me.cmbDigi.Name = "cmbDigi"
        Me.cmbDigi.Size = New System.Drawing.Size(121, 23)
        Me.cmbDigi.TabIndex = 340
        '
        'bSaveDigi
        '
        Me.bSaveDigi.BackColor = System.Drawing.Color.LightGray
        Me.bSaveDigi.ForeColor = System.Drawing.Color.Black
        Me.bSaveDigi.Location = New System.Drawing.Point(214, 15)
        Me.bSaveDigi.Name = "bSaveDigi"
        Me.bSaveDigi.Size = New System.Drawing.Size(136, 24)
        Me.bSaveDigi.TabIndex = 342
        Me.bSaveDigi.Text = "Save"
        Me.bSaveDigi.UseVisualStyleBackColor = False
        '
        'ckNoRef
        '
        Me.ckNoRef.AutoSize = True
        Me.ckNoRef.Location = New System.Drawing.Point(119, 170)
        Me.ckNoRef.Name = "ckNoRef"
        Me.ckNoRef.Size = New System.Drawing.Size(135, 19)
        Me.ckNoRef.TabIndex = 450
        Me.ckNoRef.Text = "No Refresh DigiSIte"
        Me.ckNoRef.UseVisualStyleBackColor = True
        '
        'lbNo
        '
        Me.lbNo.AutoSize = True
        Me.lbNo.Location = New System.Drawing.Point(301, 173)
        Me.lbNo.Name = "lbNo"
        Me.lbNo.Size = New System.Drawing.Size(14, 15)
        Me.lbNo.TabIndex = 346
        Me.lbNo.Text = "0"
        '
        'txDigiURL
        '
        Me.txDigiURL.Location = New System.Drawing.Point(92, 123)
        Me.txDigiURL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txDigiURL.Name = "txDigiURL"
        Me.txDigiURL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txDigiURL.Size = New System.Drawing.Size(256, 21)
        Me.txDigiURL.TabIndex = 345
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 15)
        Me.Label4.TabIndex = 344
        Me.Label4.Text = "DigiSite URL"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 341
        Me.Label1.Text = "DigiSIte Name"
        '
        'ckShow
        '
        Me.ckShow.AutoSize = True
        Me.ckShow.Location = New System.Drawing.Point(5, 170)
        Me.ckShow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ckShow.Name = "ckShow"
        Me.ckShow.Size = New System.Drawing.Size(106, 19)
        Me.ckShow.TabIndex = 339
        Me.ckShow.Text = "Show ID/Pswd"
        Me.ckShow.UseVisualStyleBackColor = True
        '
        'txID
        '
        Me.txID.Location = New System.Drawing.Point(92, 60)
        Me.txID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txID.Name = "txID"
        Me.txID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txID.Size = New System.Drawing.Size(256, 21)
        Me.txID.TabIndex = 333
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(6, 41)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(60, 15)
        Me.Label81.TabIndex = 328
        Me.Label81.Text = "ftpサーバー"
        '
        'txDir
        '
        Me.txDir.Location = New System.Drawing.Point(92, 102)
        Me.txDir.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txDir.Name = "txDir"
        Me.txDir.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txDir.Size = New System.Drawing.Size(256, 21)
        Me.txDir.TabIndex = 335
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(6, 63)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(19, 15)
        Me.Label80.TabIndex = 329
        Me.Label80.Text = "ID"
        '
        'txPass
        '
        Me.txPass.Location = New System.Drawing.Point(92, 81)
        Me.txPass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txPass.Name = "txPass"
        Me.txPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txPass.Size = New System.Drawing.Size(256, 21)
        Me.txPass.TabIndex = 334
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(6, 83)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(54, 15)
        Me.Label79.TabIndex = 330
        Me.Label79.Text = "パスワード"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 105)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(23, 15)
        Me.Label73.TabIndex = 331
        Me.Label73.Text = "Dir"
        '
        'txFTP
        '
        Me.txFTP.Location = New System.Drawing.Point(92, 39)
        Me.txFTP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txFTP.Name = "txFTP"
        Me.txFTP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txFTP.Size = New System.Drawing.Size(256, 21)
        Me.txFTP.TabIndex = 332
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Silver
        Me.TabPage1.Controls.Add(Me.Label83)
        Me.TabPage1.Controls.Add(Me.CmbAdd)
        Me.TabPage1.Controls.Add(Me.btGMSKUP)
        Me.TabPage1.Controls.Add(Me.lbTXSize)
        Me.TabPage1.Controls.Add(Me.btTrim)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.ckClipOn2)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.picRXClip2)
        Me.TabPage1.Controls.Add(Me.ckClipOn)
        Me.TabPage1.Controls.Add(Me.picRXClip)
        Me.TabPage1.Controls.Add(Me.ckTXPop)
        Me.TabPage1.Controls.Add(Me.ckQSL)
        Me.TabPage1.Controls.Add(Me.GroupBox27)
        Me.TabPage1.Controls.Add(Me.cmbSlide)
        Me.TabPage1.Controls.Add(Me.Label78)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.ckSetQSL)
        Me.TabPage1.Controls.Add(Me.ckWallOnly)
        Me.TabPage1.Controls.Add(Me.MoveUL)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.MoveLR)
        Me.TabPage1.Controls.Add(Me.picQSLLogo)
        Me.TabPage1.Controls.Add(Me.PicLogo)
        Me.TabPage1.Controls.Add(Me.locQSL2)
        Me.TabPage1.Controls.Add(Me.locQSL3)
        Me.TabPage1.Controls.Add(Me.locQSL1)
        Me.TabPage1.Controls.Add(Me.txQSLRemark)
        Me.TabPage1.Controls.Add(Me.txQSLCountry)
        Me.TabPage1.Controls.Add(Me.txQSLCall)
        Me.TabPage1.Controls.Add(Me.txReptColor)
        Me.TabPage1.Controls.Add(Me.PictureBox33)
        Me.TabPage1.Controls.Add(Me.txQSL2)
        Me.TabPage1.Controls.Add(Me.txQSL1)
        Me.TabPage1.Controls.Add(Me.txFont5)
        Me.TabPage1.Controls.Add(Me.picQSL)
        Me.TabPage1.Controls.Add(Me.btHALT)
        Me.TabPage1.Controls.Add(Me.cmbSelectWall)
        Me.TabPage1.Controls.Add(Me.PicRX)
        Me.TabPage1.Controls.Add(Me.lbMsg5)
        Me.TabPage1.Controls.Add(Me.lbMsg4)
        Me.TabPage1.Controls.Add(Me.lbMsg3)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label110)
        Me.TabPage1.Controls.Add(Me.PicTXAdd)
        Me.TabPage1.Controls.Add(Me.ckWall)
        Me.TabPage1.Controls.Add(Me.txFont4)
        Me.TabPage1.Controls.Add(Me.txFont3)
        Me.TabPage1.Controls.Add(Me.lbPicture)
        Me.TabPage1.Controls.Add(Me.lstSlide)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.txFont2)
        Me.TabPage1.Controls.Add(Me.txFont1)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.btTX)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.picTX)
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Size = New System.Drawing.Size(541, 631)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TX"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(451, 511)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(29, 15)
        Me.Label83.TabIndex = 580
        Me.Label83.Text = "with"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbAdd
        '
        Me.CmbAdd.FormattingEnabled = True
        Me.CmbAdd.Items.AddRange(New Object() {"None", "MP3", "HTML", "MP4"})
        Me.CmbAdd.Location = New System.Drawing.Point(484, 508)
        Me.CmbAdd.Name = "CmbAdd"
        Me.CmbAdd.Size = New System.Drawing.Size(54, 23)
        Me.CmbAdd.TabIndex = 571
        Me.CmbAdd.Text = "None"
        '
        'btGMSKUP
        '
        Me.btGMSKUP.BackColor = System.Drawing.Color.LightGray
        Me.btGMSKUP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGMSKUP.ForeColor = System.Drawing.Color.Red
        Me.btGMSKUP.Location = New System.Drawing.Point(447, 530)
        Me.btGMSKUP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btGMSKUP.Name = "btGMSKUP"
        Me.btGMSKUP.Size = New System.Drawing.Size(93, 28)
        Me.btGMSKUP.TabIndex = 534
        Me.btGMSKUP.Text = "Upload"
        Me.btGMSKUP.UseVisualStyleBackColor = False
        '
        'lbTXSize
        '
        Me.lbTXSize.AutoSize = True
        Me.lbTXSize.BackColor = System.Drawing.Color.Transparent
        Me.lbTXSize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTXSize.Location = New System.Drawing.Point(424, 408)
        Me.lbTXSize.Name = "lbTXSize"
        Me.lbTXSize.Size = New System.Drawing.Size(55, 14)
        Me.lbTXSize.TabIndex = 538
        Me.lbTXSize.Text = "************"
        Me.lbTXSize.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btTrim
        '
        Me.btTrim.BackColor = System.Drawing.Color.LightGray
        Me.btTrim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btTrim.Location = New System.Drawing.Point(316, 492)
        Me.btTrim.Name = "btTrim"
        Me.btTrim.Size = New System.Drawing.Size(58, 24)
        Me.btTrim.TabIndex = 476
        Me.btTrim.Text = "Trimming"
        Me.btTrim.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightGray
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(446, 483)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(93, 25)
        Me.Button6.TabIndex = 457
        Me.Button6.Text = "Load Image"
        Me.ToolTip1.SetToolTip(Me.Button6, "Right Click to Open Image Folder")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'ckClipOn2
        '
        Me.ckClipOn2.AutoSize = True
        Me.ckClipOn2.Location = New System.Drawing.Point(249, 610)
        Me.ckClipOn2.Name = "ckClipOn2"
        Me.ckClipOn2.Size = New System.Drawing.Size(55, 19)
        Me.ckClipOn2.TabIndex = 536
        Me.ckClipOn2.Text = "Clip2"
        Me.ckClipOn2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rLogo2)
        Me.GroupBox7.Controls.Add(Me.Button44)
        Me.GroupBox7.Controls.Add(Me.lbLogo1)
        Me.GroupBox7.Controls.Add(Me.lbLogo2)
        Me.GroupBox7.Controls.Add(Me.rLogo3)
        Me.GroupBox7.Controls.Add(Me.rLogo1)
        Me.GroupBox7.Controls.Add(Me.PicLogo2)
        Me.GroupBox7.Controls.Add(Me.PicLogo1)
        Me.GroupBox7.Location = New System.Drawing.Point(316, 519)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(126, 109)
        Me.GroupBox7.TabIndex = 461
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Logo"
        '
        'rLogo2
        '
        Me.rLogo2.AutoSize = True
        Me.rLogo2.Location = New System.Drawing.Point(61, 65)
        Me.rLogo2.Name = "rLogo2"
        Me.rLogo2.Size = New System.Drawing.Size(60, 19)
        Me.rLogo2.TabIndex = 458
        Me.rLogo2.Text = "Logo2"
        Me.rLogo2.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.LightGray
        Me.Button44.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.Black
        Me.Button44.Location = New System.Drawing.Point(69, 84)
        Me.Button44.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(55, 22)
        Me.Button44.TabIndex = 500
        Me.Button44.Text = "OpenFolder"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'lbLogo1
        '
        Me.lbLogo1.AutoSize = True
        Me.lbLogo1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLogo1.Location = New System.Drawing.Point(20, 40)
        Me.lbLogo1.Name = "lbLogo1"
        Me.lbLogo1.Size = New System.Drawing.Size(19, 16)
        Me.lbLogo1.TabIndex = 472
        Me.lbLogo1.Text = "***"
        Me.lbLogo1.Visible = False
        '
        'lbLogo2
        '
        Me.lbLogo2.AutoSize = True
        Me.lbLogo2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLogo2.Location = New System.Drawing.Point(74, 40)
        Me.lbLogo2.Name = "lbLogo2"
        Me.lbLogo2.Size = New System.Drawing.Size(19, 16)
        Me.lbLogo2.TabIndex = 473
        Me.lbLogo2.Text = "***"
        Me.lbLogo2.Visible = False
        '
        'rLogo3
        '
        Me.rLogo3.AutoSize = True
        Me.rLogo3.Checked = True
        Me.rLogo3.Location = New System.Drawing.Point(5, 86)
        Me.rLogo3.Name = "rLogo3"
        Me.rLogo3.Size = New System.Drawing.Size(55, 19)
        Me.rLogo3.TabIndex = 460
        Me.rLogo3.TabStop = True
        Me.rLogo3.Text = "None"
        Me.rLogo3.UseVisualStyleBackColor = True
        '
        'rLogo1
        '
        Me.rLogo1.AutoSize = True
        Me.rLogo1.Location = New System.Drawing.Point(4, 65)
        Me.rLogo1.Name = "rLogo1"
        Me.rLogo1.Size = New System.Drawing.Size(60, 19)
        Me.rLogo1.TabIndex = 457
        Me.rLogo1.Text = "Logo1"
        Me.rLogo1.UseVisualStyleBackColor = True
        '
        'PicLogo2
        '
        Me.PicLogo2.BackColor = System.Drawing.Color.Black
        Me.PicLogo2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicLogo2.Location = New System.Drawing.Point(64, 17)
        Me.PicLogo2.Name = "PicLogo2"
        Me.PicLogo2.Size = New System.Drawing.Size(57, 45)
        Me.PicLogo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicLogo2.TabIndex = 456
        Me.PicLogo2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLogo2, "Drage and Drop to enter Logo")
        '
        'PicLogo1
        '
        Me.PicLogo1.BackColor = System.Drawing.Color.Black
        Me.PicLogo1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicLogo1.Location = New System.Drawing.Point(6, 17)
        Me.PicLogo1.Name = "PicLogo1"
        Me.PicLogo1.Size = New System.Drawing.Size(57, 45)
        Me.PicLogo1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicLogo1.TabIndex = 455
        Me.PicLogo1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicLogo1, "Drage and Drop to enter Logo")
        '
        'picRXClip2
        '
        Me.picRXClip2.BackColor = System.Drawing.Color.Black
        Me.picRXClip2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picRXClip2.Location = New System.Drawing.Point(385, 32)
        Me.picRXClip2.Name = "picRXClip2"
        Me.picRXClip2.Size = New System.Drawing.Size(142, 98)
        Me.picRXClip2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRXClip2.TabIndex = 535
        Me.picRXClip2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRXClip2, "XXXXXXX")
        Me.picRXClip2.Visible = False
        '
        'ckClipOn
        '
        Me.ckClipOn.AutoSize = True
        Me.ckClipOn.Location = New System.Drawing.Point(195, 610)
        Me.ckClipOn.Name = "ckClipOn"
        Me.ckClipOn.Size = New System.Drawing.Size(55, 19)
        Me.ckClipOn.TabIndex = 516
        Me.ckClipOn.Text = "Clip1"
        Me.ckClipOn.UseVisualStyleBackColor = True
        '
        'picRXClip
        '
        Me.picRXClip.BackColor = System.Drawing.Color.Black
        Me.picRXClip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picRXClip.Location = New System.Drawing.Point(374, 14)
        Me.picRXClip.Name = "picRXClip"
        Me.picRXClip.Size = New System.Drawing.Size(142, 98)
        Me.picRXClip.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picRXClip.TabIndex = 515
        Me.picRXClip.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRXClip, "XXXXXXX")
        Me.picRXClip.Visible = False
        '
        'ckTXPop
        '
        Me.ckTXPop.AutoSize = True
        Me.ckTXPop.Location = New System.Drawing.Point(376, 496)
        Me.ckTXPop.Name = "ckTXPop"
        Me.ckTXPop.Size = New System.Drawing.Size(62, 19)
        Me.ckTXPop.TabIndex = 484
        Me.ckTXPop.Text = "Popup"
        Me.ckTXPop.UseVisualStyleBackColor = True
        '
        'ckQSL
        '
        Me.ckQSL.AutoSize = True
        Me.ckQSL.Location = New System.Drawing.Point(195, 587)
        Me.ckQSL.Name = "ckQSL"
        Me.ckQSL.Size = New System.Drawing.Size(50, 19)
        Me.ckQSL.TabIndex = 486
        Me.ckQSL.Text = "QSL"
        Me.ckQSL.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.cmbFormat)
        Me.GroupBox27.Controls.Add(Me.LoadFormat)
        Me.GroupBox27.Controls.Add(Me.SaveFormat)
        Me.GroupBox27.Location = New System.Drawing.Point(3, 581)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(186, 44)
        Me.GroupBox27.TabIndex = 500
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "QSL Placement"
        '
        'cmbFormat
        '
        Me.cmbFormat.Enabled = False
        Me.cmbFormat.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFormat.FormattingEnabled = True
        Me.cmbFormat.Items.AddRange(New Object() {"Format 0", "Format 1", "Format 2", "Format 3", "Format 4", "Format 5", "Format 6", "Format 7", "Format 8", "Format 9"})
        Me.cmbFormat.Location = New System.Drawing.Point(2, 18)
        Me.cmbFormat.Name = "cmbFormat"
        Me.cmbFormat.Size = New System.Drawing.Size(82, 22)
        Me.cmbFormat.TabIndex = 507
        Me.cmbFormat.Text = "Format 0"
        '
        'LoadFormat
        '
        Me.LoadFormat.BackColor = System.Drawing.Color.LightGray
        Me.LoadFormat.Enabled = False
        Me.LoadFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadFormat.ForeColor = System.Drawing.Color.Black
        Me.LoadFormat.Location = New System.Drawing.Point(83, 17)
        Me.LoadFormat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LoadFormat.Name = "LoadFormat"
        Me.LoadFormat.Size = New System.Drawing.Size(52, 23)
        Me.LoadFormat.TabIndex = 509
        Me.LoadFormat.Text = "Load"
        Me.LoadFormat.UseVisualStyleBackColor = False
        '
        'SaveFormat
        '
        Me.SaveFormat.BackColor = System.Drawing.Color.LightGray
        Me.SaveFormat.Enabled = False
        Me.SaveFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveFormat.ForeColor = System.Drawing.Color.Black
        Me.SaveFormat.Location = New System.Drawing.Point(133, 17)
        Me.SaveFormat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SaveFormat.Name = "SaveFormat"
        Me.SaveFormat.Size = New System.Drawing.Size(52, 23)
        Me.SaveFormat.TabIndex = 508
        Me.SaveFormat.Text = "Save"
        Me.SaveFormat.UseVisualStyleBackColor = False
        '
        'cmbSlide
        '
        Me.cmbSlide.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSlide.FormattingEnabled = True
        Me.cmbSlide.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cmbSlide.Location = New System.Drawing.Point(46, 554)
        Me.cmbSlide.Name = "cmbSlide"
        Me.cmbSlide.Size = New System.Drawing.Size(31, 22)
        Me.cmbSlide.TabIndex = 513
        Me.cmbSlide.Text = "0"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(3, 557)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(35, 15)
        Me.Label78.TabIndex = 512
        Me.Label78.Text = "Slide"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(144, 365)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(83, 22)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Msg2 Font"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'ckSetQSL
        '
        Me.ckSetQSL.AutoSize = True
        Me.ckSetQSL.Enabled = False
        Me.ckSetQSL.Location = New System.Drawing.Point(245, 587)
        Me.ckSetQSL.Name = "ckSetQSL"
        Me.ckSetQSL.Size = New System.Drawing.Size(71, 19)
        Me.ckSetQSL.TabIndex = 499
        Me.ckSetQSL.Text = "Set QSL"
        Me.ckSetQSL.UseVisualStyleBackColor = True
        '
        'ckWallOnly
        '
        Me.ckWallOnly.AutoSize = True
        Me.ckWallOnly.Location = New System.Drawing.Point(83, 557)
        Me.ckWallOnly.Name = "ckWallOnly"
        Me.ckWallOnly.Size = New System.Drawing.Size(77, 19)
        Me.ckWallOnly.TabIndex = 510
        Me.ckWallOnly.Text = "Wall Only"
        Me.ckWallOnly.UseVisualStyleBackColor = True
        '
        'MoveUL
        '
        Me.MoveUL.AutoSize = True
        Me.MoveUL.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MoveUL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveUL.ForeColor = System.Drawing.Color.Black
        Me.MoveUL.Location = New System.Drawing.Point(100, 406)
        Me.MoveUL.Name = "MoveUL"
        Me.MoveUL.Size = New System.Drawing.Size(80, 14)
        Me.MoveUL.TabIndex = 505
        Me.MoveUL.Text = "Upper-Lower"
        Me.MoveUL.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(144, 343)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(83, 22)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Msg1 Font"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'MoveLR
        '
        Me.MoveLR.AutoSize = True
        Me.MoveLR.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MoveLR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveLR.ForeColor = System.Drawing.Color.Black
        Me.MoveLR.Location = New System.Drawing.Point(4, 406)
        Me.MoveLR.Name = "MoveLR"
        Me.MoveLR.Size = New System.Drawing.Size(61, 14)
        Me.MoveLR.TabIndex = 504
        Me.MoveLR.Text = "Left-Right"
        Me.MoveLR.Visible = False
        '
        'picQSLLogo
        '
        Me.picQSLLogo.BackColor = System.Drawing.Color.Black
        Me.picQSLLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picQSLLogo.Location = New System.Drawing.Point(295, 323)
        Me.picQSLLogo.Name = "picQSLLogo"
        Me.picQSLLogo.Size = New System.Drawing.Size(107, 70)
        Me.picQSLLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picQSLLogo.TabIndex = 503
        Me.picQSLLogo.TabStop = False
        Me.picQSLLogo.Visible = False
        '
        'PicLogo
        '
        Me.PicLogo.BackColor = System.Drawing.Color.Black
        Me.PicLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicLogo.Location = New System.Drawing.Point(415, 326)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(107, 70)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicLogo.TabIndex = 464
        Me.PicLogo.TabStop = False
        Me.PicLogo.Visible = False
        '
        'locQSL2
        '
        Me.locQSL2.AutoSize = True
        Me.locQSL2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.locQSL2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locQSL2.ForeColor = System.Drawing.Color.Black
        Me.locQSL2.Location = New System.Drawing.Point(57, 14)
        Me.locQSL2.Name = "locQSL2"
        Me.locQSL2.Size = New System.Drawing.Size(71, 15)
        Me.locQSL2.TabIndex = 502
        Me.locQSL2.Text = "QSL Coutry"
        Me.locQSL2.Visible = False
        '
        'locQSL3
        '
        Me.locQSL3.AutoSize = True
        Me.locQSL3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.locQSL3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locQSL3.ForeColor = System.Drawing.Color.Black
        Me.locQSL3.Location = New System.Drawing.Point(321, 14)
        Me.locQSL3.Name = "locQSL3"
        Me.locQSL3.Size = New System.Drawing.Size(86, 15)
        Me.locQSL3.TabIndex = 501
        Me.locQSL3.Text = "QSL Remarks"
        Me.locQSL3.Visible = False
        '
        'locQSL1
        '
        Me.locQSL1.AutoSize = True
        Me.locQSL1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.locQSL1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.locQSL1.ForeColor = System.Drawing.Color.Black
        Me.locQSL1.Location = New System.Drawing.Point(43, 44)
        Me.locQSL1.Name = "locQSL1"
        Me.locQSL1.Size = New System.Drawing.Size(55, 15)
        Me.locQSL1.TabIndex = 500
        Me.locQSL1.Text = "QSL Call"
        Me.locQSL1.Visible = False
        '
        'txQSLRemark
        '
        Me.txQSLRemark.BackColor = System.Drawing.Color.Black
        Me.txQSLRemark.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txQSLRemark.ForeColor = System.Drawing.Color.White
        Me.txQSLRemark.Location = New System.Drawing.Point(440, 276)
        Me.txQSLRemark.Name = "txQSLRemark"
        Me.txQSLRemark.Size = New System.Drawing.Size(82, 50)
        Me.txQSLRemark.TabIndex = 498
        Me.txQSLRemark.Text = "AA"
        Me.txQSLRemark.Visible = False
        '
        'txQSLCountry
        '
        Me.txQSLCountry.BackColor = System.Drawing.Color.Black
        Me.txQSLCountry.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txQSLCountry.ForeColor = System.Drawing.Color.White
        Me.txQSLCountry.Location = New System.Drawing.Point(356, 245)
        Me.txQSLCountry.Name = "txQSLCountry"
        Me.txQSLCountry.Size = New System.Drawing.Size(82, 81)
        Me.txQSLCountry.TabIndex = 497
        Me.txQSLCountry.Text = "AA"
        Me.txQSLCountry.Visible = False
        '
        'txQSLCall
        '
        Me.txQSLCall.BackColor = System.Drawing.Color.Black
        Me.txQSLCall.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txQSLCall.ForeColor = System.Drawing.Color.White
        Me.txQSLCall.Location = New System.Drawing.Point(440, 152)
        Me.txQSLCall.Name = "txQSLCall"
        Me.txQSLCall.Size = New System.Drawing.Size(82, 118)
        Me.txQSLCall.TabIndex = 496
        Me.txQSLCall.Text = "AA"
        Me.txQSLCall.Visible = False
        '
        'txReptColor
        '
        Me.txReptColor.BackColor = System.Drawing.Color.White
        Me.txReptColor.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txReptColor.ForeColor = System.Drawing.Color.Black
        Me.txReptColor.Location = New System.Drawing.Point(281, 239)
        Me.txReptColor.Name = "txReptColor"
        Me.txReptColor.Size = New System.Drawing.Size(82, 26)
        Me.txReptColor.TabIndex = 495
        Me.txReptColor.Text = "AA"
        Me.txReptColor.Visible = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.White
        Me.PictureBox33.Location = New System.Drawing.Point(144, 166)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(76, 58)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox33.TabIndex = 494
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Visible = False
        '
        'txQSL2
        '
        Me.txQSL2.AcceptsReturn = True
        Me.txQSL2.BackColor = System.Drawing.Color.White
        Me.txQSL2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txQSL2.ForeColor = System.Drawing.Color.Black
        Me.txQSL2.Location = New System.Drawing.Point(178, 280)
        Me.txQSL2.Name = "txQSL2"
        Me.txQSL2.Size = New System.Drawing.Size(82, 35)
        Me.txQSL2.TabIndex = 493
        Me.txQSL2.Text = "AA"
        Me.txQSL2.Visible = False
        '
        'txQSL1
        '
        Me.txQSL1.AcceptsReturn = True
        Me.txQSL1.BackColor = System.Drawing.Color.White
        Me.txQSL1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txQSL1.ForeColor = System.Drawing.Color.Black
        Me.txQSL1.Location = New System.Drawing.Point(178, 242)
        Me.txQSL1.Name = "txQSL1"
        Me.txQSL1.Size = New System.Drawing.Size(82, 26)
        Me.txQSL1.TabIndex = 492
        Me.txQSL1.Text = "AA"
        Me.txQSL1.Visible = False
        '
        'txFont5
        '
        Me.txFont5.AcceptsReturn = True
        Me.txFont5.BackColor = System.Drawing.Color.Black
        Me.txFont5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txFont5.ForeColor = System.Drawing.Color.White
        Me.txFont5.Location = New System.Drawing.Point(47, 343)
        Me.txFont5.Name = "txFont5"
        Me.txFont5.Size = New System.Drawing.Size(82, 32)
        Me.txFont5.TabIndex = 483
        Me.txFont5.Text = "AA"
        Me.txFont5.Visible = False
        '
        'picQSL
        '
        Me.picQSL.BackColor = System.Drawing.Color.Silver
        Me.picQSL.Location = New System.Drawing.Point(5, 166)
        Me.picQSL.Name = "picQSL"
        Me.picQSL.Size = New System.Drawing.Size(526, 71)
        Me.picQSL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picQSL.TabIndex = 491
        Me.picQSL.TabStop = False
        Me.picQSL.Visible = False
        '
        'btHALT
        '
        Me.btHALT.BackColor = System.Drawing.Color.LightGray
        Me.btHALT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btHALT.ForeColor = System.Drawing.Color.Red
        Me.btHALT.Location = New System.Drawing.Point(447, 602)
        Me.btHALT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btHALT.Name = "btHALT"
        Me.btHALT.Size = New System.Drawing.Size(93, 28)
        Me.btHALT.TabIndex = 459
        Me.btHALT.Text = "HALT"
        Me.btHALT.UseVisualStyleBackColor = False
        '
        'cmbSelectWall
        '
        Me.cmbSelectWall.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSelectWall.FormattingEnabled = True
        Me.cmbSelectWall.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "21", "22", "23", "24", "25"})
        Me.cmbSelectWall.Location = New System.Drawing.Point(245, 555)
        Me.cmbSelectWall.Name = "cmbSelectWall"
        Me.cmbSelectWall.Size = New System.Drawing.Size(36, 22)
        Me.cmbSelectWall.TabIndex = 488
        Me.cmbSelectWall.Text = "0"
        '
        'PicRX
        '
        Me.PicRX.BackColor = System.Drawing.Color.Black
        Me.PicRX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicRX.Location = New System.Drawing.Point(365, 4)
        Me.PicRX.Name = "PicRX"
        Me.PicRX.Size = New System.Drawing.Size(142, 98)
        Me.PicRX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicRX.TabIndex = 463
        Me.PicRX.TabStop = False
        Me.PicRX.Visible = False
        '
        'lbMsg5
        '
        Me.lbMsg5.AutoSize = True
        Me.lbMsg5.BackColor = System.Drawing.Color.Maroon
        Me.lbMsg5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMsg5.ForeColor = System.Drawing.Color.White
        Me.lbMsg5.Location = New System.Drawing.Point(176, 135)
        Me.lbMsg5.Name = "lbMsg5"
        Me.lbMsg5.Size = New System.Drawing.Size(45, 15)
        Me.lbMsg5.TabIndex = 481
        Me.lbMsg5.Text = "Report"
        '
        'lbMsg4
        '
        Me.lbMsg4.AutoSize = True
        Me.lbMsg4.BackColor = System.Drawing.Color.Green
    End Sub

End Class
