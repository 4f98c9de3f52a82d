Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.Label87.Location = New System.Drawing.Point(265, 367)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(126, 15)
        Me.Label87.TabIndex = 585
        Me.Label87.Text = "Background mp4 size"
        '
        'Cmbmpy
        '
        Me.Cmbmpy.AutoCompleteCustomSource.AddRange(New String() {"3/4", "2/3", "9/16"})
        Me.Cmbmpy.FormattingEnabled = True
        Me.Cmbmpy.Items.AddRange(New Object() {"5/16", "7/16", "9/16", "2/3", "3/4", "4/5", "5/5"})
        Me.Cmbmpy.Location = New System.Drawing.Point(458, 364)
        Me.Cmbmpy.Name = "Cmbmpy"
        Me.Cmbmpy.Size = New System.Drawing.Size(53, 23)
        Me.Cmbmpy.TabIndex = 582
        Me.Cmbmpy.Text = "2/3"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RIE11)
        Me.GroupBox9.Controls.Add(Me.CkHTMLTab)
        Me.GroupBox9.Controls.Add(Me.RIE7)
        Me.GroupBox9.Controls.Add(Me.CkAnimation)
        Me.GroupBox9.Controls.Add(Me.CkUseSlide)
        Me.GroupBox9.Controls.Add(Me.CkWallPaper)
        Me.GroupBox9.Controls.Add(Me.ckDispDigi)
        Me.GroupBox9.Controls.Add(Me.Button66)
        Me.GroupBox9.Location = New System.Drawing.Point(406, 10)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(120, 173)
        Me.GroupBox9.TabIndex = 581
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Tab Display"
        '
        'RIE11
        '
        Me.RIE11.AutoSize = True
        Me.RIE11.Location = New System.Drawing.Point(61, 147)
        Me.RIE11.Name = "RIE11"
        Me.RIE11.Size = New System.Drawing.Size(52, 19)
        Me.RIE11.TabIndex = 489
        Me.RIE11.Text = "IE 11"
        Me.RIE11.UseVisualStyleBackColor = True
        '
        'CkHTMLTab
        '
        Me.CkHTMLTab.AutoSize = True
        Me.CkHTMLTab.Checked = True
        Me.CkHTMLTab.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkHTMLTab.Location = New System.Drawing.Point(6, 125)
        Me.CkHTMLTab.Name = "CkHTMLTab"
        Me.CkHTMLTab.Size = New System.Drawing.Size(84, 19)
        Me.CkHTMLTab.TabIndex = 581
        Me.CkHTMLTab.Text = "Use HTML"
        Me.CkHTMLTab.UseVisualStyleBackColor = True
        '
        'RIE7
        '
        Me.RIE7.AutoSize = True
        Me.RIE7.Checked = True
        Me.RIE7.Location = New System.Drawing.Point(12, 147)
        Me.RIE7.Name = "RIE7"
        Me.RIE7.Size = New System.Drawing.Size(46, 19)
        Me.RIE7.TabIndex = 488
        Me.RIE7.TabStop = True
        Me.RIE7.Text = "IE 7"
        Me.RIE7.UseVisualStyleBackColor = True
        '
        'CkAnimation
        '
        Me.CkAnimation.AutoSize = True
        Me.CkAnimation.Checked = True
        Me.CkAnimation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkAnimation.Location = New System.Drawing.Point(6, 59)
        Me.CkAnimation.Name = "CkAnimation"
        Me.CkAnimation.Size = New System.Drawing.Size(106, 19)
        Me.CkAnimation.TabIndex = 580
        Me.CkAnimation.Text = "Use Animation"
        Me.CkAnimation.UseVisualStyleBackColor = True
        '
        'CkUseSlide
        '
        Me.CkUseSlide.AutoSize = True
        Me.CkUseSlide.Checked = True
        Me.CkUseSlide.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkUseSlide.Location = New System.Drawing.Point(6, 21)
        Me.CkUseSlide.Name = "CkUseSlide"
        Me.CkUseSlide.Size = New System.Drawing.Size(80, 19)
        Me.CkUseSlide.TabIndex = 579
        Me.CkUseSlide.Text = "Use Slide"
        Me.CkUseSlide.UseVisualStyleBackColor = True
        '
        'CkWallPaper
        '
        Me.CkWallPaper.AutoSize = True
        Me.CkWallPaper.Checked = True
        Me.CkWallPaper.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkWallPaper.Location = New System.Drawing.Point(6, 40)
        Me.CkWallPaper.Name = "CkWallPaper"
        Me.CkWallPaper.Size = New System.Drawing.Size(108, 19)
        Me.CkWallPaper.TabIndex = 578
        Me.CkWallPaper.Text = "Use Wallpaper"
        Me.CkWallPaper.UseVisualStyleBackColor = True
        '
        'ckDispDigi
        '
        Me.ckDispDigi.AutoSize = True
        Me.ckDispDigi.Location = New System.Drawing.Point(6, 78)
        Me.ckDispDigi.Name = "ckDispDigi"
        Me.ckDispDigi.Size = New System.Drawing.Size(113, 19)
        Me.ckDispDigi.TabIndex = 474
        Me.ckDispDigi.Text = "Display DigiSite"
        Me.ckDispDigi.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.LightGray
        Me.Button66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.Black
        Me.Button66.Location = New System.Drawing.Point(5, 97)
        Me.Button66.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(111, 24)
        Me.Button66.TabIndex = 437
        Me.Button66.Text = "Maintenance"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.CkEZUploadDigi)
        Me.GroupBox35.Controls.Add(Me.CmbEZDigi)
        Me.GroupBox35.Controls.Add(Me.txLongitude)
        Me.GroupBox35.Controls.Add(Me.Label111)
        Me.GroupBox35.Controls.Add(Me.txLatitude)
        Me.GroupBox35.Controls.Add(Me.Label109)
        Me.GroupBox35.Controls.Add(Me.txEZOM)
        Me.GroupBox35.Controls.Add(Me.Label105)
        Me.GroupBox35.Location = New System.Drawing.Point(3, 71)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(196, 111)
        Me.GroupBox35.TabIndex = 486
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "EZ Pix Setting Data"
        '
        'CkEZUploadDigi
        '
        Me.CkEZUploadDigi.AutoSize = True
        Me.CkEZUploadDigi.Location = New System.Drawing.Point(6, 83)
        Me.CkEZUploadDigi.Name = "CkEZUploadDigi"
        Me.CkEZUploadDigi.Size = New System.Drawing.Size(74, 19)
        Me.CkEZUploadDigi.TabIndex = 582
        Me.CkEZUploadDigi.Text = "RX Up to"
        Me.CkEZUploadDigi.UseVisualStyleBackColor = True
        '
        'CmbEZDigi
        '
        Me.CmbEZDigi.FormattingEnabled = True
        Me.CmbEZDigi.Location = New System.Drawing.Point(83, 82)
        Me.CmbEZDigi.Name = "CmbEZDigi"
        Me.CmbEZDigi.Size = New System.Drawing.Size(109, 23)
        Me.CmbEZDigi.TabIndex = 581
        '
        'txLongitude
        '
        Me.txLongitude.Location = New System.Drawing.Point(84, 61)
        Me.txLongitude.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txLongitude.Name = "txLongitude"
        Me.txLongitude.Size = New System.Drawing.Size(107, 21)
        Me.txLongitude.TabIndex = 569
        Me.txLongitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(9, 64)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(62, 15)
        Me.Label111.TabIndex = 572
        Me.Label111.Text = "Longitude"
        '
        'txLatitude
        '
        Me.txLatitude.Location = New System.Drawing.Point(84, 39)
        Me.txLatitude.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txLatitude.Name = "txLatitude"
        Me.txLatitude.Size = New System.Drawing.Size(107, 21)
        Me.txLatitude.TabIndex = 568
        Me.txLatitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(9, 42)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(58, 15)
        Me.Label109.TabIndex = 571
        Me.Label109.Text = "Lantitude"
        '
        'txEZOM
        '
        Me.txEZOM.Location = New System.Drawing.Point(84, 17)
        Me.txEZOM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEZOM.Name = "txEZOM"
        Me.txEZOM.Size = New System.Drawing.Size(107, 21)
        Me.txEZOM.TabIndex = 570
        Me.txEZOM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(9, 20)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(68, 15)
        Me.Label105.TabIndex = 534
        Me.Label105.Text = "First Name"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label86)
        Me.GroupBox5.Controls.Add(Me.Button42)
        Me.GroupBox5.Controls.Add(Me.Button39)
        Me.GroupBox5.Controls.Add(Me.CmbGMSKTextMoji)
        Me.GroupBox5.Controls.Add(Me.Label85)
        Me.GroupBox5.Controls.Add(Me.Button35)
        Me.GroupBox5.Controls.Add(Me.CmbGMSKText)
        Me.GroupBox5.Controls.Add(Me.Label82)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.Label74)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Button24)
        Me.GroupBox5.Controls.Add(Me.cmbGMSKButtonMoji)
        Me.GroupBox5.Controls.Add(Me.Button22)
        Me.GroupBox5.Controls.Add(Me.cmbGMSKMoji)
        Me.GroupBox5.Controls.Add(Me.Button15)
        Me.GroupBox5.Controls.Add(Me.Button11)
        Me.GroupBox5.Controls.Add(Me.cmbGMSKButton)
        Me.GroupBox5.Controls.Add(Me.cmbGMSKBack)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 184)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(247, 175)
        Me.GroupBox5.TabIndex = 580
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Form Back Color / Button Color"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(3, 132)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 15)
        Me.Label86.TabIndex = 590
        Me.Label86.Text = "Chara"
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.LightGray
        Me.Button42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.Black
        Me.Button42.Location = New System.Drawing.Point(49, 150)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(196, 23)
        Me.Button42.TabIndex = 593
        Me.Button42.Text = "Color Reset"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.LightGray
        Me.Button39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.Black
        Me.Button39.Location = New System.Drawing.Point(194, 128)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(51, 23)
        Me.Button39.TabIndex = 592
        Me.Button39.Text = "Set"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'CmbGMSKTextMoji
        '
        Me.CmbGMSKTextMoji.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbGMSKTextMoji.FormattingEnabled = True
        Me.CmbGMSKTextMoji.Location = New System.Drawing.Point(50, 128)
        Me.CmbGMSKTextMoji.Name = "CmbGMSKTextMoji"
        Me.CmbGMSKTextMoji.Size = New System.Drawing.Size(143, 23)
        Me.CmbGMSKTextMoji.TabIndex = 591
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(5, 110)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(28, 15)
        Me.Label85.TabIndex = 589
        Me.Label85.Text = "Text"
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.LightGray
        Me.Button35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.Black
        Me.Button35.Location = New System.Drawing.Point(194, 106)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(51, 23)
        Me.Button35.TabIndex = 588
        Me.Button35.Text = "Set"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'CmbGMSKText
        '
        Me.CmbGMSKText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbGMSKText.FormattingEnabled = True
        Me.CmbGMSKText.Location = New System.Drawing.Point(50, 106)
        Me.CmbGMSKText.Name = "CmbGMSKText"
        Me.CmbGMSKText.Size = New System.Drawing.Size(143, 23)
        Me.CmbGMSKText.TabIndex = 587
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(4, 88)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(41, 15)
        Me.Label82.TabIndex = 584
        Me.Label82.Text = "Chara"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(4, 66)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(42, 15)
        Me.Label76.TabIndex = 584
        Me.Label76.Text = "Button"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(4, 43)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(41, 15)
        Me.Label74.TabIndex = 584
        Me.Label74.Text = "Chara"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(4, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(36, 15)
        Me.Label49.TabIndex = 583
        Me.Label49.Text = "Form"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.LightGray
        Me.Button24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Black
        Me.Button24.Location = New System.Drawing.Point(194, 84)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(51, 23)
        Me.Button24.TabIndex = 586
        Me.Button24.Text = "Set"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'cmbGMSKButtonMoji
        '
        Me.cmbGMSKButtonMoji.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGMSKButtonMoji.FormattingEnabled = True
        Me.cmbGMSKButtonMoji.Location = New System.Drawing.Point(50, 84)
        Me.cmbGMSKButtonMoji.Name = "cmbGMSKButtonMoji"
        Me.cmbGMSKButtonMoji.Size = New System.Drawing.Size(143, 23)
        Me.cmbGMSKButtonMoji.TabIndex = 585
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.LightGray
        Me.Button22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.Black
        Me.Button22.Location = New System.Drawing.Point(194, 40)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(51, 23)
        Me.Button22.TabIndex = 584
        Me.Button22.Text = "Set"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'cmbGMSKMoji
        '
        Me.cmbGMSKMoji.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGMSKMoji.FormattingEnabled = True
        Me.cmbGMSKMoji.Location = New System.Drawing.Point(50, 40)
        Me.cmbGMSKMoji.Name = "cmbGMSKMoji"
        Me.cmbGMSKMoji.Size = New System.Drawing.Size(143, 23)
        Me.cmbGMSKMoji.TabIndex = 583
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.LightGray
        Me.Button15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(194, 62)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(51, 23)
        Me.Button15.TabIndex = 582
        Me.Button15.Text = "Set"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.LightGray
        Me.Button11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(194, 19)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(51, 23)
        Me.Button11.TabIndex = 581
        Me.Button11.Text = "Set"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'cmbGMSKButton
        '
        Me.cmbGMSKButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGMSKButton.FormattingEnabled = True
        Me.cmbGMSKButton.Location = New System.Drawing.Point(50, 62)
        Me.cmbGMSKButton.Name = "cmbGMSKButton"
        Me.cmbGMSKButton.Size = New System.Drawing.Size(143, 23)
        Me.cmbGMSKButton.TabIndex = 580
        '
        'cmbGMSKBack
        '
        Me.cmbGMSKBack.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGMSKBack.FormattingEnabled = True
        Me.cmbGMSKBack.Location = New System.Drawing.Point(50, 18)
        Me.cmbGMSKBack.Name = "cmbGMSKBack"
        Me.cmbGMSKBack.Size = New System.Drawing.Size(143, 23)
        Me.cmbGMSKBack.TabIndex = 579
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.LightGray
        Me.Button55.ForeColor = System.Drawing.Color.Black
        Me.Button55.Location = New System.Drawing.Point(85, 364)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(53, 24)
        Me.Button55.TabIndex = 539
        Me.Button55.Text = "Open"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.LightGray
        Me.Button41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.Black
        Me.Button41.Location = New System.Drawing.Point(478, 340)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(35, 22)
        Me.Button41.TabIndex = 528
        Me.Button41.Text = "Set"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.LightGray
        Me.Button53.ForeColor = System.Drawing.Color.Black
        Me.Button53.Location = New System.Drawing.Point(191, 364)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(59, 24)
        Me.Button53.TabIndex = 539
        Me.Button53.Text = "Delete"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'txEZPix
        '
        Me.txEZPix.Location = New System.Drawing.Point(354, 341)
        Me.txEZPix.Name = "txEZPix"
        Me.txEZPix.Size = New System.Drawing.Size(124, 21)
        Me.txEZPix.TabIndex = 527
        Me.txEZPix.Text = "c:\VariFront2\GMSK"
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.LightGray
        Me.Button52.ForeColor = System.Drawing.Color.Black
        Me.Button52.Location = New System.Drawing.Point(136, 364)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(57, 24)
        Me.Button52.TabIndex = 538
        Me.Button52.Text = "Folder"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'CkMakeLog
        '
        Me.CkMakeLog.AutoSize = True
        Me.CkMakeLog.Location = New System.Drawing.Point(4, 367)
        Me.CkMakeLog.Name = "CkMakeLog"
        Me.CkMakeLog.Size = New System.Drawing.Size(79, 19)
        Me.CkMakeLog.TabIndex = 523
        Me.CkMakeLog.Text = "Make Log"
        Me.CkMakeLog.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(263, 344)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(84, 15)
        Me.Label92.TabIndex = 526
        Me.Label92.Text = "GMSK Log Dir"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.BtSoundLoad)
        Me.GroupBox31.Controls.Add(Me.BtSoundSave)
        Me.GroupBox31.Controls.Add(Me.Label91)
        Me.GroupBox31.Controls.Add(Me.Label112)
        Me.GroupBox31.Controls.Add(Me.cmbS6)
        Me.GroupBox31.Controls.Add(Me.ckMySound)
        Me.GroupBox31.Controls.Add(Me.Label100)
        Me.GroupBox31.Controls.Add(Me.cmbS5)
        Me.GroupBox31.Controls.Add(Me.Label72)
        Me.GroupBox31.Controls.Add(Me.ckSound)
        Me.GroupBox31.Controls.Add(Me.cmbS1)
        Me.GroupBox31.Location = New System.Drawing.Point(202, 10)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(201, 173)
        Me.GroupBox31.TabIndex = 522
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Receiving Sound"
        '
        'BtSoundLoad
        '
        Me.BtSoundLoad.BackColor = System.Drawing.Color.LightGray
        Me.BtSoundLoad.ForeColor = System.Drawing.Color.Black
        Me.BtSoundLoad.Location = New System.Drawing.Point(147, 16)
        Me.BtSoundLoad.Name = "BtSoundLoad"
        Me.BtSoundLoad.Size = New System.Drawing.Size(50, 24)
        Me.BtSoundLoad.TabIndex = 528
        Me.BtSoundLoad.Text = "Load"
        Me.BtSoundLoad.UseVisualStyleBackColor = False
        '
        'BtSoundSave
        '
        Me.BtSoundSave.BackColor = System.Drawing.Color.LightGray
        Me.BtSoundSave.ForeColor = System.Drawing.Color.Black
        Me.BtSoundSave.Location = New System.Drawing.Point(115, 110)
        Me.BtSoundSave.Name = "BtSoundSave"
        Me.BtSoundSave.Size = New System.Drawing.Size(81, 24)
        Me.BtSoundSave.TabIndex = 527
        Me.BtSoundSave.Text = "Save Sound"
        Me.BtSoundSave.UseVisualStyleBackColor = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(8, 137)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(140, 30)
        Me.Label91.TabIndex = 526
        Me.Label91.Text = "To check sound, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      click or select sound."
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(11, 88)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(41, 15)
        Me.Label112.TabIndex = 531
        Me.Label112.Text = "EZ Pix"
        '
        'cmbS6
        '
        Me.cmbS6.FormattingEnabled = True
        Me.cmbS6.Location = New System.Drawing.Point(70, 84)
        Me.cmbS6.Name = "cmbS6"
        Me.cmbS6.Size = New System.Drawing.Size(127, 23)
        Me.cmbS6.TabIndex = 530
        Me.cmbS6.Text = "Ring06.wav"
        '
        'ckMySound
        '
        Me.ckMySound.AutoSize = True
        Me.ckMySound.Location = New System.Drawing.Point(6, 113)
        Me.ckMySound.Name = "ckMySound"
        Me.ckMySound.Size = New System.Drawing.Size(105, 19)
        Me.ckMySound.TabIndex = 529
        Me.ckMySound.Text = "Use My Sound"
        Me.ckMySound.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(10, 65)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(41, 15)
        Me.Label100.TabIndex = 528
        Me.Label100.Text = "GMSK"
        '
        'cmbS5
        '
        Me.cmbS5.FormattingEnabled = True
        Me.cmbS5.Location = New System.Drawing.Point(70, 62)
        Me.cmbS5.Name = "cmbS5"
        Me.cmbS5.Size = New System.Drawing.Size(127, 23)
        Me.cmbS5.TabIndex = 527
        Me.cmbS5.Text = "Ring05.wav"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(12, 44)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(28, 15)
        Me.Label72.TabIndex = 522
        Me.Label72.Text = "FT8"
        '
        'ckSound
        '
        Me.ckSound.AutoSize = True
        Me.ckSound.Checked = True
        Me.ckSound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckSound.Location = New System.Drawing.Point(13, 19)
        Me.ckSound.Name = "ckSound"
        Me.ckSound.Size = New System.Drawing.Size(114, 19)
        Me.ckSound.TabIndex = 4
        Me.ckSound.Text = "Sound when RX"
        Me.ckSound.UseVisualStyleBackColor = True
        '
        'cmbS1
        '
        Me.cmbS1.FormattingEnabled = True
        Me.cmbS1.Location = New System.Drawing.Point(70, 40)
        Me.cmbS1.Name = "cmbS1"
        Me.cmbS1.Size = New System.Drawing.Size(127, 23)
        Me.cmbS1.TabIndex = 0
        Me.cmbS1.Text = "Ring01.wav"
        '
        'ckCursor
        '
        Me.ckCursor.AutoSize = True
        Me.ckCursor.Checked = True
        Me.ckCursor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckCursor.Location = New System.Drawing.Point(6, 21)
        Me.ckCursor.Name = "ckCursor"
        Me.ckCursor.Size = New System.Drawing.Size(186, 19)
        Me.ckCursor.TabIndex = 0
        Me.ckCursor.Text = "Move Cursor on TX/RX image"
        Me.ckCursor.UseVisualStyleBackColor = True
        '
        'ckRXUpload
        '
        Me.ckRXUpload.AutoSize = True
        Me.ckRXUpload.Checked = True
        Me.ckRXUpload.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckRXUpload.Location = New System.Drawing.Point(6, 44)
        Me.ckRXUpload.Name = "ckRXUpload"
        Me.ckRXUpload.Size = New System.Drawing.Size(175, 19)
        Me.ckRXUpload.TabIndex = 501
        Me.ckRXUpload.Text = "Upload RX image for HTML"
        Me.ckRXUpload.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.btIMGHTCheck)
        Me.GroupBox39.Controls.Add(Me.btImageHTML)
        Me.GroupBox39.Controls.Add(Me.ckGMSKHTML)
        Me.GroupBox39.Controls.Add(Me.picGMSKHTML)
        Me.GroupBox39.Location = New System.Drawing.Point(960, 27)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(380, 241)
        Me.GroupBox39.TabIndex = 532
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Add HTML on the Image"
        Me.GroupBox39.Visible = False
        '
        'btIMGHTCheck
        '
        Me.btIMGHTCheck.BackColor = System.Drawing.Color.LightGray
        Me.btIMGHTCheck.Enabled = False
        Me.btIMGHTCheck.ForeColor = System.Drawing.Color.Black
        Me.btIMGHTCheck.Location = New System.Drawing.Point(180, 190)
        Me.btIMGHTCheck.Name = "btIMGHTCheck"
        Me.btIMGHTCheck.Size = New System.Drawing.Size(151, 30)
        Me.btIMGHTCheck.TabIndex = 535
        Me.btIMGHTCheck.Text = "Check HTML"
        Me.btIMGHTCheck.UseVisualStyleBackColor = False
        '
        'btImageHTML
        '
        Me.btImageHTML.BackColor = System.Drawing.Color.LightGray
        Me.btImageHTML.ForeColor = System.Drawing.Color.Black
        Me.btImageHTML.Location = New System.Drawing.Point(180, 149)
        Me.btImageHTML.Name = "btImageHTML"
        Me.btImageHTML.Size = New System.Drawing.Size(151, 30)
        Me.btImageHTML.TabIndex = 534
        Me.btImageHTML.Text = "Upload Image/HTML"
        Me.btImageHTML.UseVisualStyleBackColor = False
        '
        'ckGMSKHTML
        '
        Me.ckGMSKHTML.AutoSize = True
        Me.ckGMSKHTML.Location = New System.Drawing.Point(189, 115)
        Me.ckGMSKHTML.Name = "ckGMSKHTML"
        Me.ckGMSKHTML.Size = New System.Drawing.Size(127, 19)
        Me.ckGMSKHTML.TabIndex = 2
        Me.ckGMSKHTML.Text = "Send GMSK HTML"
        Me.ckGMSKHTML.UseVisualStyleBackColor = True
        '
        'picGMSKHTML
        '
        Me.picGMSKHTML.BackColor = System.Drawing.Color.DimGray
        Me.picGMSKHTML.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picGMSKHTML.Location = New System.Drawing.Point(10, 20)
        Me.picGMSKHTML.Name = "picGMSKHTML"
        Me.picGMSKHTML.Size = New System.Drawing.Size(357, 214)
        Me.picGMSKHTML.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picGMSKHTML.TabIndex = 0
        Me.picGMSKHTML.TabStop = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(256, 203)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(102, 14)
        Me.Label47.TabIndex = 258
        Me.Label47.Text = "For YoniQ TX Image"
        Me.Label47.Visible = False
        '
        'lbYoniQ
        '
        Me.lbYoniQ.AutoSize = True
        Me.lbYoniQ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbYoniQ.Location = New System.Drawing.Point(321, 164)
        Me.lbYoniQ.Name = "lbYoniQ"
        Me.lbYoniQ.Size = New System.Drawing.Size(19, 14)
        Me.lbYoniQ.TabIndex = 257
        Me.lbYoniQ.Text = "***"
        Me.lbYoniQ.Visible = False
        '
        'ckLogo
        '
        Me.ckLogo.AutoSize = True
        Me.ckLogo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckLogo.Location = New System.Drawing.Point(304, 226)
        Me.ckLogo.Name = "ckLogo"
        Me.ckLogo.Size = New System.Drawing.Size(54, 19)
        Me.ckLogo.TabIndex = 491
        Me.ckLogo.Text = "Logo"
        Me.ckLogo.UseVisualStyleBackColor = True
        Me.ckLogo.Visible = False
        '
        'ckQSLHTML
        '
        Me.ckQSLHTML.AutoSize = True
        Me.ckQSLHTML.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckQSLHTML.Location = New System.Drawing.Point(209, 226)
        Me.ckQSLHTML.Name = "ckQSLHTML"
        Me.ckQSLHTML.Size = New System.Drawing.Size(79, 19)
        Me.ckQSLHTML.TabIndex = 493
        Me.ckQSLHTML.Text = "QSL Data"
        Me.ckQSLHTML.UseVisualStyleBackColor = True
        Me.ckQSLHTML.Visible = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(19, 123)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(53, 15)
        Me.Label77.TabIndex = 524
        Me.Label77.Text = "MSK144"
        '
        'cmbS3
        '
        Me.cmbS3.FormattingEnabled = True
        Me.cmbS3.Location = New System.Drawing.Point(79, 119)
        Me.cmbS3.Name = "cmbS3"
        Me.cmbS3.Size = New System.Drawing.Size(127, 23)
        Me.cmbS3.TabIndex = 2
        Me.cmbS3.Text = "Ring03.wav"
        '
        'ckCut
        '
        Me.ckCut.AutoSize = True
        Me.ckCut.Checked = True
        Me.ckCut.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckCut.Location = New System.Drawing.Point(24, 81)
        Me.ckCut.Name = "ckCut"
        Me.ckCut.Size = New System.Drawing.Size(72, 19)
        Me.ckCut.TabIndex = 4
        Me.ckCut.Text = "Short TX"
        Me.ckCut.UseVisualStyleBackColor = True
        '
        'rMSK144
        '
        Me.rMSK144.AutoSize = True
        Me.rMSK144.Enabled = False
        Me.rMSK144.Location = New System.Drawing.Point(103, 86)
        Me.rMSK144.Name = "rMSK144"
        Me.rMSK144.Size = New System.Drawing.Size(103, 19)
        Me.rMSK144.TabIndex = 1
        Me.rMSK144.Text = "MSK144 (15s)"
        Me.rMSK144.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(1052, 627)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(50, 15)
        Me.Label84.TabIndex = 525
        Me.Label84.Text = "JS8Call"
        Me.Label84.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(1052, 605)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(31, 15)
        Me.Label75.TabIndex = 523
        Me.Label75.Text = "PSK"
        Me.Label75.Visible = False
        '
        'cmbS4
        '
        Me.cmbS4.FormattingEnabled = True
        Me.cmbS4.Location = New System.Drawing.Point(1112, 625)
        Me.cmbS4.Name = "cmbS4"
        Me.cmbS4.Size = New System.Drawing.Size(127, 23)
        Me.cmbS4.TabIndex = 3
        Me.cmbS4.Text = "Ring04.wav"
        Me.cmbS4.Visible = False
        '
        'cmbS2
        '
        Me.cmbS2.FormattingEnabled = True
        Me.cmbS2.Location = New System.Drawing.Point(1112, 599)
        Me.cmbS2.Name = "cmbS2"
        Me.cmbS2.Size = New System.Drawing.Size(127, 23)
        Me.cmbS2.TabIndex = 1
        Me.cmbS2.Text = "Ring02.wav"
        Me.cmbS2.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.LightGray
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Red
        Me.Button10.Location = New System.Drawing.Point(1029, 562)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(93, 25)
        Me.Button10.TabIndex = 456
        Me.Button10.Text = "Upload IMG"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'lbEZOnAir
        '
        Me.lbEZOnAir.AutoSize = True
        Me.lbEZOnAir.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEZOnAir.Location = New System.Drawing.Point(8, 231)
        Me.lbEZOnAir.Name = "lbEZOnAir"
        Me.lbEZOnAir.Size = New System.Drawing.Size(25, 14)
        Me.lbEZOnAir.TabIndex = 573
        Me.lbEZOnAir.Text = "http"
        Me.lbEZOnAir.Visible = False
        '
        'Button10wMP3
        '
        Me.Button10wMP3.BackColor = System.Drawing.Color.LightGray
        Me.Button10wMP3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10wMP3.ForeColor = System.Drawing.Color.Red
        Me.Button10wMP3.Location = New System.Drawing.Point(1137, 562)
        Me.Button10wMP3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button10wMP3.Name = "Button10wMP3"
        Me.Button10wMP3.Size = New System.Drawing.Size(93, 25)
        Me.Button10wMP3.TabIndex = 539
        Me.Button10wMP3.Text = "Uploadw/mp3"
        Me.Button10wMP3.UseVisualStyleBackColor = False
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(1005, 510)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(73, 20)
        Me.TextBox6.TabIndex = 349
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox6.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Silver
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(949, 510)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(56, 21)
        Me.TextBox7.TabIndex = 350
        Me.TextBox7.Text = "Waiting"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox7.Visible = False
        '
        'txGifFont
        '
        Me.txGifFont.BackColor = System.Drawing.Color.Black
        Me.txGifFont.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txGifFont.ForeColor = System.Drawing.Color.White
        Me.txGifFont.Location = New System.Drawing.Point(995, 342)
        Me.txGifFont.Name = "txGifFont"
        Me.txGifFont.Size = New System.Drawing.Size(145, 50)
        Me.txGifFont.TabIndex = 565
        Me.txGifFont.Text = "AA"
        Me.txGifFont.Visible = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(1200, 428)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(76, 15)
        Me.Label103.TabIndex = 536
        Me.Label103.Text = "GMSK On Air"
        Me.Label103.Visible = False
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label99)
        Me.GroupBox32.Controls.Add(Me.rMSK144)
        Me.GroupBox32.Controls.Add(Me.ckCut)
        Me.GroupBox32.Controls.Add(Me.txEZHisURL)
        Me.GroupBox32.Controls.Add(Me.Label98)
        Me.GroupBox32.Controls.Add(Me.txEZReport)
        Me.GroupBox32.Controls.Add(Me.Label93)
        Me.GroupBox32.Controls.Add(Me.Label77)
        Me.GroupBox32.Controls.Add(Me.txEZCall)
        Me.GroupBox32.Controls.Add(Me.cmbS3)
        Me.GroupBox32.Location = New System.Drawing.Point(963, 163)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(313, 164)
        Me.GroupBox32.TabIndex = 486
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "GMSK Receiving Status"
        Me.GroupBox32.Visible = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Silver
        Me.Label99.Location = New System.Drawing.Point(9, 52)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(54, 15)
        Me.Label99.TabIndex = 337
        Me.Label99.Text = "His URL"
        '
        'txEZHisURL
        '
        Me.txEZHisURL.Location = New System.Drawing.Point(64, 51)
        Me.txEZHisURL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEZHisURL.Name = "txEZHisURL"
        Me.txEZHisURL.Size = New System.Drawing.Size(216, 21)
        Me.txEZHisURL.TabIndex = 338
        Me.txEZHisURL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Silver
        Me.Label98.Location = New System.Drawing.Point(157, 23)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(33, 15)
        Me.Label98.TabIndex = 335
        Me.Label98.Text = "SNR"
        '
        'txEZReport
        '
        Me.txEZReport.Location = New System.Drawing.Point(194, 22)
        Me.txEZReport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEZReport.Name = "txEZReport"
        Me.txEZReport.Size = New System.Drawing.Size(49, 21)
        Me.txEZReport.TabIndex = 336
        Me.txEZReport.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Silver
        Me.Label93.Location = New System.Drawing.Point(10, 25)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(51, 15)
        Me.Label93.TabIndex = 333
        Me.Label93.Text = "His Call"
        '
        'txEZCall
        '
        Me.txEZCall.Location = New System.Drawing.Point(65, 24)
        Me.txEZCall.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEZCall.Name = "txEZCall"
        Me.txEZCall.Size = New System.Drawing.Size(83, 21)
        Me.txEZCall.TabIndex = 334
        Me.txEZCall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txEZOnAir
        '
        Me.txEZOnAir.Location = New System.Drawing.Point(1251, 334)
        Me.txEZOnAir.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txEZOnAir.Name = "txEZOnAir"
        Me.txEZOnAir.Size = New System.Drawing.Size(69, 21)
        Me.txEZOnAir.TabIndex = 535
        Me.txEZOnAir.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txEZOnAir.Visible = False
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(1168, 337)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(71, 15)
        Me.Label102.TabIndex = 533
        Me.Label102.Text = "On Air Band"
        Me.Label102.Visible = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(1177, 366)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(68, 15)
        Me.Label101.TabIndex = 530
        Me.Label101.Text = "First Name"
        Me.Label101.Visible = False
        '
        'btMusic
        '
        Me.btMusic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btMusic.ForeColor = System.Drawing.Color.Red
        Me.btMusic.Location = New System.Drawing.Point(1273, 396)
        Me.btMusic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btMusic.Name = "btMusic"
        Me.btMusic.Size = New System.Drawing.Size(80, 26)
        Me.btMusic.TabIndex = 511
        Me.btMusic.Text = "TX Music"
        Me.btMusic.UseVisualStyleBackColor = True
        Me.btMusic.Visible = False
        '
        'btVideo
        '
        Me.btVideo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btVideo.ForeColor = System.Drawing.Color.Red
        Me.btVideo.Location = New System.Drawing.Point(1137, 404)
        Me.btVideo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btVideo.Name = "btVideo"
        Me.btVideo.Size = New System.Drawing.Size(80, 26)
        Me.btVideo.TabIndex = 510
        Me.btVideo.Text = "TX Video"
        Me.btVideo.UseVisualStyleBackColor = True
        Me.btVideo.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(995, 81)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(382, 21)
        Me.TextBox3.TabIndex = 496
        Me.TextBox3.Visible = False
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(1151, 26)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(114, 21)
        Me.TextBox25.TabIndex = 339
        Me.TextBox25.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer200
        '
        Me.Timer200.Interval = 2000
        '
        'Timer10
        '
        Me.Timer10.Interval = 500
        '
        'Timer201
        '
        Me.Timer201.Interval = 1000
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txDigiURLJ)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.txIDJ)
        Me.GroupBox11.Controls.Add(Me.Label33)
        Me.GroupBox11.Controls.Add(Me.txDirJ)
        Me.GroupBox11.Controls.Add(Me.lbNoJ)
        Me.GroupBox11.Controls.Add(Me.Label34)
        Me.GroupBox11.Controls.Add(Me.txPassJ)
        Me.GroupBox11.Controls.Add(Me.lbxx)
        Me.GroupBox11.Controls.Add(Me.Label36)
        Me.GroupBox11.Controls.Add(Me.txFTPJ)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(555, 399)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox11.Size = New System.Drawing.Size(382, 127)
        Me.GroupBox11.TabIndex = 339
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "DigiSIte Server FT8"
        '
        'txDigiURLJ
        '
        Me.txDigiURLJ.Location = New System.Drawing.Point(92, 100)
        Me.txDigiURLJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txDigiURLJ.Name = "txDigiURLJ"
        Me.txDigiURLJ.Size = New System.Drawing.Size(284, 20)
        Me.txDigiURLJ.TabIndex = 345
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 102)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 14)
        Me.Label25.TabIndex = 344
        Me.Label25.Text = "DigiSite URL"
        '
        'txIDJ
        '
        Me.txIDJ.Location = New System.Drawing.Point(92, 37)
        Me.txIDJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txIDJ.Name = "txIDJ"
        Me.txIDJ.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txIDJ.Size = New System.Drawing.Size(284, 20)
        Me.txIDJ.TabIndex = 333
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(6, 17)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 14)
        Me.Label33.TabIndex = 328
        Me.Label33.Text = "ftpサーバー"
        '
        'txDirJ
        '
        Me.txDirJ.Location = New System.Drawing.Point(92, 79)
        Me.txDirJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txDirJ.Name = "txDirJ"
        Me.txDirJ.Size = New System.Drawing.Size(284, 20)
        Me.txDirJ.TabIndex = 335
        '
        'lbNoJ
        '
        Me.lbNoJ.AutoSize = True
        Me.lbNoJ.Location = New System.Drawing.Point(362, -3)
        Me.lbNoJ.Name = "lbNoJ"
        Me.lbNoJ.Size = New System.Drawing.Size(13, 14)
        Me.lbNoJ.TabIndex = 347
        Me.lbNoJ.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(6, 40)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 14)
        Me.Label34.TabIndex = 329
        Me.Label34.Text = "ID"
        '
        'txPassJ
        '
        Me.txPassJ.Location = New System.Drawing.Point(92, 58)
        Me.txPassJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txPassJ.Name = "txPassJ"
        Me.txPassJ.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txPassJ.Size = New System.Drawing.Size(284, 20)
        Me.txPassJ.TabIndex = 334
        '
        'lbxx
        '
        Me.lbxx.AutoSize = True
        Me.lbxx.Location = New System.Drawing.Point(6, 61)
        Me.lbxx.Name = "lbxx"
        Me.lbxx.Size = New System.Drawing.Size(54, 14)
        Me.lbxx.TabIndex = 330
        Me.lbxx.Text = "パスワード"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 83)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 14)
        Me.Label36.TabIndex = 331
        Me.Label36.Text = "Dir"
        '
        'txFTPJ
        '
        Me.txFTPJ.Location = New System.Drawing.Point(92, 16)
        Me.txFTPJ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txFTPJ.Name = "txFTPJ"
        Me.txFTPJ.Size = New System.Drawing.Size(284, 20)
        Me.txFTPJ.TabIndex = 332
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txDigiURLM)
        Me.GroupBox12.Controls.Add(Me.Label24)
        Me.GroupBox12.Controls.Add(Me.txIDM)
        Me.GroupBox12.Controls.Add(Me.Label32)
        Me.GroupBox12.Controls.Add(Me.txDirM)
        Me.GroupBox12.Controls.Add(Me.lbNoM)
        Me.GroupBox12.Controls.Add(Me.Label37)
        Me.GroupBox12.Controls.Add(Me.txPassM)
        Me.GroupBox12.Controls.Add(Me.Label38)
        Me.GroupBox12.Controls.Add(Me.Label39)
        Me.GroupBox12.Controls.Add(Me.txFTPM)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(555, 265)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(382, 127)
        Me.GroupBox12.TabIndex = 340
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "DigiSIte Server MMSSTV"
        Me.GroupBox12.Visible = False
        '
        'txDigiURLM
        '
        Me.txDigiURLM.Location = New System.Drawing.Point(92, 100)
        Me.txDigiURLM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txDigiURLM.Name = "txDigiURLM"
        Me.txDigiURLM.Size = New System.Drawing.Size(284, 21)
        Me.txDigiURLM.TabIndex = 345
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 103)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 15)
        Me.Label24.TabIndex = 344
        Me.Label24.Text = "DigiSite URL"
        '
        'txIDM
        '
        Me.txIDM.Location = New System.Drawing.Point(92, 37)
        Me.txIDM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txIDM.Name = "txIDM"
        Me.txIDM.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txIDM.Size = New System.Drawing.Size(284, 21)
        Me.txIDM.TabIndex = 333
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 17)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 15)
        Me.Label32.TabIndex = 328
        Me.Label32.Text = "ftpサーバー"
        '
        'txDirM
        '
        Me.txDirM.Location = New System.Drawing.Point(92, 79)
        Me.txDirM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txDirM.Name = "txDirM"
        Me.txDirM.Size = New System.Drawing.Size(284, 21)
        Me.txDirM.TabIndex = 335
        '
        'lbNoM
        '
        Me.lbNoM.AutoSize = True
        Me.lbNoM.Location = New System.Drawing.Point(362, 0)
        Me.lbNoM.Name = "lbNoM"
        Me.lbNoM.Size = New System.Drawing.Size(14, 15)
        Me.lbNoM.TabIndex = 348
        Me.lbNoM.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 40)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 15)
        Me.Label37.TabIndex = 329
        Me.Label37.Text = "ID"
        '
        'txPassM
        '
        Me.txPassM.Location = New System.Drawing.Point(92, 58)
        Me.txPassM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txPassM.Name = "txPassM"
        Me.txPassM.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txPassM.Size = New System.Drawing.Size(284, 21)
        Me.txPassM.TabIndex = 334
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 60)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(54, 15)
        Me.Label38.TabIndex = 330
        Me.Label38.Text = "パスワード"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(6, 82)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(23, 15)
        Me.Label39.TabIndex = 331
        Me.Label39.Text = "Dir"
        '
        'txFTPM
        '
        Me.txFTPM.Location = New System.Drawing.Point(92, 16)
        Me.txFTPM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txFTPM.Name = "txFTPM"
        Me.txFTPM.Size = New System.Drawing.Size(284, 21)
        Me.txFTPM.TabIndex = 332
        '
        'Timer16
        '
        Me.Timer16.Interval = 2000
        '
        'Timer23
        '
        Me.Timer23.Interval = 1000
        '
        'Timer11
        '
        Me.Timer11.Interval = 200
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 6000
        '
        'Timer26
        '
        Me.Timer26.Interval = 5000
        '
        'Timer12
        '
        Me.Timer12.Interval = 15000
        '
        'Timer14
        '
        Me.Timer14.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 3000
        '
        'Timer18
        '
        Me.Timer18.Interval = 1000
        '
        'Timer22
        '
        Me.Timer22.Interval = 500
        '
        'Timer24
        '
        Me.Timer24.Interval = 1000
        '
        'Timer51
        '
        Me.Timer51.Interval = 1000
        '
        'Timer52
        '
        Me.Timer52.Interval = 1000
        '
        'PicSomething
        '
        Me.PicSomething.BackColor = System.Drawing.Color.Transparent
        Me.PicSomething.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicSomething.Image = Global.Controller_EasyS.My.Resources.Resources.Frame
        Me.PicSomething.Location = New System.Drawing.Point(229, 12)
        Me.PicSomething.Name = "PicSomething"
        Me.PicSomething.Size = New System.Drawing.Size(142, 98)
        Me.PicSomething.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSomething.TabIndex = 571
        Me.PicSomething.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicSomething, "XXXXXXX")
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(1005, 24)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(56, 19)
        Me.ListBox3.TabIndex = 445
        Me.ListBox3.Visible = False
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog1"
        '
        'Timer12M
        '
        Me.Timer12M.Interval = 500
        '
        'Timer13M
        '
        Me.Timer13M.Interval = 500
        '
        'Timer14M
        '
        Me.Timer14M.Interval = 1000
        '
        'Timer11M
        '
        Me.Timer11M.Interval = 1000
        '
        'Timer10M
        '
        Me.Timer10M.Interval = 5000
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(995, 54)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(84, 21)
        Me.TextBox1.TabIndex = 485
        Me.TextBox1.Visible = False
        '
        'Timer202
        '
        Me.Timer202.Interval = 1000
        '
        'ListBox4
        '
        Me.ListBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 15
        Me.ListBox4.Location = New System.Drawing.Point(1187, 510)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(185, 34)
        Me.ListBox4.Sorted = True
        Me.ListBox4.TabIndex = 486
        Me.ListBox4.Tag = "Click to show HTML"
        Me.ListBox4.Visible = False
        '
        'rxSNR
        '
        Me.rxSNR.AutoSize = True
        Me.rxSNR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rxSNR.Location = New System.Drawing.Point(39, 103)
        Me.rxSNR.Name = "rxSNR"
        Me.rxSNR.Size = New System.Drawing.Size(19, 14)
        Me.rxSNR.TabIndex = 487
        Me.rxSNR.Text = "***"
        Me.rxSNR.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'rxSNRm
        '
        Me.rxSNRm.AutoSize = True
        Me.rxSNRm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rxSNRm.Location = New System.Drawing.Point(1315, 54)
        Me.rxSNRm.Name = "rxSNRm"
        Me.rxSNRm.Size = New System.Drawing.Size(19, 14)
        Me.rxSNRm.TabIndex = 488
        Me.rxSNRm.Text = "***"
        Me.rxSNRm.Visible = False
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.lbNoH)
        Me.GroupBox20.Controls.Add(Me.txDigiURLH)
        Me.GroupBox20.Controls.Add(Me.Label20)
        Me.GroupBox20.Controls.Add(Me.txIDH)
        Me.GroupBox20.Controls.Add(Me.Label21)
        Me.GroupBox20.Controls.Add(Me.txDirH)
        Me.GroupBox20.Controls.Add(Me.Label22)
        Me.GroupBox20.Controls.Add(Me.txPassH)
        Me.GroupBox20.Controls.Add(Me.Label23)
        Me.GroupBox20.Controls.Add(Me.Label48)
        Me.GroupBox20.Controls.Add(Me.txFTPH)
        Me.GroupBox20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(555, 529)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox20.Size = New System.Drawing.Size(382, 127)
        Me.GroupBox20.TabIndex = 489
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "EZ Pix DigiSite  Server"
        '
        'lbNoH
        '
        Me.lbNoH.AutoSize = True
        Me.lbNoH.Location = New System.Drawing.Point(362, 0)
        Me.lbNoH.Name = "lbNoH"
        Me.lbNoH.Size = New System.Drawing.Size(14, 15)
        Me.lbNoH.TabIndex = 490
        Me.lbNoH.Text = "0"
        '
        'txDigiURLH
        '
        Me.txDigiURLH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txDigiURLH.Location = New System.Drawing.Point(92, 100)
        Me.txDigiURLH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txDigiURLH.Name = "txDigiURLH"
        Me.txDigiURLH.Size = New System.Drawing.Size(284, 20)
        Me.txDigiURLH.TabIndex = 345
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 102)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 15)
        Me.Label20.TabIndex = 344
        Me.Label20.Text = "DigiSite URL"
        '
        'txIDH
        '
        Me.txIDH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txIDH.Location = New System.Drawing.Point(92, 37)
        Me.txIDH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txIDH.Name = "txIDH"
        Me.txIDH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txIDH.Size = New System.Drawing.Size(284, 20)
        Me.txIDH.TabIndex = 333
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(6, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 15)
        Me.Label21.TabIndex = 328
        Me.Label21.Text = "ftpサーバー"
        '
        'txDirH
        '
        Me.txDirH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txDirH.Location = New System.Drawing.Point(92, 79)
        Me.txDirH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txDirH.Name = "txDirH"
        Me.txDirH.Size = New System.Drawing.Size(284, 20)
        Me.txDirH.TabIndex = 335
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(6, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 15)
        Me.Label22.TabIndex = 329
        Me.Label22.Text = "ID"
        '
        'txPassH
        '
        Me.txPassH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txPassH.Location = New System.Drawing.Point(92, 58)
        Me.txPassH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txPassH.Name = "txPassH"
        Me.txPassH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txPassH.Size = New System.Drawing.Size(284, 20)
        Me.txPassH.TabIndex = 334
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 61)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 15)
        Me.Label23.TabIndex = 330
        Me.Label23.Text = "パスワード"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 83)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(23, 15)
        Me.Label48.TabIndex = 331
        Me.Label48.Text = "Dir"
        '
        'txFTPH
        '
        Me.txFTPH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txFTPH.Location = New System.Drawing.Point(92, 16)
        Me.txFTPH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txFTPH.Name = "txFTPH"
        Me.txFTPH.Size = New System.Drawing.Size(284, 20)
        Me.txFTPH.TabIndex = 332
        '
        'lstHTML
        '
        Me.lstHTML.FormattingEnabled = True
        Me.lstHTML.ItemHeight = 15
        Me.lstHTML.Location = New System.Drawing.Point(1286, 9)
        Me.lstHTML.Name = "lstHTML"
        Me.lstHTML.Size = New System.Drawing.Size(73, 34)
        Me.lstHTML.TabIndex = 490
        Me.lstHTML.Visible = False
        '
        'lbHTML
        '
        Me.lbHTML.AutoSize = True
        Me.lbHTML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbHTML.Location = New System.Drawing.Point(1290, 65)
        Me.lbHTML.Name = "lbHTML"
        Me.lbHTML.Size = New System.Drawing.Size(19, 14)
        Me.lbHTML.TabIndex = 491
        Me.lbHTML.Text = "***"
        Me.lbHTML.Visible = False
        '
        'SeletctedHTML
        '
        Me.SeletctedHTML.AutoSize = True
        Me.SeletctedHTML.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
