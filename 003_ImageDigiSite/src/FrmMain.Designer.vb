<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CmbStation = New System.Windows.Forms.ComboBox()
        Me.CmbDigi1 = New System.Windows.Forms.ComboBox()
        Me.CmbDigi2 = New System.Windows.Forms.ComboBox()
        Me.CmbDigi3 = New System.Windows.Forms.ComboBox()
        Me.CmbDigi4 = New System.Windows.Forms.ComboBox()
        Me.PicDigi1 = New System.Windows.Forms.PictureBox()
        Me.PicDigi2 = New System.Windows.Forms.PictureBox()
        Me.PicDigi3 = New System.Windows.Forms.PictureBox()
        Me.PicDigi4 = New System.Windows.Forms.PictureBox()
        Me.BtMenu = New System.Windows.Forms.Button()
        Me.BtUpdate = New System.Windows.Forms.Button()
        CType(Me.PicDigi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDigi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDigi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicDigi4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmbStation
        '
        Me.CmbStation.FormattingEnabled = True
        Me.CmbStation.Location = New System.Drawing.Point(870, 0)
        Me.CmbStation.Name = "CmbStation"
        Me.CmbStation.Size = New System.Drawing.Size(215, 20)
        Me.CmbStation.TabIndex = 0
        '
        'CmbDigi1
        '
        Me.CmbDigi1.FormattingEnabled = True
        Me.CmbDigi1.Location = New System.Drawing.Point(2, 0)
        Me.CmbDigi1.Name = "CmbDigi1"
        Me.CmbDigi1.Size = New System.Drawing.Size(215, 20)
        Me.CmbDigi1.TabIndex = 1
        '
        'CmbDigi2
        '
        Me.CmbDigi2.FormattingEnabled = True
        Me.CmbDigi2.Location = New System.Drawing.Point(219, 0)
        Me.CmbDigi2.Name = "CmbDigi2"
        Me.CmbDigi2.Size = New System.Drawing.Size(215, 20)
        Me.CmbDigi2.TabIndex = 2
        '
        'CmbDigi3
        '
        Me.CmbDigi3.FormattingEnabled = True
        Me.CmbDigi3.Location = New System.Drawing.Point(436, 0)
        Me.CmbDigi3.Name = "CmbDigi3"
        Me.CmbDigi3.Size = New System.Drawing.Size(215, 20)
        Me.CmbDigi3.TabIndex = 3
        '
        'CmbDigi4
        '
        Me.CmbDigi4.FormattingEnabled = True
        Me.CmbDigi4.Location = New System.Drawing.Point(653, 0)
        Me.CmbDigi4.Name = "CmbDigi4"
        Me.CmbDigi4.Size = New System.Drawing.Size(215, 20)
        Me.CmbDigi4.TabIndex = 4
        '
        'PicDigi1
        '
        Me.PicDigi1.Location = New System.Drawing.Point(2, 24)
        Me.PicDigi1.Name = "PicDigi1"
        Me.PicDigi1.Size = New System.Drawing.Size(215, 160)
        Me.PicDigi1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDigi1.TabIndex = 5
        Me.PicDigi1.TabStop = False
        '
        'PicDigi2
        '
        Me.PicDigi2.Location = New System.Drawing.Point(219, 24)
        Me.PicDigi2.Name = "PicDigi2"
        Me.PicDigi2.Size = New System.Drawing.Size(215, 160)
        Me.PicDigi2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDigi2.TabIndex = 6
        Me.PicDigi2.TabStop = False
        '
        'PicDigi3
        '
        Me.PicDigi3.Location = New System.Drawing.Point(436, 24)
        Me.PicDigi3.Name = "PicDigi3"
        Me.PicDigi3.Size = New System.Drawing.Size(215, 160)
        Me.PicDigi3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDigi3.TabIndex = 7
        Me.PicDigi3.TabStop = False
        '
        'PicDigi4
        '
        Me.PicDigi4.Location = New System.Drawing.Point(653, 24)
        Me.PicDigi4.Name = "PicDigi4"
        Me.PicDigi4.Size = New System.Drawing.Size(215, 160)
        Me.PicDigi4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicDigi4.TabIndex = 8
        Me.PicDigi4.TabStop = False
        '
        'BtMenu
        '
        Me.BtMenu.BackColor = System.Drawing.Color.LightGray
        Me.BtMenu.Location = New System.Drawing.Point(870, 26)
        Me.BtMenu.Name = "BtMenu"
        Me.BtMenu.Size = New System.Drawing.Size(100, 23)
        Me.BtMenu.TabIndex = 9
        Me.BtMenu.Text = "Menu"
        Me.BtMenu.UseVisualStyleBackColor = False
        '
        'BtUpdate
        '
        Me.BtUpdate.BackColor = System.Drawing.Color.LightGray
        Me.BtUpdate.Location = New System.Drawing.Point(870, 53)
        Me.BtUpdate.Name = "BtUpdate"
        Me.BtUpdate.Size = New System.Drawing.Size(100, 23)
        Me.BtUpdate.TabIndex = 10
        Me.BtUpdate.Text = "Update"
        Me.BtUpdate.UseVisualStyleBackColor = False
        '
        'FrmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1089, 399)
        Me.Controls.Add(Me.BtUpdate)
        Me.Controls.Add(Me.BtMenu)
        Me.Controls.Add(Me.PicDigi4)
        Me.Controls.Add(Me.PicDigi3)
        Me.Controls.Add(Me.PicDigi2)
        Me.Controls.Add(Me.PicDigi1)
        Me.Controls.Add(Me.CmbDigi4)
        Me.Controls.Add(Me.CmbDigi3)
        Me.Controls.Add(Me.CmbDigi2)
        Me.Controls.Add(Me.CmbDigi1)
        Me.Controls.Add(Me.CmbStation)
        Me.Name = "FrmMain"
        Me.Text = "DigiSite"
        CType(Me.PicDigi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDigi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDigi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicDigi4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmbStation As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDigi1 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDigi2 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDigi3 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDigi4 As System.Windows.Forms.ComboBox
    Friend WithEvents PicDigi1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicDigi2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicDigi3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicDigi4 As System.Windows.Forms.PictureBox
    Friend WithEvents BtMenu As System.Windows.Forms.Button
    Friend WithEvents BtUpdate As System.Windows.Forms.Button
End Class
