Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lstSlideMenu.Sorted = True
        Me.lstSlideMenu.TabIndex = 184
        Me.ConSlide.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteSlide})
        Me.ConSlide.Name = "ConSlide"
        Me.ConSlide.Size = New System.Drawing.Size(108, 26)
        '
        'DeleteSlide
        '
        Me.DeleteSlide.Name = "DeleteSlide"
        Me.DeleteSlide.Size = New System.Drawing.Size(107, 22)
        Me.DeleteSlide.Text = "Delete"
        '
        'lbSlide8
        '
        Me.lbSlide8.AutoSize = True
        Me.lbSlide8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSlide8.Location = New System.Drawing.Point(392, 212)
        Me.lbSlide8.Name = "lbSlide8"
        Me.lbSlide8.Size = New System.Drawing.Size(19, 14)
        Me.lbSlide8.TabIndex = 37
        Me.lbSlide8.Text = "***"
        '
        'lbSlide7
        '
        Me.lbSlide7.AutoSize = True
        Me.lbSlide7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSlide7.Location = New System.Drawing.Point(264, 212)
        Me.lbSlide7.Name = "lbSlide7"
        Me.lbSlide7.Size = New System.Drawing.Size(19, 14)
        Me.lbSlide7.TabIndex = 36
        Me.lbSlide7.Text = "***"
        '
        'lbSlide6
        '
        Me.lbSlide6.AutoSize = True
        Me.lbSlide6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSlide6.Location = New System.Drawing.Point(141, 212)
        Me.lbSlide6.Name = "lbSlide6"
        Me.lbSlide6.Size = New System.Drawing.Size(19, 14)
        Me.lbSlide6.TabIndex = 35
        Me.lbSlide6.Text = "***"
        '
        'lbSlide5
        '
        Me.lbSlide5.AutoSize = True
        Me.lbSlide5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSlide5.Location = New System.Drawing.Point(13, 212)
        Me.lbSlide5.Name = "lbSlide5"
        Me.lbSlide5.Size = New System.Drawing.Size(19, 14)
        Me.lbSlide5.TabIndex = 34
        Me.lbSlide5.Text = "***"
        '
        'picSlide8
        '
        Me.picSlide8.BackColor = System.Drawing.Color.DarkGray
        Me.picSlide8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSlide8.Location = New System.Drawing.Point(393, 123)
        Me.picSlide8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picSlide8.Name = "picSlide8"
        Me.picSlide8.Size = New System.Drawing.Size(125, 84)
        Me.picSlide8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSlide8.TabIndex = 33
        Me.picSlide8.TabStop = False
        '
        'picSlide1
        '
        Me.picSlide1.BackColor = System.Drawing.Color.DarkGray
        Me.picSlide1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSlide1.Location = New System.Drawing.Point(13, 15)
        Me.picSlide1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picSlide1.Name = "picSlide1"
        Me.picSlide1.Size = New System.Drawing.Size(125, 84)
        Me.picSlide1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSlide1.TabIndex = 33
        Me.picSlide1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSlide1, "Left Click to Enlarge Slide" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag and Drop to load image")
        '
        'picSlide7
        '
        Me.picSlide7.BackColor = System.Drawing.Color.DarkGray
        Me.picSlide7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSlide7.Location = New System.Drawing.Point(267, 123)
        Me.picSlide7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picSlide7.Name = "picSlide7"
        Me.picSlide7.Size = New System.Drawing.Size(125, 84)
        Me.picSlide7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSlide7.TabIndex = 32
        Me.picSlide7.TabStop = False
        '
        'picSlide4
        '
        Me.picSlide4.BackColor = System.Drawing.Color.DarkGray
        Me.picSlide4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSlide4.Location = New System.Drawing.Point(393, 15)
        Me.picSlide4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picSlide4.Name = "picSlide4"
        Me.picSlide4.Size = New System.Drawing.Size(125, 84)
        Me.picSlide4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSlide4.TabIndex = 25
        Me.picSlide4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSlide4, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picSlide3
        '
        Me.picSlide3.BackColor = System.Drawing.Color.DarkGray
        Me.picSlide3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSlide3.Location = New System.Drawing.Point(267, 15)
        Me.picSlide3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picSlide3.Name = "picSlide3"
        Me.picSlide3.Size = New System.Drawing.Size(125, 84)
        Me.picSlide3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSlide3.TabIndex = 24
        Me.picSlide3.TabStop = False
        '
        'picSlide5
        '
        Me.picSlide5.BackColor = System.Drawing.Color.DarkGray
        Me.picSlide5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSlide5.Location = New System.Drawing.Point(13, 123)
        Me.picSlide5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picSlide5.Name = "picSlide5"
        Me.picSlide5.Size = New System.Drawing.Size(125, 84)
        Me.picSlide5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSlide5.TabIndex = 30
        Me.picSlide5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picSlide5, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'lbSlide4
        '
        Me.lbSlide4.AutoSize = True
        Me.lbSlide4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSlide4.Location = New System.Drawing.Point(390, 104)
        Me.lbSlide4.Name = "lbSlide4"
        Me.lbSlide4.Size = New System.Drawing.Size(19, 14)
        Me.lbSlide4.TabIndex = 29
        Me.lbSlide4.Text = "***"
        '
        'lbSlide3
        '
        Me.lbSlide3.AutoSize = True
        Me.lbSlide3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSlide3.Location = New System.Drawing.Point(264, 104)
        Me.lbSlide3.Name = "lbSlide3"
        Me.lbSlide3.Size = New System.Drawing.Size(19, 14)
        Me.lbSlide3.TabIndex = 28
        Me.lbSlide3.Text = "***"
        '
        'lbSlide2
        '
        Me.lbSlide2.AutoSize = True
        Me.lbSlide2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSlide2.Location = New System.Drawing.Point(142, 104)
        Me.lbSlide2.Name = "lbSlide2"
        Me.lbSlide2.Size = New System.Drawing.Size(19, 14)
        Me.lbSlide2.TabIndex = 27
        Me.lbSlide2.Text = "***"
        '
        'lbSlide1
        '
        Me.lbSlide1.AutoSize = True
        Me.lbSlide1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSlide1.Location = New System.Drawing.Point(11, 104)
        Me.lbSlide1.Name = "lbSlide1"
        Me.lbSlide1.Size = New System.Drawing.Size(19, 14)
        Me.lbSlide1.TabIndex = 26
        Me.lbSlide1.Text = "***"
        '
        'picSlide2
        '
        Me.picSlide2.BackColor = System.Drawing.Color.DarkGray
        Me.picSlide2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSlide2.Location = New System.Drawing.Point(140, 15)
        Me.picSlide2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picSlide2.Name = "picSlide2"
        Me.picSlide2.Size = New System.Drawing.Size(125, 84)
        Me.picSlide2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSlide2.TabIndex = 25
        Me.picSlide2.TabStop = False
        '
        'picSlide6
        '
        Me.picSlide6.BackColor = System.Drawing.Color.DarkGray
        Me.picSlide6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picSlide6.Location = New System.Drawing.Point(140, 123)
        Me.picSlide6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picSlide6.Name = "picSlide6"
        Me.picSlide6.Size = New System.Drawing.Size(125, 84)
        Me.picSlide6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSlide6.TabIndex = 23
        Me.picSlide6.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Location = New System.Drawing.Point(-100, 21)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(100, 75)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox10.TabIndex = 22
        Me.PictureBox10.TabStop = False
        '
        'tbWall
        '
        Me.tbWall.BackColor = System.Drawing.Color.Silver
        Me.tbWall.Controls.Add(Me.GroupBox17)
        Me.tbWall.Controls.Add(Me.GroupBox16)
        Me.tbWall.Location = New System.Drawing.Point(4, 24)
        Me.tbWall.Name = "tbWall"
        Me.tbWall.Size = New System.Drawing.Size(541, 631)
        Me.tbWall.TabIndex = 6
        Me.tbWall.Text = "Wall"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button43)
        Me.GroupBox17.Controls.Add(Me.Button25)
        Me.GroupBox17.Controls.Add(Me.lbIcon5)
        Me.GroupBox17.Controls.Add(Me.picIcon5)
        Me.GroupBox17.Controls.Add(Me.lbIcon4)
        Me.GroupBox17.Controls.Add(Me.picIcon4)
        Me.GroupBox17.Controls.Add(Me.lbIcon3)
        Me.GroupBox17.Controls.Add(Me.picIcon3)
        Me.GroupBox17.Controls.Add(Me.lbIcon2)
        Me.GroupBox17.Controls.Add(Me.lbIcon1)
        Me.GroupBox17.Controls.Add(Me.picIcon2)
        Me.GroupBox17.Controls.Add(Me.picIcon1)
        Me.GroupBox17.Location = New System.Drawing.Point(5, 495)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(528, 132)
        Me.GroupBox17.TabIndex = 4
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Wall Paper2"
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.LightGray
        Me.Button43.ForeColor = System.Drawing.Color.Black
        Me.Button43.Location = New System.Drawing.Point(7, 111)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(135, 23)
        Me.Button43.TabIndex = 495
        Me.Button43.Text = "Wall 1 Open Folder"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.LightGray
        Me.Button25.ForeColor = System.Drawing.Color.Black
        Me.Button25.Location = New System.Drawing.Point(383, 111)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(135, 23)
        Me.Button25.TabIndex = 494
        Me.Button25.Text = "Wall 2 Open Folder"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'lbIcon5
        '
        Me.lbIcon5.AutoSize = True
        Me.lbIcon5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIcon5.Location = New System.Drawing.Point(420, 97)
        Me.lbIcon5.Name = "lbIcon5"
        Me.lbIcon5.Size = New System.Drawing.Size(19, 14)
        Me.lbIcon5.TabIndex = 493
        Me.lbIcon5.Text = "***"
        '
        'picIcon5
        '
        Me.picIcon5.BackColor = System.Drawing.Color.DarkGray
        Me.picIcon5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picIcon5.Location = New System.Drawing.Point(420, 19)
        Me.picIcon5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picIcon5.Name = "picIcon5"
        Me.picIcon5.Size = New System.Drawing.Size(100, 75)
        Me.picIcon5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picIcon5.TabIndex = 12
        Me.picIcon5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picIcon5, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'lbIcon4
        '
        Me.lbIcon4.AutoSize = True
        Me.lbIcon4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIcon4.Location = New System.Drawing.Point(318, 99)
        Me.lbIcon4.Name = "lbIcon4"
        Me.lbIcon4.Size = New System.Drawing.Size(19, 14)
        Me.lbIcon4.TabIndex = 492
        Me.lbIcon4.Text = "***"
        '
        'picIcon4
        '
        Me.picIcon4.BackColor = System.Drawing.Color.DarkGray
        Me.picIcon4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picIcon4.Location = New System.Drawing.Point(318, 19)
        Me.picIcon4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picIcon4.Name = "picIcon4"
        Me.picIcon4.Size = New System.Drawing.Size(100, 75)
        Me.picIcon4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picIcon4.TabIndex = 11
        Me.picIcon4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picIcon4, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'lbIcon3
        '
        Me.lbIcon3.AutoSize = True
        Me.lbIcon3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIcon3.Location = New System.Drawing.Point(212, 99)
        Me.lbIcon3.Name = "lbIcon3"
        Me.lbIcon3.Size = New System.Drawing.Size(19, 14)
        Me.lbIcon3.TabIndex = 491
        Me.lbIcon3.Text = "***"
        '
        'picIcon3
        '
        Me.picIcon3.BackColor = System.Drawing.Color.DarkGray
        Me.picIcon3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picIcon3.Location = New System.Drawing.Point(215, 19)
        Me.picIcon3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picIcon3.Name = "picIcon3"
        Me.picIcon3.Size = New System.Drawing.Size(100, 75)
        Me.picIcon3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picIcon3.TabIndex = 10
        Me.picIcon3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picIcon3, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'lbIcon2
        '
        Me.lbIcon2.AutoSize = True
        Me.lbIcon2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIcon2.Location = New System.Drawing.Point(109, 99)
        Me.lbIcon2.Name = "lbIcon2"
        Me.lbIcon2.Size = New System.Drawing.Size(19, 14)
        Me.lbIcon2.TabIndex = 490
        Me.lbIcon2.Text = "***"
        '
        'lbIcon1
        '
        Me.lbIcon1.AutoSize = True
        Me.lbIcon1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIcon1.Location = New System.Drawing.Point(10, 99)
        Me.lbIcon1.Name = "lbIcon1"
        Me.lbIcon1.Size = New System.Drawing.Size(19, 14)
        Me.lbIcon1.TabIndex = 489
        Me.lbIcon1.Text = "***"
        '
        'picIcon2
        '
        Me.picIcon2.BackColor = System.Drawing.Color.DarkGray
        Me.picIcon2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picIcon2.Location = New System.Drawing.Point(112, 19)
        Me.picIcon2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picIcon2.Name = "picIcon2"
        Me.picIcon2.Size = New System.Drawing.Size(100, 75)
        Me.picIcon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picIcon2.TabIndex = 9
        Me.picIcon2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picIcon2, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picIcon1
        '
        Me.picIcon1.BackColor = System.Drawing.Color.DarkGray
        Me.picIcon1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picIcon1.Location = New System.Drawing.Point(9, 19)
        Me.picIcon1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picIcon1.Name = "picIcon1"
        Me.picIcon1.Size = New System.Drawing.Size(100, 75)
        Me.picIcon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picIcon1.TabIndex = 8
        Me.picIcon1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picIcon1, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CmbWallSize)
        Me.GroupBox16.Controls.Add(Me.ComboBox3)
        Me.GroupBox16.Controls.Add(Me.Label62)
        Me.GroupBox16.Controls.Add(Me.RadioButton7)
        Me.GroupBox16.Controls.Add(Me.RadioButton6)
        Me.GroupBox16.Controls.Add(Me.cmb3D)
        Me.GroupBox16.Controls.Add(Me.GroupBox19)
        Me.GroupBox16.Controls.Add(Me.ckOuter)
        Me.GroupBox16.Controls.Add(Me.Label41)
        Me.GroupBox16.Controls.Add(Me.ckFrame)
        Me.GroupBox16.Controls.Add(Me.lbTX)
        Me.GroupBox16.Controls.Add(Me.TextBox2)
        Me.GroupBox16.Controls.Add(Me.ComboBox1)
        Me.GroupBox16.Controls.Add(Me.Label45)
        Me.GroupBox16.Controls.Add(Me.picTXW)
        Me.GroupBox16.Controls.Add(Me.picWall)
        Me.GroupBox16.Controls.Add(Me.RadioButton5)
        Me.GroupBox16.Controls.Add(Me.RadioButton4)
        Me.GroupBox16.Controls.Add(Me.RadioButton3)
        Me.GroupBox16.Controls.Add(Me.RadioButton2)
        Me.GroupBox16.Controls.Add(Me.RadioButton1)
        Me.GroupBox16.Controls.Add(Me.cmbWall)
        Me.GroupBox16.Controls.Add(Me.Button23)
        Me.GroupBox16.Controls.Add(Me.Label55)
        Me.GroupBox16.Controls.Add(Me.Label56)
        Me.GroupBox16.Controls.Add(Me.Label57)
        Me.GroupBox16.Controls.Add(Me.Label58)
        Me.GroupBox16.Controls.Add(Me.crStart5)
        Me.GroupBox16.Controls.Add(Me.crStart4)
        Me.GroupBox16.Controls.Add(Me.crStart3)
        Me.GroupBox16.Controls.Add(Me.crStart2)
        Me.GroupBox16.Controls.Add(Me.crStart1)
        Me.GroupBox16.Controls.Add(Me.Label60)
        Me.GroupBox16.Controls.Add(Me.Label61)
        Me.GroupBox16.Controls.Add(Me.lbW10)
        Me.GroupBox16.Controls.Add(Me.lbW9)
        Me.GroupBox16.Controls.Add(Me.lbW8)
        Me.GroupBox16.Controls.Add(Me.lbW7)
        Me.GroupBox16.Controls.Add(Me.lbW6)
        Me.GroupBox16.Controls.Add(Me.picWall10)
        Me.GroupBox16.Controls.Add(Me.picWall9)
        Me.GroupBox16.Controls.Add(Me.picWall8)
        Me.GroupBox16.Controls.Add(Me.picWall7)
        Me.GroupBox16.Controls.Add(Me.picWall6)
        Me.GroupBox16.Controls.Add(Me.lbW5)
        Me.GroupBox16.Controls.Add(Me.lbW4)
        Me.GroupBox16.Controls.Add(Me.lbW3)
        Me.GroupBox16.Controls.Add(Me.lbW2)
        Me.GroupBox16.Controls.Add(Me.lbW1)
        Me.GroupBox16.Controls.Add(Me.picWall5)
        Me.GroupBox16.Controls.Add(Me.picWall4)
        Me.GroupBox16.Controls.Add(Me.picWall3)
        Me.GroupBox16.Controls.Add(Me.picWall2)
        Me.GroupBox16.Controls.Add(Me.picWall1)
        Me.GroupBox16.Location = New System.Drawing.Point(5, 8)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox16.Size = New System.Drawing.Size(531, 475)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Wall Paper"
        '
        'CmbWallSize
        '
        Me.CmbWallSize.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbWallSize.FormattingEnabled = True
        Me.CmbWallSize.Items.AddRange(New Object() {"1820", "1700", "1600", "1400", "1280", "1024", "1000", "900", "800"})
        Me.CmbWallSize.Location = New System.Drawing.Point(465, 299)
        Me.CmbWallSize.Name = "CmbWallSize"
        Me.CmbWallSize.Size = New System.Drawing.Size(59, 23)
        Me.CmbWallSize.TabIndex = 417
        Me.CmbWallSize.Text = "1280"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"2", "3", "4", "5"})
        Me.ComboBox3.Location = New System.Drawing.Point(233, 218)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(33, 23)
        Me.ComboBox3.TabIndex = 416
        Me.ComboBox3.Text = "2"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(399, 303)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(38, 15)
        Me.Label62.TabIndex = 418
        Me.Label62.Text = "Width"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(198, 220)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(34, 19)
        Me.RadioButton7.TabIndex = 415
        Me.RadioButton7.Text = "H"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(165, 220)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(32, 19)
        Me.RadioButton6.TabIndex = 414
        Me.RadioButton6.Text = "V"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'cmb3D
        '
        Me.cmb3D.AutoCompleteCustomSource.AddRange(New String() {"1", "2", "3"})
        Me.cmb3D.FormattingEnabled = True
        Me.cmb3D.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmb3D.Location = New System.Drawing.Point(488, 347)
        Me.cmb3D.Name = "cmb3D"
        Me.cmb3D.Size = New System.Drawing.Size(36, 23)
        Me.cmb3D.TabIndex = 413
        Me.cmb3D.Text = "1"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button29)
        Me.GroupBox19.Controls.Add(Me.Button30)
        Me.GroupBox19.Controls.Add(Me.Button28)
        Me.GroupBox19.Controls.Add(Me.Button31)
        Me.GroupBox19.Controls.Add(Me.Button27)
        Me.GroupBox19.Controls.Add(Me.cmbVertical)
        Me.GroupBox19.Controls.Add(Me.Button26)
        Me.GroupBox19.Controls.Add(Me.Label19)
        Me.GroupBox19.Controls.Add(Me.cmbHorlizontal)
        Me.GroupBox19.Controls.Add(Me.Label17)
        Me.GroupBox19.Location = New System.Drawing.Point(3, 418)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(521, 46)
        Me.GroupBox19.TabIndex = 260
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Arrangement"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.LightGray
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(454, 17)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(64, 23)
        Me.Button29.TabIndex = 493
        Me.Button29.Text = "Bottom"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.LightGray
        Me.Button30.ForeColor = System.Drawing.Color.Black
        Me.Button30.Location = New System.Drawing.Point(355, 17)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(52, 23)
        Me.Button30.TabIndex = 492
        Me.Button30.Text = "Top"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.LightGray
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.Location = New System.Drawing.Point(207, 17)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(52, 23)
        Me.Button28.TabIndex = 7
        Me.Button28.Text = "Right"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.LightGray
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.Location = New System.Drawing.Point(405, 17)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(52, 23)
        Me.Button31.TabIndex = 491
        Me.Button31.Text = "Center"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.LightGray
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.Location = New System.Drawing.Point(107, 17)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(52, 23)
        Me.Button27.TabIndex = 6
        Me.Button27.Text = "Left"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'cmbVertical
        '
        Me.cmbVertical.FormattingEnabled = True
        Me.cmbVertical.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95"})
        Me.cmbVertical.Location = New System.Drawing.Point(319, 16)
        Me.cmbVertical.Name = "cmbVertical"
        Me.cmbVertical.Size = New System.Drawing.Size(37, 23)
        Me.cmbVertical.TabIndex = 490
        Me.cmbVertical.Text = "50"
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.LightGray
        Me.Button26.ForeColor = System.Drawing.Color.Black
        Me.Button26.Location = New System.Drawing.Point(157, 17)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(52, 23)
        Me.Button26.TabIndex = 5
        Me.Button26.Text = "Center"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(265, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 15)
        Me.Label19.TabIndex = 489
        Me.Label19.Text = "Vertical"
        '
        'cmbHorlizontal
        '
        Me.cmbHorlizontal.FormattingEnabled = True
        Me.cmbHorlizontal.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95"})
        Me.cmbHorlizontal.Location = New System.Drawing.Point(72, 16)
        Me.cmbHorlizontal.Name = "cmbHorlizontal"
        Me.cmbHorlizontal.Size = New System.Drawing.Size(37, 23)
        Me.cmbHorlizontal.TabIndex = 4
        Me.cmbHorlizontal.Text = "50"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 15)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Horizontal"
        '
        'ckOuter
        '
        Me.ckOuter.AutoSize = True
        Me.ckOuter.Location = New System.Drawing.Point(399, 349)
        Me.ckOuter.Name = "ckOuter"
        Me.ckOuter.Size = New System.Drawing.Size(86, 19)
        Me.ckOuter.TabIndex = 262
        Me.ckOuter.Text = "Add Frame"
        Me.ckOuter.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(435, 280)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(70, 14)
        Me.Label41.TabIndex = 257
        Me.Label41.Text = "For TX Image"
        '
        'ckFrame
        '
        Me.ckFrame.AutoSize = True
        Me.ckFrame.Location = New System.Drawing.Point(399, 373)
        Me.ckFrame.Name = "ckFrame"
        Me.ckFrame.Size = New System.Drawing.Size(124, 19)
        Me.ckFrame.TabIndex = 261
        Me.ckFrame.Text = "Add Image Frame"
        Me.ckFrame.UseVisualStyleBackColor = True
        '
        'lbTX
        '
        Me.lbTX.AutoSize = True
        Me.lbTX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTX.Location = New System.Drawing.Point(407, 282)
        Me.lbTX.Name = "lbTX"
        Me.lbTX.Size = New System.Drawing.Size(19, 14)
        Me.lbTX.TabIndex = 256
        Me.lbTX.Text = "***"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(421, 252)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(103, 21)
        Me.TextBox2.TabIndex = 255
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoCompleteCustomSource.AddRange(New String() {"3/4", "2/3", "9/16"})
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"5/16", "7/16", "9/16", "2/3", "3/4", "4/5", "5/5"})
        Me.ComboBox1.Location = New System.Drawing.Point(478, 323)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(46, 23)
        Me.ComboBox1.TabIndex = 252
        Me.ComboBox1.Text = "2/3"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(400, 326)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(76, 15)
        Me.Label45.TabIndex = 253
        Me.Label45.Text = "Aspect Ratio"
        '
        'picTXW
        '
        Me.picTXW.BackColor = System.Drawing.Color.DarkGray
        Me.picTXW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picTXW.Location = New System.Drawing.Point(270, 278)
        Me.picTXW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picTXW.Name = "picTXW"
        Me.picTXW.Size = New System.Drawing.Size(123, 90)
        Me.picTXW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picTXW.TabIndex = 92
        Me.picTXW.TabStop = False
        '
        'picWall
        '
        Me.picWall.BackColor = System.Drawing.Color.Gray
        Me.picWall.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall.Location = New System.Drawing.Point(10, 241)
        Me.picWall.Name = "picWall"
        Me.picWall.Size = New System.Drawing.Size(256, 171)
        Me.picWall.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall.TabIndex = 89
        Me.picWall.TabStop = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(83, 220)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(67, 19)
        Me.RadioButton5.TabIndex = 88
        Me.RadioButton5.Text = "Slope 2"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(12, 219)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(67, 19)
        Me.RadioButton4.TabIndex = 87
        Me.RadioButton4.Text = "Slope 1"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(165, 200)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(76, 19)
        Me.RadioButton3.TabIndex = 86
        Me.RadioButton3.Text = "Diamond"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(83, 200)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(80, 19)
        Me.RadioButton2.TabIndex = 85
        Me.RadioButton2.Text = "Horizontal"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(12, 200)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(64, 19)
        Me.RadioButton1.TabIndex = 84
        Me.RadioButton1.Text = "Vertical"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'cmbWall
        '
        Me.cmbWall.FormattingEnabled = True
        Me.cmbWall.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cmbWall.Location = New System.Drawing.Point(355, 398)
        Me.cmbWall.Name = "cmbWall"
        Me.cmbWall.Size = New System.Drawing.Size(38, 23)
        Me.cmbWall.TabIndex = 82
        Me.cmbWall.Text = "1"
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.LightGray
        Me.Button23.ForeColor = System.Drawing.Color.Black
        Me.Button23.Location = New System.Drawing.Point(399, 398)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(126, 23)
        Me.Button23.TabIndex = 83
        Me.Button23.Text = "Save"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(276, 401)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(79, 15)
        Me.Label55.TabIndex = 81
        Me.Label55.Text = "Wall Number"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label56.Location = New System.Drawing.Point(275, 253)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(14, 15)
        Me.Label56.TabIndex = 80
        Me.Label56.Text = "4"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label57.Location = New System.Drawing.Point(405, 229)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(14, 15)
        Me.Label57.TabIndex = 79
        Me.Label57.Text = "3"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label58.Location = New System.Drawing.Point(275, 229)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(14, 15)
        Me.Label58.TabIndex = 78
        Me.Label58.Text = "2"
        '
        'crStart5
        '
        Me.crStart5.Enabled = False
        Me.crStart5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crStart5.FormattingEnabled = True
        Me.crStart5.Location = New System.Drawing.Point(309, 250)
        Me.crStart5.Name = "crStart5"
        Me.crStart5.Size = New System.Drawing.Size(84, 23)
        Me.crStart5.TabIndex = 77
        Me.crStart5.Text = "Black"
        '
        'crStart4
        '
        Me.crStart4.Enabled = False
        Me.crStart4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crStart4.FormattingEnabled = True
        Me.crStart4.Location = New System.Drawing.Point(440, 226)
        Me.crStart4.Name = "crStart4"
        Me.crStart4.Size = New System.Drawing.Size(84, 23)
        Me.crStart4.TabIndex = 76
        Me.crStart4.Text = "Black"
        '
        'crStart3
        '
        Me.crStart3.Enabled = False
        Me.crStart3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crStart3.FormattingEnabled = True
        Me.crStart3.Location = New System.Drawing.Point(309, 226)
        Me.crStart3.Name = "crStart3"
        Me.crStart3.Size = New System.Drawing.Size(84, 23)
        Me.crStart3.TabIndex = 75
        Me.crStart3.Text = "Black"
        '
        'crStart2
        '
        Me.crStart2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crStart2.FormattingEnabled = True
        Me.crStart2.Location = New System.Drawing.Point(441, 202)
        Me.crStart2.Name = "crStart2"
        Me.crStart2.Size = New System.Drawing.Size(83, 23)
        Me.crStart2.TabIndex = 74
        Me.crStart2.Text = "White"
        '
        'crStart1
        '
        Me.crStart1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crStart1.FormattingEnabled = True
        Me.crStart1.Location = New System.Drawing.Point(309, 202)
        Me.crStart1.Name = "crStart1"
        Me.crStart1.Size = New System.Drawing.Size(84, 23)
        Me.crStart1.TabIndex = 73
        Me.crStart1.Text = "Black"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(406, 205)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 15)
        Me.Label60.TabIndex = 72
        Me.Label60.Text = "End"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(267, 205)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(32, 15)
        Me.Label61.TabIndex = 71
        Me.Label61.Text = "Start"
        '
        'lbW10
        '
        Me.lbW10.AutoSize = True
        Me.lbW10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW10.Location = New System.Drawing.Point(421, 187)
        Me.lbW10.Name = "lbW10"
        Me.lbW10.Size = New System.Drawing.Size(19, 14)
        Me.lbW10.TabIndex = 22
        Me.lbW10.Text = "***"
        '
        'lbW9
        '
        Me.lbW9.AutoSize = True
        Me.lbW9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW9.Location = New System.Drawing.Point(319, 189)
        Me.lbW9.Name = "lbW9"
        Me.lbW9.Size = New System.Drawing.Size(19, 14)
        Me.lbW9.TabIndex = 21
        Me.lbW9.Text = "***"
        '
        'lbW8
        '
        Me.lbW8.AutoSize = True
        Me.lbW8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW8.Location = New System.Drawing.Point(213, 189)
        Me.lbW8.Name = "lbW8"
        Me.lbW8.Size = New System.Drawing.Size(19, 14)
        Me.lbW8.TabIndex = 20
        Me.lbW8.Text = "***"
        '
        'lbW7
        '
        Me.lbW7.AutoSize = True
        Me.lbW7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW7.Location = New System.Drawing.Point(110, 189)
        Me.lbW7.Name = "lbW7"
        Me.lbW7.Size = New System.Drawing.Size(19, 14)
        Me.lbW7.TabIndex = 19
        Me.lbW7.Text = "***"
        '
        'lbW6
        '
        Me.lbW6.AutoSize = True
        Me.lbW6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW6.Location = New System.Drawing.Point(11, 188)
        Me.lbW6.Name = "lbW6"
        Me.lbW6.Size = New System.Drawing.Size(19, 14)
        Me.lbW6.TabIndex = 18
        Me.lbW6.Text = "***"
        '
        'picWall10
        '
        Me.picWall10.BackColor = System.Drawing.Color.DarkGray
        Me.picWall10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall10.Location = New System.Drawing.Point(421, 111)
        Me.picWall10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall10.Name = "picWall10"
        Me.picWall10.Size = New System.Drawing.Size(100, 75)
        Me.picWall10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall10.TabIndex = 17
        Me.picWall10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall10, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picWall9
        '
        Me.picWall9.BackColor = System.Drawing.Color.DarkGray
        Me.picWall9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall9.Location = New System.Drawing.Point(319, 111)
        Me.picWall9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall9.Name = "picWall9"
        Me.picWall9.Size = New System.Drawing.Size(100, 75)
        Me.picWall9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall9.TabIndex = 16
        Me.picWall9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall9, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picWall8
        '
        Me.picWall8.BackColor = System.Drawing.Color.DarkGray
        Me.picWall8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall8.Location = New System.Drawing.Point(216, 111)
        Me.picWall8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall8.Name = "picWall8"
        Me.picWall8.Size = New System.Drawing.Size(100, 75)
        Me.picWall8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall8.TabIndex = 15
        Me.picWall8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall8, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picWall7
        '
        Me.picWall7.BackColor = System.Drawing.Color.DarkGray
        Me.picWall7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall7.Location = New System.Drawing.Point(113, 111)
        Me.picWall7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall7.Name = "picWall7"
        Me.picWall7.Size = New System.Drawing.Size(100, 75)
        Me.picWall7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall7.TabIndex = 14
        Me.picWall7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall7, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picWall6
        '
        Me.picWall6.BackColor = System.Drawing.Color.DarkGray
        Me.picWall6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall6.Location = New System.Drawing.Point(10, 111)
        Me.picWall6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall6.Name = "picWall6"
        Me.picWall6.Size = New System.Drawing.Size(100, 75)
        Me.picWall6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall6.TabIndex = 13
        Me.picWall6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall6, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'lbW5
        '
        Me.lbW5.AutoSize = True
        Me.lbW5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW5.Location = New System.Drawing.Point(419, 93)
        Me.lbW5.Name = "lbW5"
        Me.lbW5.Size = New System.Drawing.Size(19, 14)
        Me.lbW5.TabIndex = 12
        Me.lbW5.Text = "***"
        '
        'lbW4
        '
        Me.lbW4.AutoSize = True
        Me.lbW4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW4.Location = New System.Drawing.Point(317, 95)
        Me.lbW4.Name = "lbW4"
        Me.lbW4.Size = New System.Drawing.Size(19, 14)
        Me.lbW4.TabIndex = 11
        Me.lbW4.Text = "***"
        '
        'lbW3
        '
        Me.lbW3.AutoSize = True
        Me.lbW3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW3.Location = New System.Drawing.Point(211, 95)
        Me.lbW3.Name = "lbW3"
        Me.lbW3.Size = New System.Drawing.Size(19, 14)
        Me.lbW3.TabIndex = 10
        Me.lbW3.Text = "***"
        '
        'lbW2
        '
        Me.lbW2.AutoSize = True
        Me.lbW2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW2.Location = New System.Drawing.Point(108, 95)
        Me.lbW2.Name = "lbW2"
        Me.lbW2.Size = New System.Drawing.Size(19, 14)
        Me.lbW2.TabIndex = 9
        Me.lbW2.Text = "***"
        '
        'lbW1
        '
        Me.lbW1.AutoSize = True
        Me.lbW1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbW1.Location = New System.Drawing.Point(9, 95)
        Me.lbW1.Name = "lbW1"
        Me.lbW1.Size = New System.Drawing.Size(19, 14)
        Me.lbW1.TabIndex = 8
        Me.lbW1.Text = "***"
        '
        'picWall5
        '
        Me.picWall5.BackColor = System.Drawing.Color.DarkGray
        Me.picWall5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall5.Location = New System.Drawing.Point(419, 17)
        Me.picWall5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall5.Name = "picWall5"
        Me.picWall5.Size = New System.Drawing.Size(100, 75)
        Me.picWall5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall5.TabIndex = 7
        Me.picWall5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall5, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picWall4
        '
        Me.picWall4.BackColor = System.Drawing.Color.DarkGray
        Me.picWall4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall4.Location = New System.Drawing.Point(317, 17)
        Me.picWall4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall4.Name = "picWall4"
        Me.picWall4.Size = New System.Drawing.Size(100, 75)
        Me.picWall4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall4.TabIndex = 6
        Me.picWall4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall4, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picWall3
        '
        Me.picWall3.BackColor = System.Drawing.Color.DarkGray
        Me.picWall3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall3.Location = New System.Drawing.Point(214, 17)
        Me.picWall3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall3.Name = "picWall3"
        Me.picWall3.Size = New System.Drawing.Size(100, 75)
        Me.picWall3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall3.TabIndex = 5
        Me.picWall3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall3, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picWall2
        '
        Me.picWall2.BackColor = System.Drawing.Color.DarkGray
        Me.picWall2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall2.Location = New System.Drawing.Point(111, 17)
        Me.picWall2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall2.Name = "picWall2"
        Me.picWall2.Size = New System.Drawing.Size(100, 75)
        Me.picWall2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall2.TabIndex = 4
        Me.picWall2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall2, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'picWall1
        '
        Me.picWall1.BackColor = System.Drawing.Color.DarkGray
        Me.picWall1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picWall1.Location = New System.Drawing.Point(8, 17)
        Me.picWall1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picWall1.Name = "picWall1"
        Me.picWall1.Size = New System.Drawing.Size(100, 75)
        Me.picWall1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picWall1.TabIndex = 3
        Me.picWall1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picWall1, "Left Click to TX Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Right Click to RalriZa TX image")
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Silver
        Me.TabPage4.Controls.Add(Me.picDigi2)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Controls.Add(Me.lbDigiMode)
        Me.TabPage4.Controls.Add(Me.lbOnAir)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.cmbImage)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.txDigi)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.picDigi)
        Me.TabPage4.Controls.Add(Me.lstDigi)
        Me.TabPage4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(541, 631)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "DigiSite"
        '
        'picDigi2
        '
        Me.picDigi2.BackColor = System.Drawing.Color.Gray
        Me.picDigi2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picDigi2.ContextMenuStrip = Me.Digi
        Me.picDigi2.Location = New System.Drawing.Point(121, 33)
        Me.picDigi2.Name = "picDigi2"
        Me.picDigi2.Size = New System.Drawing.Size(416, 333)
        Me.picDigi2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDigi2.TabIndex = 441
        Me.picDigi2.TabStop = False
        Me.picDigi2.Visible = False
        '
        'Digi
        '
        Me.Digi.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DigiCopyToClipB})
        Me.Digi.Name = "Digi"
        Me.Digi.Size = New System.Drawing.Size(173, 26)
        '
        'DigiCopyToClipB
        '
        Me.DigiCopyToClipB.Name = "DigiCopyToClipB"
        Me.DigiCopyToClipB.Size = New System.Drawing.Size(172, 22)
        Me.DigiCopyToClipB.Text = "Copy to Clip Board"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.GroupBox30)
        Me.GroupBox14.Location = New System.Drawing.Point(7, 392)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(529, 233)
        Me.GroupBox14.TabIndex = 440
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "DigiSite"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.txDigiN4)
        Me.GroupBox30.Controls.Add(Me.txDigiN3)
        Me.GroupBox30.Controls.Add(Me.txDigiN2)
        Me.GroupBox30.Controls.Add(Me.txDigiN1)
        Me.GroupBox30.Controls.Add(Me.lbDigi4)
        Me.GroupBox30.Controls.Add(Me.lbDigi3)
        Me.GroupBox30.Controls.Add(Me.lbDigi2)
        Me.GroupBox30.Controls.Add(Me.lbDigi1)
        Me.GroupBox30.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(212, 111)
        Me.GroupBox30.TabIndex = 12
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Digisite server registration status"
        '
        'txDigiN4
        '
        Me.txDigiN4.Location = New System.Drawing.Point(64, 86)
        Me.txDigiN4.Name = "txDigiN4"
        Me.txDigiN4.Size = New System.Drawing.Size(100, 21)
        Me.txDigiN4.TabIndex = 19
        '
        'txDigiN3
        '
        Me.txDigiN3.Location = New System.Drawing.Point(64, 65)
        Me.txDigiN3.Name = "txDigiN3"
        Me.txDigiN3.Size = New System.Drawing.Size(100, 21)
        Me.txDigiN3.TabIndex = 18
        '
        'txDigiN2
        '
        Me.txDigiN2.Location = New System.Drawing.Point(64, 44)
        Me.txDigiN2.Name = "txDigiN2"
        Me.txDigiN2.Size = New System.Drawing.Size(100, 21)
        Me.txDigiN2.TabIndex = 17
        '
        'txDigiN1
        '
        Me.txDigiN1.Location = New System.Drawing.Point(64, 23)
        Me.txDigiN1.Name = "txDigiN1"
        Me.txDigiN1.Size = New System.Drawing.Size(100, 21)
        Me.txDigiN1.TabIndex = 16
        '
        'lbDigi4
        '
        Me.lbDigi4.AutoSize = True
        Me.lbDigi4.Location = New System.Drawing.Point(6, 88)
        Me.lbDigi4.Name = "lbDigi4"
        Me.lbDigi4.Size = New System.Drawing.Size(52, 15)
        Me.lbDigi4.TabIndex = 15
        Me.lbDigi4.Text = "Server 4"
        '
        'lbDigi3
        '
        Me.lbDigi3.AutoSize = True
        Me.lbDigi3.Location = New System.Drawing.Point(6, 67)
        Me.lbDigi3.Name = "lbDigi3"
        Me.lbDigi3.Size = New System.Drawing.Size(52, 15)
        Me.lbDigi3.TabIndex = 14
        Me.lbDigi3.Text = "Server 3"
        '
        'lbDigi2
        '
        Me.lbDigi2.AutoSize = True
        Me.lbDigi2.Location = New System.Drawing.Point(6, 45)
        Me.lbDigi2.Name = "lbDigi2"
        Me.lbDigi2.Size = New System.Drawing.Size(52, 15)
        Me.lbDigi2.TabIndex = 13
        Me.lbDigi2.Text = "Server 2"
        '
        'lbDigi1
        '
        Me.lbDigi1.AutoSize = True
        Me.lbDigi1.Location = New System.Drawing.Point(6, 26)
        Me.lbDigi1.Name = "lbDigi1"
        Me.lbDigi1.Size = New System.Drawing.Size(52, 15)
        Me.lbDigi1.TabIndex = 12
        Me.lbDigi1.Text = "Server 1"
        '
        'lbDigiMode
        '
        Me.lbDigiMode.AutoSize = True
        Me.lbDigiMode.Location = New System.Drawing.Point(58, 371)
        Me.lbDigiMode.Name = "lbDigiMode"
        Me.lbDigiMode.Size = New System.Drawing.Size(58, 15)
        Me.lbDigiMode.TabIndex = 439
        Me.lbDigiMode.Text = "Mode snr"
        '
        'lbOnAir
        '
        Me.lbOnAir.AutoSize = True
        Me.lbOnAir.Location = New System.Drawing.Point(4, 371)
        Me.lbOnAir.Name = "lbOnAir"
        Me.lbOnAir.Size = New System.Drawing.Size(39, 15)
        Me.lbOnAir.TabIndex = 438
        Me.lbOnAir.Text = "On Air"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(304, 371)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 15)
        Me.Label16.TabIndex = 437
        Me.Label16.Text = "Label16"
        '
        'cmbImage
        '
        Me.cmbImage.FormattingEnabled = True
        Me.cmbImage.Items.AddRange(New Object() {"image1", "image2", "image3", "image4", "image5", "image6", "image7", "image8", "image9", "image10", "image11", "image12", "image13", "image14", "image15", "image17", "image18", "image19", "image20", "image21", "image22", "image23", "image24", "image25", "image26", "image27", "image28", "image29", "image30"})
        Me.cmbImage.Location = New System.Drawing.Point(371, 6)
        Me.cmbImage.Name = "cmbImage"
        Me.cmbImage.Size = New System.Drawing.Size(74, 23)
        Me.cmbImage.TabIndex = 436
        Me.cmbImage.Text = "image1"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.LightGray
        Me.Button8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(444, 5)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(94, 24)
        Me.Button8.TabIndex = 435
        Me.Button8.Text = "Get Image"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'txDigi
        '
        Me.txDigi.Location = New System.Drawing.Point(121, 7)
        Me.txDigi.Name = "txDigi"
        Me.txDigi.Size = New System.Drawing.Size(249, 21)
        Me.txDigi.TabIndex = 341
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 15)
        Me.Label15.TabIndex = 340
        Me.Label15.Text = "His URL"
        '
        'picDigi
        '
        Me.picDigi.BackColor = System.Drawing.Color.Gray
        Me.picDigi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picDigi.ContextMenuStrip = Me.Digi
        Me.picDigi.Location = New System.Drawing.Point(121, 33)
        Me.picDigi.Name = "picDigi"
        Me.picDigi.Size = New System.Drawing.Size(416, 333)
        Me.picDigi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picDigi.TabIndex = 1
        Me.picDigi.TabStop = False
        '
        'lstDigi
        '
        Me.lstDigi.FormattingEnabled = True
        Me.lstDigi.ItemHeight = 15
        Me.lstDigi.Location = New System.Drawing.Point(4, 33)
        Me.lstDigi.Name = "lstDigi"
        Me.lstDigi.Size = New System.Drawing.Size(112, 334)
        Me.lstDigi.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Silver
        Me.TabPage7.Controls.Add(Me.picHTML)
        Me.TabPage7.Controls.Add(Me.GroupBox22)
        Me.TabPage7.Controls.Add(Me.GroupBox18)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(541, 631)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "HTML/Video"
        '
        'picHTML
        '
        Me.picHTML.BackColor = System.Drawing.Color.DarkGray
        Me.picHTML.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picHTML.ContextMenuStrip = Me.RX
        Me.picHTML.Location = New System.Drawing.Point(2, 4)
        Me.picHTML.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picHTML.Name = "picHTML"
        Me.picHTML.Size = New System.Drawing.Size(537, 318)
        Me.picHTML.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picHTML.TabIndex = 501
        Me.picHTML.TabStop = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.txSNRH)
        Me.GroupBox22.Controls.Add(Me.txHisH)
        Me.GroupBox22.Controls.Add(Me.btUpRX)
        Me.GroupBox22.Controls.Add(Me.Button49)
        Me.GroupBox22.Controls.Add(Me.Label50)
        Me.GroupBox22.Controls.Add(Me.txNameH)
        Me.GroupBox22.Controls.Add(Me.Lb29)
        Me.GroupBox22.Controls.Add(Me.msgH3)
        Me.GroupBox22.Controls.Add(Me.msgH2)
        Me.GroupBox22.Controls.Add(Me.Label51)
        Me.GroupBox22.Controls.Add(Me.msgH4)
        Me.GroupBox22.Controls.Add(Me.msgH1)
        Me.GroupBox22.Controls.Add(Me.ckToTX)
        Me.GroupBox22.Controls.Add(Me.rRecHTML)
        Me.GroupBox22.Controls.Add(Me.Button48)
        Me.GroupBox22.Controls.Add(Me.ckMsgH4)
        Me.GroupBox22.Controls.Add(Me.ckMsgH3)
        Me.GroupBox22.Controls.Add(Me.ckMsgH2)
        Me.GroupBox22.Controls.Add(Me.ckReverse)
        Me.GroupBox22.Controls.Add(Me.btHTML)
        Me.GroupBox22.Controls.Add(Me.Button40)
        Me.GroupBox22.Controls.Add(Me.ckMsgH1)
        Me.GroupBox22.Controls.Add(Me.rCQH3)
        Me.GroupBox22.Controls.Add(Me.btWebCheck)
        Me.GroupBox22.Controls.Add(Me.rCQH4)
        Me.GroupBox22.Controls.Add(Me.rCQH2)
        Me.GroupBox22.Controls.Add(Me.rCQH1)
        Me.GroupBox22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(262, 326)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox22.Size = New System.Drawing.Size(276, 301)
        Me.GroupBox22.TabIndex = 484
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Message"
        '
        'txSNRH
        '
        Me.txSNRH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txSNRH.Location = New System.Drawing.Point(140, 15)
        Me.txSNRH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txSNRH.Name = "txSNRH"
        Me.txSNRH.Size = New System.Drawing.Size(61, 21)
        Me.txSNRH.TabIndex = 496
        '
    End Sub

End Class
