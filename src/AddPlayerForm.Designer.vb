<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddPlayerForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddPlayerForm))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.teamBox = New System.Windows.Forms.ComboBox
        Me.nameBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.DEFRB = New System.Windows.Forms.RadioButton
        Me.KRB = New System.Windows.Forms.RadioButton
        Me.TERB = New System.Windows.Forms.RadioButton
        Me.WRRB = New System.Windows.Forms.RadioButton
        Me.RBRB = New System.Windows.Forms.RadioButton
        Me.QBRB = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(218, 115)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "Save Player"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(45, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 18)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Position:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(64, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 18)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Team:"
        '
        'teamBox
        '
        Me.teamBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teamBox.FormattingEnabled = True
        Me.teamBox.Location = New System.Drawing.Point(120, 36)
        Me.teamBox.Name = "teamBox"
        Me.teamBox.Size = New System.Drawing.Size(173, 24)
        Me.teamBox.TabIndex = 12
        Me.teamBox.Text = "Select Team..."
        '
        'nameBox
        '
        Me.nameBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nameBox.Location = New System.Drawing.Point(120, 8)
        Me.nameBox.Name = "nameBox"
        Me.nameBox.Size = New System.Drawing.Size(173, 22)
        Me.nameBox.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 18)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Player Name:"
        '
        'DEFRB
        '
        Me.DEFRB.AutoSize = True
        Me.DEFRB.Location = New System.Drawing.Point(227, 92)
        Me.DEFRB.Name = "DEFRB"
        Me.DEFRB.Size = New System.Drawing.Size(46, 17)
        Me.DEFRB.TabIndex = 19
        Me.DEFRB.Text = "DEF"
        Me.DEFRB.UseVisualStyleBackColor = True
        '
        'KRB
        '
        Me.KRB.AutoSize = True
        Me.KRB.Location = New System.Drawing.Point(181, 92)
        Me.KRB.Name = "KRB"
        Me.KRB.Size = New System.Drawing.Size(32, 17)
        Me.KRB.TabIndex = 17
        Me.KRB.Text = "K"
        Me.KRB.UseVisualStyleBackColor = True
        '
        'TERB
        '
        Me.TERB.AutoSize = True
        Me.TERB.Location = New System.Drawing.Point(135, 92)
        Me.TERB.Name = "TERB"
        Me.TERB.Size = New System.Drawing.Size(39, 17)
        Me.TERB.TabIndex = 16
        Me.TERB.Text = "TE"
        Me.TERB.UseVisualStyleBackColor = True
        '
        'WRRB
        '
        Me.WRRB.AutoSize = True
        Me.WRRB.Location = New System.Drawing.Point(227, 69)
        Me.WRRB.Name = "WRRB"
        Me.WRRB.Size = New System.Drawing.Size(44, 17)
        Me.WRRB.TabIndex = 15
        Me.WRRB.Text = "WR"
        Me.WRRB.UseVisualStyleBackColor = True
        '
        'RBRB
        '
        Me.RBRB.AutoSize = True
        Me.RBRB.Location = New System.Drawing.Point(181, 69)
        Me.RBRB.Name = "RBRB"
        Me.RBRB.Size = New System.Drawing.Size(40, 17)
        Me.RBRB.TabIndex = 14
        Me.RBRB.Text = "RB"
        Me.RBRB.UseVisualStyleBackColor = True
        '
        'QBRB
        '
        Me.QBRB.AutoSize = True
        Me.QBRB.Checked = True
        Me.QBRB.Location = New System.Drawing.Point(135, 69)
        Me.QBRB.Name = "QBRB"
        Me.QBRB.Size = New System.Drawing.Size(40, 17)
        Me.QBRB.TabIndex = 13
        Me.QBRB.TabStop = True
        Me.QBRB.Text = "QB"
        Me.QBRB.UseVisualStyleBackColor = True
        '
        'AddPlayerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(305, 146)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.teamBox)
        Me.Controls.Add(Me.nameBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DEFRB)
        Me.Controls.Add(Me.KRB)
        Me.Controls.Add(Me.TERB)
        Me.Controls.Add(Me.WRRB)
        Me.Controls.Add(Me.RBRB)
        Me.Controls.Add(Me.QBRB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddPlayerForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Player"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents teamBox As System.Windows.Forms.ComboBox
    Friend WithEvents nameBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DEFRB As System.Windows.Forms.RadioButton
    Friend WithEvents KRB As System.Windows.Forms.RadioButton
    Friend WithEvents TERB As System.Windows.Forms.RadioButton
    Friend WithEvents WRRB As System.Windows.Forms.RadioButton
    Friend WithEvents RBRB As System.Windows.Forms.RadioButton
    Friend WithEvents QBRB As System.Windows.Forms.RadioButton
End Class
