<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUpdate))
        Me.LstUpdate = New System.Windows.Forms.ListBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.LstCheck = New System.Windows.Forms.ListBox()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LstUpdate
        '
        Me.LstUpdate.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstUpdate.FormattingEnabled = True
        Me.LstUpdate.ItemHeight = 16
        Me.LstUpdate.Location = New System.Drawing.Point(-1, 19)
        Me.LstUpdate.Name = "LstUpdate"
        Me.LstUpdate.Size = New System.Drawing.Size(350, 180)
        Me.LstUpdate.TabIndex = 0
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(384, 1)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(47, 15)
        Me.Label129.TabIndex = 445
        Me.Label129.Text = "Update"
        '
        'LstCheck
        '
        Me.LstCheck.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstCheck.FormattingEnabled = True
        Me.LstCheck.ItemHeight = 16
        Me.LstCheck.Location = New System.Drawing.Point(350, 19)
        Me.LstCheck.Name = "LstCheck"
        Me.LstCheck.Size = New System.Drawing.Size(85, 180)
        Me.LstCheck.Sorted = True
        Me.LstCheck.TabIndex = 577
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.LightGray
        Me.Button80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.ForeColor = System.Drawing.Color.Black
        Me.Button80.Location = New System.Drawing.Point(284, 201)
        Me.Button80.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(149, 23)
        Me.Button80.TabIndex = 578
        Me.Button80.Text = "Apply Update Data"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(315, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 579
        Me.Label1.Text = "DigiSite"
        '
        'FrmUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(438, 228)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.LstCheck)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.LstUpdate)
        Me.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmUpdate"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LstUpdate As System.Windows.Forms.ListBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents LstCheck As System.Windows.Forms.ListBox
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
