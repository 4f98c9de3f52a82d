<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUserRXFolder
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUserRXFolder))
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.BtSetFolder = New System.Windows.Forms.Button
        Me.TxUserFolder = New System.Windows.Forms.TextBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.GroupBox36.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.BtSetFolder)
        Me.GroupBox36.Controls.Add(Me.TxUserFolder)
        Me.GroupBox36.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(448, 54)
        Me.GroupBox36.TabIndex = 487
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Notify Folder"
        '
        'BtSetFolder
        '
        Me.BtSetFolder.BackColor = System.Drawing.Color.LightGray
        Me.BtSetFolder.ForeColor = System.Drawing.Color.Black
        Me.BtSetFolder.Location = New System.Drawing.Point(369, 17)
        Me.BtSetFolder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtSetFolder.Name = "BtSetFolder"
        Me.BtSetFolder.Size = New System.Drawing.Size(77, 26)
        Me.BtSetFolder.TabIndex = 487
        Me.BtSetFolder.Text = "Set Folder"
        Me.BtSetFolder.UseVisualStyleBackColor = False
        '
        'TxUserFolder
        '
        Me.TxUserFolder.Location = New System.Drawing.Point(58, 22)
        Me.TxUserFolder.Name = "TxUserFolder"
        Me.TxUserFolder.Size = New System.Drawing.Size(310, 19)
        Me.TxUserFolder.TabIndex = 486
        '
        'FolderBrowserDialog1
        '
        '
        'FrmUserRXFolder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(458, 64)
        Me.Controls.Add(Me.GroupBox36)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmUserRXFolder"
        Me.Text = "Setting Notify RX Folder"
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents BtSetFolder As System.Windows.Forms.Button
    Friend WithEvents TxUserFolder As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
