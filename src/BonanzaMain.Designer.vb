<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BonanzaMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BonanzaMain))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Ldates = New System.Windows.Forms.ToolStripStatusLabel
        Me.Ltimes = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DailyIncomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CashCrateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TreasureTrooperToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EasyMoneyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InboxDollarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SurveyMonsterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SendmeearningsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SurfingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SurfMoneyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreebiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreeDownloadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FreeStuffBonanzaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutUSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ldates, Me.Ltimes})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 390)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(502, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Ldates
        '
        Me.Ldates.Name = "Ldates"
        Me.Ldates.Size = New System.Drawing.Size(39, 17)
        Me.Ldates.Text = "Ldates"
        '
        'Ltimes
        '
        Me.Ltimes.Name = "Ltimes"
        Me.Ltimes.Size = New System.Drawing.Size(37, 17)
        Me.Ltimes.Text = "Ltimes"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DailyIncomeToolStripMenuItem, Me.EasyMoneyToolStripMenuItem, Me.SurfingToolStripMenuItem, Me.FreebiesToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(502, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DailyIncomeToolStripMenuItem
        '
        Me.DailyIncomeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CashCrateToolStripMenuItem, Me.TreasureTrooperToolStripMenuItem})
        Me.DailyIncomeToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DailyIncomeToolStripMenuItem.Name = "DailyIncomeToolStripMenuItem"
        Me.DailyIncomeToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.DailyIncomeToolStripMenuItem.Text = "&Daily Income"
        '
        'CashCrateToolStripMenuItem
        '
        Me.CashCrateToolStripMenuItem.Name = "CashCrateToolStripMenuItem"
        Me.CashCrateToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CashCrateToolStripMenuItem.Text = "&Crates of Cash"
        '
        'TreasureTrooperToolStripMenuItem
        '
        Me.TreasureTrooperToolStripMenuItem.Name = "TreasureTrooperToolStripMenuItem"
        Me.TreasureTrooperToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.TreasureTrooperToolStripMenuItem.Text = "&Daily Treasure"
        '
        'EasyMoneyToolStripMenuItem
        '
        Me.EasyMoneyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InboxDollarsToolStripMenuItem, Me.SurveyMonsterToolStripMenuItem, Me.SendmeearningsToolStripMenuItem})
        Me.EasyMoneyToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EasyMoneyToolStripMenuItem.Name = "EasyMoneyToolStripMenuItem"
        Me.EasyMoneyToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.EasyMoneyToolStripMenuItem.Text = "&Easy Money "
        '
        'InboxDollarsToolStripMenuItem
        '
        Me.InboxDollarsToolStripMenuItem.Name = "InboxDollarsToolStripMenuItem"
        Me.InboxDollarsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.InboxDollarsToolStripMenuItem.Text = "&Cash Ticker"
        '
        'SurveyMonsterToolStripMenuItem
        '
        Me.SurveyMonsterToolStripMenuItem.Name = "SurveyMonsterToolStripMenuItem"
        Me.SurveyMonsterToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SurveyMonsterToolStripMenuItem.Text = "&Money Monster"
        '
        'SendmeearningsToolStripMenuItem
        '
        Me.SendmeearningsToolStripMenuItem.Name = "SendmeearningsToolStripMenuItem"
        Me.SendmeearningsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SendmeearningsToolStripMenuItem.Text = "Send&Earnings"
        '
        'SurfingToolStripMenuItem
        '
        Me.SurfingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SurfMoneyToolStripMenuItem})
        Me.SurfingToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurfingToolStripMenuItem.Name = "SurfingToolStripMenuItem"
        Me.SurfingToolStripMenuItem.Size = New System.Drawing.Size(121, 20)
        Me.SurfingToolStripMenuItem.Text = "&Surfing For Money"
        '
        'SurfMoneyToolStripMenuItem
        '
        Me.SurfMoneyToolStripMenuItem.Name = "SurfMoneyToolStripMenuItem"
        Me.SurfMoneyToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.SurfMoneyToolStripMenuItem.Text = "&Algoco"
        '
        'FreebiesToolStripMenuItem
        '
        Me.FreebiesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FreeDownloadsToolStripMenuItem, Me.FreeStuffBonanzaToolStripMenuItem, Me.MoreToolStripMenuItem})
        Me.FreebiesToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreebiesToolStripMenuItem.Name = "FreebiesToolStripMenuItem"
        Me.FreebiesToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.FreebiesToolStripMenuItem.Text = "&Freebies"
        '
        'FreeDownloadsToolStripMenuItem
        '
        Me.FreeDownloadsToolStripMenuItem.Name = "FreeDownloadsToolStripMenuItem"
        Me.FreeDownloadsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FreeDownloadsToolStripMenuItem.Text = "Free Downloads"
        '
        'FreeStuffBonanzaToolStripMenuItem
        '
        Me.FreeStuffBonanzaToolStripMenuItem.Name = "FreeStuffBonanzaToolStripMenuItem"
        Me.FreeStuffBonanzaToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FreeStuffBonanzaToolStripMenuItem.Text = "Free Stuff Bonanza"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.MoreToolStripMenuItem.Text = "More..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdatesToolStripMenuItem, Me.AboutUSToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.HelpToolStripMenuItem.Text = "&Updates"
        '
        'UpdatesToolStripMenuItem
        '
        Me.UpdatesToolStripMenuItem.Name = "UpdatesToolStripMenuItem"
        Me.UpdatesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.UpdatesToolStripMenuItem.Text = "&Updates"
        '
        'AboutUSToolStripMenuItem
        '
        Me.AboutUSToolStripMenuItem.Name = "AboutUSToolStripMenuItem"
        Me.AboutUSToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutUSToolStripMenuItem.Text = "&About US"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(119, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 25)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Smart Money Ways"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Ivory
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(38, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(422, 266)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Ivory
        Me.Label3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(38, 299)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 18)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "But all lead you to MONEY."
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Ivory
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(53, 188)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(13, 15)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Ivory
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(53, 245)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(13, 15)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Ivory
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(53, 216)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(13, 15)
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'BonanzaMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(502, 412)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "BonanzaMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Smart Money Ways"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SurfingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EasyMoneyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SurfMoneyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ldates As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Ltimes As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FreebiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeDownloadsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeStuffBonanzaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InboxDollarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SurveyMonsterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SendmeearningsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DailyIncomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashCrateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreasureTrooperToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutUSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents UpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
