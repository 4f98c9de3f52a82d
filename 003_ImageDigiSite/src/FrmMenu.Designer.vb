<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMenu
  Inherits System.Windows.Forms.Form

  'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

  'Requise par le Concepteur Windows Form
  Private components As System.ComponentModel.IContainer

  'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
  'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
  'Ne la modifiez pas à l'aide de l'éditeur de code.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMenu))
    Me.TxL0 = New System.Windows.Forms.TextBox()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.TxL1 = New System.Windows.Forms.TextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.TxL2 = New System.Windows.Forms.TextBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.TxL3 = New System.Windows.Forms.TextBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.TxL4 = New System.Windows.Forms.TextBox()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.TxL5 = New System.Windows.Forms.TextBox()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.TxL6 = New System.Windows.Forms.TextBox()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.TxL7 = New System.Windows.Forms.TextBox()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.TxL8 = New System.Windows.Forms.TextBox()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.TxL9 = New System.Windows.Forms.TextBox()
    Me.SuspendLayout()
    '
    'TxL0
    '
    Me.TxL0.Location = New System.Drawing.Point(51, 6)
    Me.TxL0.Name = "TxL0"
    Me.TxL0.Size = New System.Drawing.Size(121, 21)
    Me.TxL0.TabIndex = 0
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(12, 227)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(152, 23)
    Me.Button1.TabIndex = 1
    Me.Button1.Text = "Save/保存"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(-2, 9)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(47, 15)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "Menu 1"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(-2, 31)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(47, 15)
    Me.Label2.TabIndex = 4
    Me.Label2.Text = "Menu 2"
    '
    'TxL1
    '
    Me.TxL1.Location = New System.Drawing.Point(51, 28)
    Me.TxL1.Name = "TxL1"
    Me.TxL1.Size = New System.Drawing.Size(121, 21)
    Me.TxL1.TabIndex = 3
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(-2, 53)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(47, 15)
    Me.Label3.TabIndex = 6
    Me.Label3.Text = "Menu 3"
    '
    'TxL2
    '
    Me.TxL2.Location = New System.Drawing.Point(51, 50)
    Me.TxL2.Name = "TxL2"
    Me.TxL2.Size = New System.Drawing.Size(121, 21)
    Me.TxL2.TabIndex = 5
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Location = New System.Drawing.Point(-2, 75)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(47, 15)
    Me.Label4.TabIndex = 8
    Me.Label4.Text = "Menu 4"
    '
    'TxL3
    '
    Me.TxL3.Location = New System.Drawing.Point(51, 72)
    Me.TxL3.Name = "TxL3"
    Me.TxL3.Size = New System.Drawing.Size(121, 21)
    Me.TxL3.TabIndex = 7
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Location = New System.Drawing.Point(-1, 96)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(47, 15)
    Me.Label5.TabIndex = 10
    Me.Label5.Text = "Menu 5"
    '
    'TxL4
    '
    Me.TxL4.Location = New System.Drawing.Point(52, 93)
    Me.TxL4.Name = "TxL4"
    Me.TxL4.Size = New System.Drawing.Size(121, 21)
    Me.TxL4.TabIndex = 9
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Location = New System.Drawing.Point(-1, 118)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(47, 15)
    Me.Label6.TabIndex = 12
    Me.Label6.Text = "Menu 6"
    '
    'TxL5
    '
    Me.TxL5.Location = New System.Drawing.Point(52, 115)
    Me.TxL5.Name = "TxL5"
    Me.TxL5.Size = New System.Drawing.Size(121, 21)
    Me.TxL5.TabIndex = 11
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(-1, 140)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(47, 15)
    Me.Label7.TabIndex = 14
    Me.Label7.Text = "Menu 7"
    '
    'TxL6
    '
    Me.TxL6.Location = New System.Drawing.Point(52, 137)
    Me.TxL6.Name = "TxL6"
    Me.TxL6.Size = New System.Drawing.Size(121, 21)
    Me.TxL6.TabIndex = 13
    '
    'Label8
    '
    Me.Label8.AutoSize = True
    Me.Label8.Location = New System.Drawing.Point(-1, 161)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(47, 15)
    Me.Label8.TabIndex = 16
    Me.Label8.Text = "Menu 8"
    '
    'TxL7
    '
    Me.TxL7.Location = New System.Drawing.Point(52, 158)
    Me.TxL7.Name = "TxL7"
    Me.TxL7.Size = New System.Drawing.Size(121, 21)
    Me.TxL7.TabIndex = 15
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Location = New System.Drawing.Point(-1, 182)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(47, 15)
    Me.Label9.TabIndex = 18
    Me.Label9.Text = "Menu 9"
    '
    'TxL8
    '
    Me.TxL8.Location = New System.Drawing.Point(52, 179)
    Me.TxL8.Name = "TxL8"
    Me.TxL8.Size = New System.Drawing.Size(121, 21)
    Me.TxL8.TabIndex = 17
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Location = New System.Drawing.Point(-1, 203)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(54, 15)
    Me.Label10.TabIndex = 20
    Me.Label10.Text = "Menu 10"
    '
    'TxL9
    '
    Me.TxL9.Location = New System.Drawing.Point(52, 200)
    Me.TxL9.Name = "TxL9"
    Me.TxL9.Size = New System.Drawing.Size(121, 21)
    Me.TxL9.TabIndex = 19
    '
    'FrmMenu
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.Silver
    Me.ClientSize = New System.Drawing.Size(176, 254)
    Me.Controls.Add(Me.Label10)
    Me.Controls.Add(Me.TxL9)
    Me.Controls.Add(Me.Label9)
    Me.Controls.Add(Me.TxL8)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.TxL7)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.TxL6)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.TxL5)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.TxL4)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.TxL3)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.TxL2)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.TxL1)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.TxL0)
    Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.Name = "FrmMenu"
    Me.Text = "Form1"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents TxL0 As System.Windows.Forms.TextBox
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents TxL1 As System.Windows.Forms.TextBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents TxL2 As System.Windows.Forms.TextBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents TxL3 As System.Windows.Forms.TextBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents TxL4 As System.Windows.Forms.TextBox
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents TxL5 As System.Windows.Forms.TextBox
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents TxL6 As System.Windows.Forms.TextBox
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents TxL7 As System.Windows.Forms.TextBox
  Friend WithEvents Label9 As System.Windows.Forms.Label
  Friend WithEvents TxL8 As System.Windows.Forms.TextBox
  Friend WithEvents Label10 As System.Windows.Forms.Label
  Friend WithEvents TxL9 As System.Windows.Forms.TextBox
End Class
