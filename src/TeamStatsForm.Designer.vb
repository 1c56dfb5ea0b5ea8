Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TeamStatsForm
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TeamStatsForm))
        Me.teamLogoBox = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.dInterceptionsCaughtLabel = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.oPointsRankLabel = New System.Windows.Forms.Label
        Me.oPointsLabel = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.oTotalYardsRankLabel = New System.Windows.Forms.Label
        Me.oTotalYardsLabel = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.oPassYardsRankLabel = New System.Windows.Forms.Label
        Me.oPassYardsLabel = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.oRushYardsRankLabel = New System.Windows.Forms.Label
        Me.oRushYardsLabel = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.dRushYardsRankLabel = New System.Windows.Forms.Label
        Me.dRushYardsLabel = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.dPassYardsRankLabel = New System.Windows.Forms.Label
        Me.dPassYardsLabel = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.dTotalYardsRankLabel = New System.Windows.Forms.Label
        Me.dTotalYardsLabel = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.dPointsRankLabel = New System.Windows.Forms.Label
        Me.dPointsLabel = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.dRushPointsAllowedLabel = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.dPassPointsAllowedLabel = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.dFieldGoalsAllowedLabel = New System.Windows.Forms.Label
        Me.oInterceptionsThrownLabel = New System.Windows.Forms.Label
        Me.oSacksAllowedLabel = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.teamNameLabel = New System.Windows.Forms.LinkLabel
        CType(Me.teamLogoBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'teamLogoBox
        '
        Me.teamLogoBox.Location = New System.Drawing.Point(12, 44)
        Me.teamLogoBox.Name = "teamLogoBox"
        Me.teamLogoBox.Size = New System.Drawing.Size(77, 77)
        Me.teamLogoBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.teamLogoBox.TabIndex = 0
        Me.teamLogoBox.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 260)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(143, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Interceptions Caught:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 243)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(146, 16)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Interceptions Thrown:"
        '
        'dInterceptionsCaughtLabel
        '
        Me.dInterceptionsCaughtLabel.AutoSize = True
        Me.dInterceptionsCaughtLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dInterceptionsCaughtLabel.Location = New System.Drawing.Point(146, 260)
        Me.dInterceptionsCaughtLabel.Name = "dInterceptionsCaughtLabel"
        Me.dInterceptionsCaughtLabel.Size = New System.Drawing.Size(15, 16)
        Me.dInterceptionsCaughtLabel.TabIndex = 9
        Me.dInterceptionsCaughtLabel.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(44, 226)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 16)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Sacks Allowed:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.oPointsRankLabel)
        Me.GroupBox1.Controls.Add(Me.oPointsLabel)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(95, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(100, 80)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Points"
        '
        'oPointsRankLabel
        '
        Me.oPointsRankLabel.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oPointsRankLabel.Location = New System.Drawing.Point(6, 48)
        Me.oPointsRankLabel.Name = "oPointsRankLabel"
        Me.oPointsRankLabel.Size = New System.Drawing.Size(88, 26)
        Me.oPointsRankLabel.TabIndex = 15
        Me.oPointsRankLabel.Text = "1st"
        Me.oPointsRankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oPointsLabel
        '
        Me.oPointsLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oPointsLabel.Location = New System.Drawing.Point(6, 22)
        Me.oPointsLabel.Name = "oPointsLabel"
        Me.oPointsLabel.Size = New System.Drawing.Size(88, 36)
        Me.oPointsLabel.TabIndex = 14
        Me.oPointsLabel.Text = "00.0"
        Me.oPointsLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(2, 152)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 25)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Defense:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.oTotalYardsRankLabel)
        Me.GroupBox2.Controls.Add(Me.oTotalYardsLabel)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(201, 44)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(117, 80)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Total Yards"
        '
        'oTotalYardsRankLabel
        '
        Me.oTotalYardsRankLabel.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oTotalYardsRankLabel.Location = New System.Drawing.Point(1, 50)
        Me.oTotalYardsRankLabel.Name = "oTotalYardsRankLabel"
        Me.oTotalYardsRankLabel.Size = New System.Drawing.Size(115, 26)
        Me.oTotalYardsRankLabel.TabIndex = 17
        Me.oTotalYardsRankLabel.Text = "1st"
        Me.oTotalYardsRankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oTotalYardsLabel
        '
        Me.oTotalYardsLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oTotalYardsLabel.Location = New System.Drawing.Point(1, 24)
        Me.oTotalYardsLabel.Name = "oTotalYardsLabel"
        Me.oTotalYardsLabel.Size = New System.Drawing.Size(115, 36)
        Me.oTotalYardsLabel.TabIndex = 16
        Me.oTotalYardsLabel.Text = "000.0"
        Me.oTotalYardsLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.oPassYardsRankLabel)
        Me.GroupBox3.Controls.Add(Me.oPassYardsLabel)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(324, 44)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(117, 80)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pass Yards"
        '
        'oPassYardsRankLabel
        '
        Me.oPassYardsRankLabel.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oPassYardsRankLabel.Location = New System.Drawing.Point(1, 50)
        Me.oPassYardsRankLabel.Name = "oPassYardsRankLabel"
        Me.oPassYardsRankLabel.Size = New System.Drawing.Size(115, 26)
        Me.oPassYardsRankLabel.TabIndex = 17
        Me.oPassYardsRankLabel.Text = "1st"
        Me.oPassYardsRankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oPassYardsLabel
        '
        Me.oPassYardsLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oPassYardsLabel.Location = New System.Drawing.Point(1, 24)
        Me.oPassYardsLabel.Name = "oPassYardsLabel"
        Me.oPassYardsLabel.Size = New System.Drawing.Size(115, 36)
        Me.oPassYardsLabel.TabIndex = 16
        Me.oPassYardsLabel.Text = "000.0"
        Me.oPassYardsLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.oRushYardsRankLabel)
        Me.GroupBox4.Controls.Add(Me.oRushYardsLabel)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(447, 44)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(117, 80)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Rush Yards"
        '
        'oRushYardsRankLabel
        '
        Me.oRushYardsRankLabel.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oRushYardsRankLabel.Location = New System.Drawing.Point(1, 50)
        Me.oRushYardsRankLabel.Name = "oRushYardsRankLabel"
        Me.oRushYardsRankLabel.Size = New System.Drawing.Size(115, 26)
        Me.oRushYardsRankLabel.TabIndex = 17
        Me.oRushYardsRankLabel.Text = "1st"
        Me.oRushYardsRankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oRushYardsLabel
        '
        Me.oRushYardsLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oRushYardsLabel.Location = New System.Drawing.Point(1, 24)
        Me.oRushYardsLabel.Name = "oRushYardsLabel"
        Me.oRushYardsLabel.Size = New System.Drawing.Size(115, 36)
        Me.oRushYardsLabel.TabIndex = 16
        Me.oRushYardsLabel.Text = "000.0"
        Me.oRushYardsLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.dRushYardsRankLabel)
        Me.GroupBox5.Controls.Add(Me.dRushYardsLabel)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(447, 130)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(117, 80)
        Me.GroupBox5.TabIndex = 19
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Rush Yards"
        '
        'dRushYardsRankLabel
        '
        Me.dRushYardsRankLabel.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dRushYardsRankLabel.Location = New System.Drawing.Point(1, 50)
        Me.dRushYardsRankLabel.Name = "dRushYardsRankLabel"
        Me.dRushYardsRankLabel.Size = New System.Drawing.Size(115, 26)
        Me.dRushYardsRankLabel.TabIndex = 17
        Me.dRushYardsRankLabel.Text = "1st"
        Me.dRushYardsRankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dRushYardsLabel
        '
        Me.dRushYardsLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dRushYardsLabel.Location = New System.Drawing.Point(1, 24)
        Me.dRushYardsLabel.Name = "dRushYardsLabel"
        Me.dRushYardsLabel.Size = New System.Drawing.Size(115, 36)
        Me.dRushYardsLabel.TabIndex = 16
        Me.dRushYardsLabel.Text = "000.0"
        Me.dRushYardsLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.dPassYardsRankLabel)
        Me.GroupBox6.Controls.Add(Me.dPassYardsLabel)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(324, 130)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(117, 80)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Pass Yards"
        '
        'dPassYardsRankLabel
        '
        Me.dPassYardsRankLabel.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dPassYardsRankLabel.Location = New System.Drawing.Point(1, 50)
        Me.dPassYardsRankLabel.Name = "dPassYardsRankLabel"
        Me.dPassYardsRankLabel.Size = New System.Drawing.Size(115, 26)
        Me.dPassYardsRankLabel.TabIndex = 17
        Me.dPassYardsRankLabel.Text = "1st"
        Me.dPassYardsRankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dPassYardsLabel
        '
        Me.dPassYardsLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dPassYardsLabel.Location = New System.Drawing.Point(1, 24)
        Me.dPassYardsLabel.Name = "dPassYardsLabel"
        Me.dPassYardsLabel.Size = New System.Drawing.Size(115, 36)
        Me.dPassYardsLabel.TabIndex = 16
        Me.dPassYardsLabel.Text = "000.0"
        Me.dPassYardsLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.dTotalYardsRankLabel)
        Me.GroupBox7.Controls.Add(Me.dTotalYardsLabel)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(201, 130)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(117, 80)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Total Yards"
        '
        'dTotalYardsRankLabel
        '
        Me.dTotalYardsRankLabel.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dTotalYardsRankLabel.Location = New System.Drawing.Point(1, 50)
        Me.dTotalYardsRankLabel.Name = "dTotalYardsRankLabel"
        Me.dTotalYardsRankLabel.Size = New System.Drawing.Size(115, 26)
        Me.dTotalYardsRankLabel.TabIndex = 17
        Me.dTotalYardsRankLabel.Text = "1st"
        Me.dTotalYardsRankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dTotalYardsLabel
        '
        Me.dTotalYardsLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dTotalYardsLabel.Location = New System.Drawing.Point(1, 24)
        Me.dTotalYardsLabel.Name = "dTotalYardsLabel"
        Me.dTotalYardsLabel.Size = New System.Drawing.Size(115, 36)
        Me.dTotalYardsLabel.TabIndex = 16
        Me.dTotalYardsLabel.Text = "000.0"
        Me.dTotalYardsLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.dPointsRankLabel)
        Me.GroupBox8.Controls.Add(Me.dPointsLabel)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(95, 130)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(100, 80)
        Me.GroupBox8.TabIndex = 18
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Points Allowed"
        '
        'dPointsRankLabel
        '
        Me.dPointsRankLabel.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dPointsRankLabel.Location = New System.Drawing.Point(6, 48)
        Me.dPointsRankLabel.Name = "dPointsRankLabel"
        Me.dPointsRankLabel.Size = New System.Drawing.Size(88, 26)
        Me.dPointsRankLabel.TabIndex = 15
        Me.dPointsRankLabel.Text = "1st"
        Me.dPointsRankLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dPointsLabel
        '
        Me.dPointsLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dPointsLabel.Location = New System.Drawing.Point(6, 22)
        Me.dPointsLabel.Name = "dPointsLabel"
        Me.dPointsLabel.Size = New System.Drawing.Size(88, 36)
        Me.dPointsLabel.TabIndex = 14
        Me.dPointsLabel.Text = "00.0"
        Me.dPointsLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(2, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 25)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "(allowed per game)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.dRushPointsAllowedLabel)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(447, 216)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(117, 64)
        Me.GroupBox9.TabIndex = 20
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Rush Points"
        '
        'dRushPointsAllowedLabel
        '
        Me.dRushPointsAllowedLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dRushPointsAllowedLabel.Location = New System.Drawing.Point(1, 24)
        Me.dRushPointsAllowedLabel.Name = "dRushPointsAllowedLabel"
        Me.dRushPointsAllowedLabel.Size = New System.Drawing.Size(115, 36)
        Me.dRushPointsAllowedLabel.TabIndex = 16
        Me.dRushPointsAllowedLabel.Text = "00.0"
        Me.dRushPointsAllowedLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.dPassPointsAllowedLabel)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(324, 216)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(117, 64)
        Me.GroupBox10.TabIndex = 21
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Pass Points"
        '
        'dPassPointsAllowedLabel
        '
        Me.dPassPointsAllowedLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dPassPointsAllowedLabel.Location = New System.Drawing.Point(1, 24)
        Me.dPassPointsAllowedLabel.Name = "dPassPointsAllowedLabel"
        Me.dPassPointsAllowedLabel.Size = New System.Drawing.Size(115, 36)
        Me.dPassPointsAllowedLabel.TabIndex = 16
        Me.dPassPointsAllowedLabel.Text = "00.0"
        Me.dPassPointsAllowedLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.dFieldGoalsAllowedLabel)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(201, 216)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(117, 64)
        Me.GroupBox11.TabIndex = 22
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Field Goals"
        '
        'dFieldGoalsAllowedLabel
        '
        Me.dFieldGoalsAllowedLabel.Font = New System.Drawing.Font("Courier New", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dFieldGoalsAllowedLabel.Location = New System.Drawing.Point(1, 24)
        Me.dFieldGoalsAllowedLabel.Name = "dFieldGoalsAllowedLabel"
        Me.dFieldGoalsAllowedLabel.Size = New System.Drawing.Size(115, 36)
        Me.dFieldGoalsAllowedLabel.TabIndex = 16
        Me.dFieldGoalsAllowedLabel.Text = "0.00"
        Me.dFieldGoalsAllowedLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'oInterceptionsThrownLabel
        '
        Me.oInterceptionsThrownLabel.AutoSize = True
        Me.oInterceptionsThrownLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oInterceptionsThrownLabel.Location = New System.Drawing.Point(146, 243)
        Me.oInterceptionsThrownLabel.Name = "oInterceptionsThrownLabel"
        Me.oInterceptionsThrownLabel.Size = New System.Drawing.Size(15, 16)
        Me.oInterceptionsThrownLabel.TabIndex = 23
        Me.oInterceptionsThrownLabel.Text = "0"
        '
        'oSacksAllowedLabel
        '
        Me.oSacksAllowedLabel.AutoSize = True
        Me.oSacksAllowedLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oSacksAllowedLabel.Location = New System.Drawing.Point(146, 226)
        Me.oSacksAllowedLabel.Name = "oSacksAllowedLabel"
        Me.oSacksAllowedLabel.Size = New System.Drawing.Size(15, 16)
        Me.oSacksAllowedLabel.TabIndex = 24
        Me.oSacksAllowedLabel.Text = "0"
        '
        'teamNameLabel
        '
        Me.teamNameLabel.AutoSize = True
        Me.teamNameLabel.Font = New System.Drawing.Font("Bell MT", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.teamNameLabel.Location = New System.Drawing.Point(12, 7)
        Me.teamNameLabel.Name = "teamNameLabel"
        Me.teamNameLabel.Size = New System.Drawing.Size(149, 31)
        Me.teamNameLabel.TabIndex = 25
        Me.teamNameLabel.TabStop = True
        Me.teamNameLabel.Text = "team_name"
        Me.ToolTip1.SetToolTip(Me.teamNameLabel, "Visit Team Site...")
        '
        'TeamStatsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 285)
        Me.Controls.Add(Me.teamNameLabel)
        Me.Controls.Add(Me.oSacksAllowedLabel)
        Me.Controls.Add(Me.oInterceptionsThrownLabel)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.dInterceptionsCaughtLabel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.teamLogoBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(586, 323)
        Me.Name = "TeamStatsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TeamStatsForm"
        Me.TopMost = True
        CType(Me.teamLogoBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents teamLogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dInterceptionsCaughtLabel As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents oPointsRankLabel As System.Windows.Forms.Label
    Friend WithEvents oPointsLabel As System.Windows.Forms.Label
    Friend WithEvents oTotalYardsRankLabel As System.Windows.Forms.Label
    Friend WithEvents oTotalYardsLabel As System.Windows.Forms.Label
    Friend WithEvents oPassYardsRankLabel As System.Windows.Forms.Label
    Friend WithEvents oPassYardsLabel As System.Windows.Forms.Label
    Friend WithEvents oRushYardsRankLabel As System.Windows.Forms.Label
    Friend WithEvents oRushYardsLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents dRushYardsRankLabel As System.Windows.Forms.Label
    Friend WithEvents dRushYardsLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents dPassYardsRankLabel As System.Windows.Forms.Label
    Friend WithEvents dPassYardsLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents dTotalYardsRankLabel As System.Windows.Forms.Label
    Friend WithEvents dTotalYardsLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents dPointsRankLabel As System.Windows.Forms.Label
    Friend WithEvents dPointsLabel As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents dRushPointsAllowedLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents dPassPointsAllowedLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents dFieldGoalsAllowedLabel As System.Windows.Forms.Label
    Friend WithEvents oInterceptionsThrownLabel As System.Windows.Forms.Label
    Friend WithEvents oSacksAllowedLabel As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents teamNameLabel As System.Windows.Forms.LinkLabel
End Class
