<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox))
        Me.versionLabel = New System.Windows.Forms.Label()
        Me.copyrightLabel = New System.Windows.Forms.Label()
        Me.websiteLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'versionLabel
        '
        Me.versionLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionLabel.Location = New System.Drawing.Point(12, 9)
        Me.versionLabel.Name = "versionLabel"
        Me.versionLabel.Size = New System.Drawing.Size(260, 23)
        Me.versionLabel.TabIndex = 0
        Me.versionLabel.Text = "Fantasy Football Optimizer  v2.01"
        Me.versionLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'copyrightLabel
        '
        Me.copyrightLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyrightLabel.Location = New System.Drawing.Point(-8, 32)
        Me.copyrightLabel.Name = "copyrightLabel"
        Me.copyrightLabel.Size = New System.Drawing.Size(306, 23)
        Me.copyrightLabel.TabIndex = 1
        Me.copyrightLabel.Text = "© Contoso Apps, 'Inc' 2011-2012"
        Me.copyrightLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'websiteLinkLabel
        '
        Me.websiteLinkLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteLinkLabel.Location = New System.Drawing.Point(12, 55)
        Me.websiteLinkLabel.Name = "websiteLinkLabel"
        Me.websiteLinkLabel.Size = New System.Drawing.Size(267, 22)
        Me.websiteLinkLabel.TabIndex = 2
        Me.websiteLinkLabel.TabStop = True
        Me.websiteLinkLabel.Text = "http://www.contoso.example"
        Me.websiteLinkLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AboutBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 80)
        Me.Controls.Add(Me.websiteLinkLabel)
        Me.Controls.Add(Me.copyrightLabel)
        Me.Controls.Add(Me.versionLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(306, 118)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(306, 118)
        Me.Name = "AboutBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fantasy Football Optimizer by Contoso"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents versionLabel As System.Windows.Forms.Label
    Friend WithEvents copyrightLabel As System.Windows.Forms.Label
    Friend WithEvents websiteLinkLabel As System.Windows.Forms.LinkLabel

End Class
