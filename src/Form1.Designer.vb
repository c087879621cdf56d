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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GamePicker = New System.Windows.Forms.ComboBox()
        Me.SRCDSPath = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SRCDSSearch = New System.Windows.Forms.Button()
        Me.CMDLine = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SRCDSFileBrowser = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SettingsGroup = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MaxPlayers = New System.Windows.Forms.NumericUpDown()
        Me.ServerNameInput = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ServerCFGFile = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RCONPassword = New System.Windows.Forms.TextBox()
        Me.MapEntry = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Status_Page = New System.Windows.Forms.TabPage()
        Me.ProcessingLBL = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.StartServer = New System.Windows.Forms.Button()
        Me.IsAlive = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.GroupBox1.SuspendLayout()
        Me.SettingsGroup.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.MaxPlayers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Status_Page.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Game:"
        '
        'GamePicker
        '
        Me.GamePicker.AutoCompleteCustomSource.AddRange(New String() {"garrysmod", "garrysmodbeta", "hl2", "css", "tf2"})
        Me.GamePicker.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.GamePicker.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.GamePicker.FormattingEnabled = True
        Me.GamePicker.Items.AddRange(New Object() {"garrysmod", "garrysmodbeta", "hl2", "tf2", "cstrike"})
        Me.GamePicker.Location = New System.Drawing.Point(63, 15)
        Me.GamePicker.Name = "GamePicker"
        Me.GamePicker.Size = New System.Drawing.Size(286, 21)
        Me.GamePicker.TabIndex = 1
        Me.GamePicker.Text = "garrysmod"
        '
        'SRCDSPath
        '
        Me.SRCDSPath.AutoCompleteCustomSource.AddRange(New String() {"SRCDS.exe", "C:/SRCDS/orangebox/srcds.exe"})
        Me.SRCDSPath.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.SRCDSPath.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.SRCDSPath.Location = New System.Drawing.Point(105, 39)
        Me.SRCDSPath.Name = "SRCDSPath"
        Me.SRCDSPath.Size = New System.Drawing.Size(188, 20)
        Me.SRCDSPath.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "SRCDS Location:"
        '
        'SRCDSSearch
        '
        Me.SRCDSSearch.Location = New System.Drawing.Point(299, 36)
        Me.SRCDSSearch.Name = "SRCDSSearch"
        Me.SRCDSSearch.Size = New System.Drawing.Size(50, 23)
        Me.SRCDSSearch.TabIndex = 4
        Me.SRCDSSearch.Text = "Search"
        Me.SRCDSSearch.UseVisualStyleBackColor = True
        '
        'CMDLine
        '
        Me.CMDLine.Location = New System.Drawing.Point(79, 19)
        Me.CMDLine.Name = "CMDLine"
        Me.CMDLine.Size = New System.Drawing.Size(305, 20)
        Me.CMDLine.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Startup Line"
        '
        'SRCDSFileBrowser
        '
        Me.SRCDSFileBrowser.FileName = "OpenFileDialog1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.GamePicker)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.SRCDSSearch)
        Me.GroupBox1.Controls.Add(Me.SRCDSPath)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(362, 74)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Launcher Properties"
        '
        'SettingsGroup
        '
        Me.SettingsGroup.Controls.Add(Me.TabPage1)
        Me.SettingsGroup.Controls.Add(Me.TabPage2)
        Me.SettingsGroup.Controls.Add(Me.Status_Page)
        Me.SettingsGroup.Location = New System.Drawing.Point(12, 19)
        Me.SettingsGroup.Name = "SettingsGroup"
        Me.SettingsGroup.SelectedIndex = 0
        Me.SettingsGroup.Size = New System.Drawing.Size(372, 295)
        Me.SettingsGroup.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.MaxPlayers)
        Me.TabPage1.Controls.Add(Me.ServerNameInput)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.ServerCFGFile)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.RCONPassword)
        Me.TabPage1.Controls.Add(Me.MapEntry)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(364, 269)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Genaric Settings"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Max Players"
        '
        'MaxPlayers
        '
        Me.MaxPlayers.Location = New System.Drawing.Point(101, 113)
        Me.MaxPlayers.Maximum = New Decimal(New Integer() {128, 0, 0, 0})
        Me.MaxPlayers.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.MaxPlayers.Name = "MaxPlayers"
        Me.MaxPlayers.Size = New System.Drawing.Size(237, 20)
        Me.MaxPlayers.TabIndex = 8
        Me.MaxPlayers.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ServerNameInput
        '
        Me.ServerNameInput.Location = New System.Drawing.Point(101, 86)
        Me.ServerNameInput.Name = "ServerNameInput"
        Me.ServerNameInput.Size = New System.Drawing.Size(237, 20)
        Me.ServerNameInput.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Server Name"
        '
        'ServerCFGFile
        '
        Me.ServerCFGFile.Location = New System.Drawing.Point(101, 59)
        Me.ServerCFGFile.Name = "ServerCFGFile"
        Me.ServerCFGFile.Size = New System.Drawing.Size(237, 20)
        Me.ServerCFGFile.TabIndex = 5
        Me.ServerCFGFile.Text = "server.cfg"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Server Config"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "RCON Password"
        '
        'RCONPassword
        '
        Me.RCONPassword.Location = New System.Drawing.Point(101, 32)
        Me.RCONPassword.Name = "RCONPassword"
        Me.RCONPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.RCONPassword.Size = New System.Drawing.Size(237, 20)
        Me.RCONPassword.TabIndex = 2
        '
        'MapEntry
        '
        Me.MapEntry.AutoCompleteCustomSource.AddRange(New String() {"gm_flatgrass", "gm_construct"})
        Me.MapEntry.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MapEntry.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.MapEntry.Location = New System.Drawing.Point(44, 7)
        Me.MapEntry.Name = "MapEntry"
        Me.MapEntry.Size = New System.Drawing.Size(294, 20)
        Me.MapEntry.TabIndex = 1
        Me.MapEntry.Text = "gm_flatgrass"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Map:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(364, 269)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Other"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.penguin1
        Me.PictureBox1.Location = New System.Drawing.Point(7, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(354, 256)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Status_Page
        '
        Me.Status_Page.Controls.Add(Me.WebBrowser1)
        Me.Status_Page.Controls.Add(Me.ProcessingLBL)
        Me.Status_Page.Controls.Add(Me.Label9)
        Me.Status_Page.Location = New System.Drawing.Point(4, 22)
        Me.Status_Page.Name = "Status_Page"
        Me.Status_Page.Size = New System.Drawing.Size(364, 269)
        Me.Status_Page.TabIndex = 2
        Me.Status_Page.Text = "Status"
        Me.Status_Page.UseVisualStyleBackColor = True
        '
        'ProcessingLBL
        '
        Me.ProcessingLBL.AutoSize = True
        Me.ProcessingLBL.Location = New System.Drawing.Point(73, 4)
        Me.ProcessingLBL.Name = "ProcessingLBL"
        Me.ProcessingLBL.Size = New System.Drawing.Size(27, 13)
        Me.ProcessingLBL.TabIndex = 1
        Me.ProcessingLBL.Text = "N/A"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Processing:"
        '
        'StartServer
        '
        Me.StartServer.Location = New System.Drawing.Point(4, 45)
        Me.StartServer.Name = "StartServer"
        Me.StartServer.Size = New System.Drawing.Size(380, 23)
        Me.StartServer.TabIndex = 9
        Me.StartServer.Text = "Start Server!"
        Me.StartServer.UseVisualStyleBackColor = True
        '
        'IsAlive
        '
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.StartServer)
        Me.GroupBox2.Controls.Add(Me.CMDLine)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 418)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(390, 74)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Command Line"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SettingsGroup)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 92)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(390, 320)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Settings"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(7, 21)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(354, 245)
        Me.WebBrowser1.TabIndex = 2
        Me.WebBrowser1.Url = New System.Uri("http://servermanager.example", System.UriKind.Absolute)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(412, 504)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Server Manager by Jane Doe"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SettingsGroup.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.MaxPlayers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Status_Page.ResumeLayout(False)
        Me.Status_Page.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GamePicker As System.Windows.Forms.ComboBox
    Friend WithEvents SRCDSPath As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SRCDSSearch As System.Windows.Forms.Button
    Friend WithEvents CMDLine As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SRCDSFileBrowser As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SettingsGroup As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents MapEntry As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RCONPassword As System.Windows.Forms.TextBox
    Friend WithEvents ServerCFGFile As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StartServer As System.Windows.Forms.Button
    Friend WithEvents IsAlive As System.Windows.Forms.Timer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ServerNameInput As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MaxPlayers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Status_Page As System.Windows.Forms.TabPage
    Friend WithEvents ProcessingLBL As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

End Class
