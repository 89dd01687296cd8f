<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartPCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PingTestConnectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Printer192168280ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsitesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DorsaToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareDriversToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SDIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SDIlocalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HDDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrystalDiskInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternetConnectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RepairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventViewerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CleanersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CCleanerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmptySoftwareDistributionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CamerasnotAvailableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AviMarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.InternetConnectionTest = New System.Windows.Forms.Timer(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.UtilitiesToolStripMenuItem, Me.AviMarkToolStripMenuItem, Me.AboutToolStripMenuItem, Me.TestToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1153, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(133, 26)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'UtilitiesToolStripMenuItem
        '
        Me.UtilitiesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestartPCToolStripMenuItem, Me.PingTestConnectionToolStripMenuItem, Me.WebsitesToolStripMenuItem, Me.SoftwareDriversToolStripMenuItem, Me.DiagnosticsToolStripMenuItem, Me.CamerasnotAvailableToolStripMenuItem})
        Me.UtilitiesToolStripMenuItem.Name = "UtilitiesToolStripMenuItem"
        Me.UtilitiesToolStripMenuItem.Size = New System.Drawing.Size(71, 24)
        Me.UtilitiesToolStripMenuItem.Text = "Utilities"
        '
        'RestartPCToolStripMenuItem
        '
        Me.RestartPCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem})
        Me.RestartPCToolStripMenuItem.Name = "RestartPCToolStripMenuItem"
        Me.RestartPCToolStripMenuItem.Size = New System.Drawing.Size(241, 26)
        Me.RestartPCToolStripMenuItem.Text = "Power"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(141, 26)
        Me.ResetToolStripMenuItem.Text = "Reset PC"
        '
        'PingTestConnectionToolStripMenuItem
        '
        Me.PingTestConnectionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Printer192168280ToolStripMenuItem})
        Me.PingTestConnectionToolStripMenuItem.Name = "PingTestConnectionToolStripMenuItem"
        Me.PingTestConnectionToolStripMenuItem.Size = New System.Drawing.Size(241, 26)
        Me.PingTestConnectionToolStripMenuItem.Text = "Ping (Connection Test)"
        '
        'Printer192168280ToolStripMenuItem
        '
        Me.Printer192168280ToolStripMenuItem.Name = "Printer192168280ToolStripMenuItem"
        Me.Printer192168280ToolStripMenuItem.Size = New System.Drawing.Size(222, 26)
        Me.Printer192168280ToolStripMenuItem.Text = "Printer (192.168.2.80)"
        '
        'WebsitesToolStripMenuItem
        '
        Me.WebsitesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DorsaToToolStripMenuItem})
        Me.WebsitesToolStripMenuItem.Name = "WebsitesToolStripMenuItem"
        Me.WebsitesToolStripMenuItem.Size = New System.Drawing.Size(241, 26)
        Me.WebsitesToolStripMenuItem.Text = "Websites"
        '
        'DorsaToToolStripMenuItem
        '
        Me.DorsaToToolStripMenuItem.Name = "DorsaToToolStripMenuItem"
        Me.DorsaToToolStripMenuItem.Size = New System.Drawing.Size(194, 26)
        Me.DorsaToToolStripMenuItem.Text = "Northwind IT"
        '
        'SoftwareDriversToolStripMenuItem
        '
        Me.SoftwareDriversToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SDIToolStripMenuItem, Me.SDIlocalToolStripMenuItem})
        Me.SoftwareDriversToolStripMenuItem.Name = "SoftwareDriversToolStripMenuItem"
        Me.SoftwareDriversToolStripMenuItem.Size = New System.Drawing.Size(241, 26)
        Me.SoftwareDriversToolStripMenuItem.Text = "Software/Drivers"
        '
        'SDIToolStripMenuItem
        '
        Me.SDIToolStripMenuItem.Name = "SDIToolStripMenuItem"
        Me.SDIToolStripMenuItem.Size = New System.Drawing.Size(188, 26)
        Me.SDIToolStripMenuItem.Text = "SDI (download)"
        '
        'SDIlocalToolStripMenuItem
        '
        Me.SDIlocalToolStripMenuItem.Name = "SDIlocalToolStripMenuItem"
        Me.SDIlocalToolStripMenuItem.Size = New System.Drawing.Size(188, 26)
        Me.SDIlocalToolStripMenuItem.Text = "SDI (local)"
        '
        'DiagnosticsToolStripMenuItem
        '
        Me.DiagnosticsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HDDToolStripMenuItem, Me.InternetConnectionToolStripMenuItem, Me.EventViewerToolStripMenuItem, Me.CleanersToolStripMenuItem, Me.EmptySoftwareDistributionToolStripMenuItem1})
        Me.DiagnosticsToolStripMenuItem.Name = "DiagnosticsToolStripMenuItem"
        Me.DiagnosticsToolStripMenuItem.Size = New System.Drawing.Size(241, 26)
        Me.DiagnosticsToolStripMenuItem.Text = "Diagnostics"
        '
        'HDDToolStripMenuItem
        '
        Me.HDDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CrystalDiskInfoToolStripMenuItem})
        Me.HDDToolStripMenuItem.Name = "HDDToolStripMenuItem"
        Me.HDDToolStripMenuItem.Size = New System.Drawing.Size(267, 26)
        Me.HDDToolStripMenuItem.Text = "HDD"
        '
        'CrystalDiskInfoToolStripMenuItem
        '
        Me.CrystalDiskInfoToolStripMenuItem.Name = "CrystalDiskInfoToolStripMenuItem"
        Me.CrystalDiskInfoToolStripMenuItem.Size = New System.Drawing.Size(182, 26)
        Me.CrystalDiskInfoToolStripMenuItem.Text = "CrystalDiskInfo"
        '
        'InternetConnectionToolStripMenuItem
        '
        Me.InternetConnectionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RepairToolStripMenuItem})
        Me.InternetConnectionToolStripMenuItem.Name = "InternetConnectionToolStripMenuItem"
        Me.InternetConnectionToolStripMenuItem.Size = New System.Drawing.Size(267, 26)
        Me.InternetConnectionToolStripMenuItem.Text = "Internet Connection"
        '
        'RepairToolStripMenuItem
        '
        Me.RepairToolStripMenuItem.Name = "RepairToolStripMenuItem"
        Me.RepairToolStripMenuItem.Size = New System.Drawing.Size(127, 26)
        Me.RepairToolStripMenuItem.Text = "Repair"
        '
        'EventViewerToolStripMenuItem
        '
        Me.EventViewerToolStripMenuItem.Name = "EventViewerToolStripMenuItem"
        Me.EventViewerToolStripMenuItem.Size = New System.Drawing.Size(267, 26)
        Me.EventViewerToolStripMenuItem.Text = "Event Viewer"
        '
        'CleanersToolStripMenuItem
        '
        Me.CleanersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CCleanerToolStripMenuItem})
        Me.CleanersToolStripMenuItem.Name = "CleanersToolStripMenuItem"
        Me.CleanersToolStripMenuItem.Size = New System.Drawing.Size(267, 26)
        Me.CleanersToolStripMenuItem.Text = "Cleaners"
        '
        'CCleanerToolStripMenuItem
        '
        Me.CCleanerToolStripMenuItem.Name = "CCleanerToolStripMenuItem"
        Me.CCleanerToolStripMenuItem.Size = New System.Drawing.Size(143, 26)
        Me.CCleanerToolStripMenuItem.Text = "CCleaner"
        '
        'EmptySoftwareDistributionToolStripMenuItem1
        '
        Me.EmptySoftwareDistributionToolStripMenuItem1.Name = "EmptySoftwareDistributionToolStripMenuItem1"
        Me.EmptySoftwareDistributionToolStripMenuItem1.Size = New System.Drawing.Size(267, 26)
        Me.EmptySoftwareDistributionToolStripMenuItem1.Text = "Empty SoftwareDistribution"
        '
        'CamerasnotAvailableToolStripMenuItem
        '
        Me.CamerasnotAvailableToolStripMenuItem.Name = "CamerasnotAvailableToolStripMenuItem"
        Me.CamerasnotAvailableToolStripMenuItem.Size = New System.Drawing.Size(241, 26)
        Me.CamerasnotAvailableToolStripMenuItem.Text = "Cameras (not available)"
        '
        'AviMarkToolStripMenuItem
        '
        Me.AviMarkToolStripMenuItem.Name = "AviMarkToolStripMenuItem"
        Me.AviMarkToolStripMenuItem.Size = New System.Drawing.Size(75, 24)
        Me.AviMarkToolStripMenuItem.Text = "AviMark"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(62, 24)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(54, 24)
        Me.TestToolStripMenuItem.Text = "Load"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(851, 38)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 1
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(4, 251)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1143, 508)
        Me.WebBrowser1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.Font = New System.Drawing.Font("Engravers MT", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Button1.Location = New System.Drawing.Point(549, 201)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(266, 43)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Submit a Ticket"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Version..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(9, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(247, 36)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Northwind IT"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(74, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 24)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "555-555-0199"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(217, 29)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Business Solutions"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft YaHei", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(186, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Internet Connection:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(210, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 20)
        Me.Label6.TabIndex = 12
        '
        'InternetConnectionTest
        '
        Me.InternetConnectionTest.Enabled = True
        Me.InternetConnectionTest.Interval = 10000
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(129, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 17)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "User..."
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(324, 204)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(183, 40)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "SVC Network"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(346, 58)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(136, 124)
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.ticketsubmit
        Me.PictureBox2.Location = New System.Drawing.Point(609, 52)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(179, 143)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.tvslogo
        Me.PictureBox1.Location = New System.Drawing.Point(11, 190)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(275, 54)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 754)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Business Support Center - Harbourview Clinic"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents UtilitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RestartPCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ResetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AviMarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents InternetConnectionTest As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PingTestConnectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Printer192168280ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsitesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DorsaToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoftwareDriversToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SDIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagnosticsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HDDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrystalDiskInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SDIlocalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetConnectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RepairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CamerasnotAvailableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EventViewerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CleanersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CCleanerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmptySoftwareDistributionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
