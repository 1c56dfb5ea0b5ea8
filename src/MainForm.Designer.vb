<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.mainMenu = New System.Windows.Forms.MenuStrip()
        Me.fileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.newTeamMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.openTeamMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.renameTeamMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.saveTeamMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.autoSaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.fileMenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.exitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.playerMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.addPlayerMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.helpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.aboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mainMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu
        '
        Me.mainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileMenuItem, Me.playerMenuItem, Me.helpMenuItem})
        Me.mainMenu.Location = New System.Drawing.Point(0, 0)
        Me.mainMenu.Name = "mainMenu"
        Me.mainMenu.Size = New System.Drawing.Size(1196, 24)
        Me.mainMenu.TabIndex = 0
        '
        'fileMenuItem
        '
        Me.fileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.newTeamMenuItem, Me.openTeamMenuItem, Me.renameTeamMenuItem, Me.saveTeamMenuItem, Me.autoSaveMenuItem, Me.fileMenuSeparator, Me.exitMenuItem})
        Me.fileMenuItem.Name = "fileMenuItem"
        Me.fileMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.fileMenuItem.Text = "&File"
        '
        'newTeamMenuItem
        '
        Me.newTeamMenuItem.Name = "newTeamMenuItem"
        Me.newTeamMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.newTeamMenuItem.Text = "&New Team..."
        '
        'openTeamMenuItem
        '
        Me.openTeamMenuItem.Name = "openTeamMenuItem"
        Me.openTeamMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.openTeamMenuItem.Text = "&Open Team"
        '
        'renameTeamMenuItem
        '
        Me.renameTeamMenuItem.Name = "renameTeamMenuItem"
        Me.renameTeamMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.renameTeamMenuItem.Text = "&Rename Team..."
        '
        'saveTeamMenuItem
        '
        Me.saveTeamMenuItem.Name = "saveTeamMenuItem"
        Me.saveTeamMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.saveTeamMenuItem.Text = "&Save Team"
        '
        'autoSaveMenuItem
        '
        Me.autoSaveMenuItem.CheckOnClick = True
        Me.autoSaveMenuItem.Name = "autoSaveMenuItem"
        Me.autoSaveMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.autoSaveMenuItem.Text = "&Auto Save"
        '
        'fileMenuSeparator
        '
        Me.fileMenuSeparator.Name = "fileMenuSeparator"
        Me.fileMenuSeparator.Size = New System.Drawing.Size(157, 6)
        '
        'exitMenuItem
        '
        Me.exitMenuItem.Name = "exitMenuItem"
        Me.exitMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.exitMenuItem.Text = "E&xit"
        '
        'playerMenuItem
        '
        Me.playerMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addPlayerMenuItem})
        Me.playerMenuItem.Name = "playerMenuItem"
        Me.playerMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.playerMenuItem.Text = "&Player"
        '
        'addPlayerMenuItem
        '
        Me.addPlayerMenuItem.Name = "addPlayerMenuItem"
        Me.addPlayerMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.addPlayerMenuItem.Text = "&Add Player..."
        '
        'helpMenuItem
        '
        Me.helpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.aboutMenuItem})
        Me.helpMenuItem.Name = "helpMenuItem"
        Me.helpMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.helpMenuItem.Text = "&Help"
        '
        'aboutMenuItem
        '
        Me.aboutMenuItem.Name = "aboutMenuItem"
        Me.aboutMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.aboutMenuItem.Text = "&About..."
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(1196, 400)
        Me.Controls.Add(Me.mainMenu)
        Me.MainMenuStrip = Me.mainMenu
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fantasy Football Optimizer"
        Me.mainMenu.ResumeLayout(False)
        Me.mainMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents fileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents newTeamMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents openTeamMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents renameTeamMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents saveTeamMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents autoSaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fileMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents exitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents playerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents addPlayerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents helpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents aboutMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
