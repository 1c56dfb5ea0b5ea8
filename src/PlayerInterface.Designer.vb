<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlayerInterface
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.playerPositionLabel = New System.Windows.Forms.Label()
        Me.playerNameLabel = New System.Windows.Forms.Label()
        Me.teamLogoPictureBox = New System.Windows.Forms.PictureBox()
        Me.w1 = New System.Windows.Forms.Label()
        Me.w2 = New System.Windows.Forms.Label()
        Me.w4 = New System.Windows.Forms.Label()
        Me.w3 = New System.Windows.Forms.Label()
        Me.w8 = New System.Windows.Forms.Label()
        Me.w7 = New System.Windows.Forms.Label()
        Me.w6 = New System.Windows.Forms.Label()
        Me.w5 = New System.Windows.Forms.Label()
        Me.w12 = New System.Windows.Forms.Label()
        Me.w11 = New System.Windows.Forms.Label()
        Me.w10 = New System.Windows.Forms.Label()
        Me.w9 = New System.Windows.Forms.Label()
        Me.w16 = New System.Windows.Forms.Label()
        Me.w15 = New System.Windows.Forms.Label()
        Me.w14 = New System.Windows.Forms.Label()
        Me.w13 = New System.Windows.Forms.Label()
        Me.w17 = New System.Windows.Forms.Label()
        Me.myToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.moveDownButton = New System.Windows.Forms.Button()
        Me.removePlayerButton = New System.Windows.Forms.Button()
        Me.moveUpButton = New System.Windows.Forms.Button()
        CType(Me.teamLogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'playerPositionLabel
        '
        Me.playerPositionLabel.BackColor = System.Drawing.Color.Black
        Me.playerPositionLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.playerPositionLabel.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerPositionLabel.ForeColor = System.Drawing.Color.White
        Me.playerPositionLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.playerPositionLabel.Location = New System.Drawing.Point(28, 2)
        Me.playerPositionLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.playerPositionLabel.Name = "playerPositionLabel"
        Me.playerPositionLabel.Size = New System.Drawing.Size(36, 24)
        Me.playerPositionLabel.TabIndex = 129
        Me.playerPositionLabel.Text = "QB"
        Me.playerPositionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'playerNameLabel
        '
        Me.playerNameLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.playerNameLabel.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerNameLabel.Location = New System.Drawing.Point(46, 1)
        Me.playerNameLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.playerNameLabel.Name = "playerNameLabel"
        Me.playerNameLabel.Size = New System.Drawing.Size(175, 24)
        Me.playerNameLabel.TabIndex = 128
        Me.playerNameLabel.Text = "Sample Player:"
        Me.playerNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'teamLogoPictureBox
        '
        Me.teamLogoPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.teamLogoPictureBox.Name = "teamLogoPictureBox"
        Me.teamLogoPictureBox.Size = New System.Drawing.Size(22, 22)
        Me.teamLogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.teamLogoPictureBox.TabIndex = 134
        Me.teamLogoPictureBox.TabStop = False
        '
        'w1
        '
        Me.w1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w1.Location = New System.Drawing.Point(221, 2)
        Me.w1.Margin = New System.Windows.Forms.Padding(0)
        Me.w1.Name = "w1"
        Me.w1.Size = New System.Drawing.Size(50, 24)
        Me.w1.TabIndex = 135
        Me.w1.Text = "-"
        Me.w1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w2
        '
        Me.w2.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w2.Location = New System.Drawing.Point(272, 2)
        Me.w2.Margin = New System.Windows.Forms.Padding(0)
        Me.w2.Name = "w2"
        Me.w2.Size = New System.Drawing.Size(50, 24)
        Me.w2.TabIndex = 136
        Me.w2.Text = "-"
        Me.w2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w4
        '
        Me.w4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w4.Location = New System.Drawing.Point(374, 2)
        Me.w4.Margin = New System.Windows.Forms.Padding(0)
        Me.w4.Name = "w4"
        Me.w4.Size = New System.Drawing.Size(50, 24)
        Me.w4.TabIndex = 138
        Me.w4.Text = "-"
        Me.w4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w3
        '
        Me.w3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w3.Location = New System.Drawing.Point(323, 2)
        Me.w3.Margin = New System.Windows.Forms.Padding(0)
        Me.w3.Name = "w3"
        Me.w3.Size = New System.Drawing.Size(50, 24)
        Me.w3.TabIndex = 137
        Me.w3.Text = "-"
        Me.w3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w8
        '
        Me.w8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w8.Location = New System.Drawing.Point(578, 2)
        Me.w8.Margin = New System.Windows.Forms.Padding(0)
        Me.w8.Name = "w8"
        Me.w8.Size = New System.Drawing.Size(50, 24)
        Me.w8.TabIndex = 142
        Me.w8.Text = "-"
        Me.w8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w7
        '
        Me.w7.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w7.Location = New System.Drawing.Point(527, 2)
        Me.w7.Margin = New System.Windows.Forms.Padding(0)
        Me.w7.Name = "w7"
        Me.w7.Size = New System.Drawing.Size(50, 24)
        Me.w7.TabIndex = 141
        Me.w7.Text = "-"
        Me.w7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w6
        '
        Me.w6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w6.Location = New System.Drawing.Point(476, 2)
        Me.w6.Margin = New System.Windows.Forms.Padding(0)
        Me.w6.Name = "w6"
        Me.w6.Size = New System.Drawing.Size(50, 24)
        Me.w6.TabIndex = 140
        Me.w6.Text = "-"
        Me.w6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w5
        '
        Me.w5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w5.Location = New System.Drawing.Point(425, 2)
        Me.w5.Margin = New System.Windows.Forms.Padding(0)
        Me.w5.Name = "w5"
        Me.w5.Size = New System.Drawing.Size(50, 24)
        Me.w5.TabIndex = 139
        Me.w5.Text = "-"
        Me.w5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w12
        '
        Me.w12.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w12.Location = New System.Drawing.Point(782, 2)
        Me.w12.Margin = New System.Windows.Forms.Padding(0)
        Me.w12.Name = "w12"
        Me.w12.Size = New System.Drawing.Size(50, 24)
        Me.w12.TabIndex = 146
        Me.w12.Text = "-"
        Me.w12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w11
        '
        Me.w11.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w11.Location = New System.Drawing.Point(731, 2)
        Me.w11.Margin = New System.Windows.Forms.Padding(0)
        Me.w11.Name = "w11"
        Me.w11.Size = New System.Drawing.Size(50, 24)
        Me.w11.TabIndex = 145
        Me.w11.Text = "-"
        Me.w11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w10
        '
        Me.w10.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w10.Location = New System.Drawing.Point(680, 2)
        Me.w10.Margin = New System.Windows.Forms.Padding(0)
        Me.w10.Name = "w10"
        Me.w10.Size = New System.Drawing.Size(50, 24)
        Me.w10.TabIndex = 144
        Me.w10.Text = "-"
        Me.w10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w9
        '
        Me.w9.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w9.Location = New System.Drawing.Point(629, 2)
        Me.w9.Margin = New System.Windows.Forms.Padding(0)
        Me.w9.Name = "w9"
        Me.w9.Size = New System.Drawing.Size(50, 24)
        Me.w9.TabIndex = 143
        Me.w9.Text = "-"
        Me.w9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w16
        '
        Me.w16.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w16.Location = New System.Drawing.Point(986, 2)
        Me.w16.Margin = New System.Windows.Forms.Padding(0)
        Me.w16.Name = "w16"
        Me.w16.Size = New System.Drawing.Size(50, 24)
        Me.w16.TabIndex = 150
        Me.w16.Text = "-"
        Me.w16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w15
        '
        Me.w15.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w15.Location = New System.Drawing.Point(935, 2)
        Me.w15.Margin = New System.Windows.Forms.Padding(0)
        Me.w15.Name = "w15"
        Me.w15.Size = New System.Drawing.Size(50, 24)
        Me.w15.TabIndex = 149
        Me.w15.Text = "-"
        Me.w15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w14
        '
        Me.w14.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w14.Location = New System.Drawing.Point(884, 2)
        Me.w14.Margin = New System.Windows.Forms.Padding(0)
        Me.w14.Name = "w14"
        Me.w14.Size = New System.Drawing.Size(50, 24)
        Me.w14.TabIndex = 148
        Me.w14.Text = "-"
        Me.w14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w13
        '
        Me.w13.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w13.Location = New System.Drawing.Point(833, 2)
        Me.w13.Margin = New System.Windows.Forms.Padding(0)
        Me.w13.Name = "w13"
        Me.w13.Size = New System.Drawing.Size(50, 24)
        Me.w13.TabIndex = 147
        Me.w13.Text = "-"
        Me.w13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'w17
        '
        Me.w17.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.w17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.w17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.w17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.w17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.w17.Location = New System.Drawing.Point(1037, 2)
        Me.w17.Margin = New System.Windows.Forms.Padding(0)
        Me.w17.Name = "w17"
        Me.w17.Size = New System.Drawing.Size(50, 24)
        Me.w17.TabIndex = 151
        Me.w17.Text = "-"
        Me.w17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'moveDownButton
        '
        Me.moveDownButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.moveDownButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.moveDownButton.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moveDownButton.Location = New System.Drawing.Point(1113, 3)
        Me.moveDownButton.Name = "moveDownButton"
        Me.moveDownButton.Size = New System.Drawing.Size(22, 22)
        Me.moveDownButton.TabIndex = 132
        Me.moveDownButton.Text = "▼"
        Me.moveDownButton.UseVisualStyleBackColor = False
        '
        'removePlayerButton
        '
        Me.removePlayerButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.removePlayerButton.BackgroundImage = My.Resources.Resources.x_button
        Me.removePlayerButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.removePlayerButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.removePlayerButton.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.removePlayerButton.Location = New System.Drawing.Point(1136, 3)
        Me.removePlayerButton.Name = "removePlayerButton"
        Me.removePlayerButton.Size = New System.Drawing.Size(22, 22)
        Me.removePlayerButton.TabIndex = 131
        Me.removePlayerButton.UseVisualStyleBackColor = False
        '
        'moveUpButton
        '
        Me.moveUpButton.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.moveUpButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.moveUpButton.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moveUpButton.Location = New System.Drawing.Point(1090, 3)
        Me.moveUpButton.Name = "moveUpButton"
        Me.moveUpButton.Size = New System.Drawing.Size(22, 22)
        Me.moveUpButton.TabIndex = 133
        Me.moveUpButton.Text = "▲"
        Me.moveUpButton.UseVisualStyleBackColor = False
        '
        'PlayerInterface
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Controls.Add(Me.w17)
        Me.Controls.Add(Me.w16)
        Me.Controls.Add(Me.w15)
        Me.Controls.Add(Me.w14)
        Me.Controls.Add(Me.w13)
        Me.Controls.Add(Me.w12)
        Me.Controls.Add(Me.w11)
        Me.Controls.Add(Me.w10)
        Me.Controls.Add(Me.w9)
        Me.Controls.Add(Me.w8)
        Me.Controls.Add(Me.w7)
        Me.Controls.Add(Me.w6)
        Me.Controls.Add(Me.w5)
        Me.Controls.Add(Me.w4)
        Me.Controls.Add(Me.w3)
        Me.Controls.Add(Me.w2)
        Me.Controls.Add(Me.w1)
        Me.Controls.Add(Me.teamLogoPictureBox)
        Me.Controls.Add(Me.moveUpButton)
        Me.Controls.Add(Me.moveDownButton)
        Me.Controls.Add(Me.removePlayerButton)
        Me.Controls.Add(Me.playerPositionLabel)
        Me.Controls.Add(Me.playerNameLabel)
        Me.Location = New System.Drawing.Point(12, 0)
        Me.Name = "PlayerInterface"
        Me.Size = New System.Drawing.Size(1167, 28)
        CType(Me.teamLogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents playerPositionLabel As System.Windows.Forms.Label
    Friend WithEvents playerNameLabel As System.Windows.Forms.Label
    Friend WithEvents teamLogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents w1 As System.Windows.Forms.Label
    Friend WithEvents w2 As System.Windows.Forms.Label
    Friend WithEvents w4 As System.Windows.Forms.Label
    Friend WithEvents w3 As System.Windows.Forms.Label
    Friend WithEvents w8 As System.Windows.Forms.Label
    Friend WithEvents w7 As System.Windows.Forms.Label
    Friend WithEvents w6 As System.Windows.Forms.Label
    Friend WithEvents w5 As System.Windows.Forms.Label
    Friend WithEvents w12 As System.Windows.Forms.Label
    Friend WithEvents w11 As System.Windows.Forms.Label
    Friend WithEvents w10 As System.Windows.Forms.Label
    Friend WithEvents w9 As System.Windows.Forms.Label
    Friend WithEvents w16 As System.Windows.Forms.Label
    Friend WithEvents w15 As System.Windows.Forms.Label
    Friend WithEvents w14 As System.Windows.Forms.Label
    Friend WithEvents w13 As System.Windows.Forms.Label
    Friend WithEvents w17 As System.Windows.Forms.Label
    Friend WithEvents myToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents moveDownButton As System.Windows.Forms.Button
    Friend WithEvents removePlayerButton As System.Windows.Forms.Button
    Friend WithEvents moveUpButton As System.Windows.Forms.Button

End Class
