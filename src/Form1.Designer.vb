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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Generate = New System.Windows.Forms.TabPage()
        Me.Config = New System.Windows.Forms.TabPage()
        Me.About = New System.Windows.Forms.TabPage()
        Me.ReadMe = New System.Windows.Forms.TabPage()
        Me.B_Test_AXL_Funcs = New System.Windows.Forms.Button()
        Me.B_Generate_Test = New System.Windows.Forms.Button()
        Me.B_Generate_CUCM_Report = New System.Windows.Forms.Button()
        Me.B_Generate_Inventory = New System.Windows.Forms.Button()
        Me.B_Cancel = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.L_Soap_Stats_TxRx = New System.Windows.Forms.Label()
        Me.SOAP_TxRxMsgs = New System.Windows.Forms.Label()
        Me.L_Soap_Stats_TxRxB = New System.Windows.Forms.Label()
        Me.SOAP_TxRxBytes = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PB_Total = New System.Windows.Forms.ProgressBar()
        Me.L_Total = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PB_Detail = New System.Windows.Forms.ProgressBar()
        Me.L_Detail = New System.Windows.Forms.Label()
        Me.RTB_Logging = New System.Windows.Forms.RichTextBox()
        Me.LinkLabel_ViewReport = New System.Windows.Forms.LinkLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T_IP = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_User = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_password = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CB_PI_ByModel = New System.Windows.Forms.CheckBox()
        Me.CB_PI_RegisteredFirst = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CB_PI_Sort = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.L_ReportFor = New System.Windows.Forms.Label()
        Me.T_Report = New System.Windows.Forms.TextBox()
        Me.L_Comment = New System.Windows.Forms.Label()
        Me.T_Comment = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_OutputPath = New System.Windows.Forms.TextBox()
        Me.B_Dir = New System.Windows.Forms.Button()
        Me.B_DirOpen = New System.Windows.Forms.Button()
        Me.L_Report_CSS = New System.Windows.Forms.Label()
        Me.CB_Report_CSS = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CB_Format = New System.Windows.Forms.ComboBox()
        Me.CB_Report_SIDETOC = New System.Windows.Forms.CheckBox()
        Me.CB_Descriptions = New System.Windows.Forms.CheckBox()
        Me.CB_CreateCHM = New System.Windows.Forms.CheckBox()
        Me.CB_CreateWord = New System.Windows.Forms.CheckBox()
        Me.CB_DeleteTempFiles = New System.Windows.Forms.CheckBox()
        Me.B_Show_ReportContents = New System.Windows.Forms.Button()
        Me.GroupBox_WordVersion = New System.Windows.Forms.GroupBox()
        Me.L_WordVersion = New System.Windows.Forms.Label()
        Me.B_CfgSave = New System.Windows.Forms.Button()
        Me.B_CfgCancel = New System.Windows.Forms.Button()
        Me.PB_Logo = New System.Windows.Forms.PictureBox()
        Me.LinkLabelReportTool = New System.Windows.Forms.LinkLabel()
        Me.L_Version = New System.Windows.Forms.Label()
        Me.LinkLabel_ReleaseNotes = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel_Datasheet = New System.Windows.Forms.LinkLabel()
        Me.PB_LogoFix = New System.Windows.Forms.PictureBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.L_License = New System.Windows.Forms.Label()
        Me.L_License_Register = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.T_HID = New System.Windows.Forms.TextBox()
        Me.B_ImportLicense = New System.Windows.Forms.Button()
        Me.LinkLabelGetLicense = New System.Windows.Forms.LinkLabel()
        Me.LinkLabelEULA = New System.Windows.Forms.LinkLabel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.Generate.SuspendLayout()
        Me.Config.SuspendLayout()
        Me.About.SuspendLayout()
        Me.ReadMe.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox_WordVersion.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Generate)
        Me.TabControl1.Controls.Add(Me.Config)
        Me.TabControl1.Controls.Add(Me.About)
        Me.TabControl1.Controls.Add(Me.ReadMe)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Size = New System.Drawing.Size(632, 533)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.TabIndex = 0
        '
        'Generate
        '
        Me.Generate.Controls.Add(Me.LinkLabel_ViewReport)
        Me.Generate.Controls.Add(Me.RTB_Logging)
        Me.Generate.Controls.Add(Me.GroupBox2)
        Me.Generate.Controls.Add(Me.GroupBox1)
        Me.Generate.Controls.Add(Me.GroupBox7)
        Me.Generate.Controls.Add(Me.B_Cancel)
        Me.Generate.Controls.Add(Me.B_Generate_Inventory)
        Me.Generate.Controls.Add(Me.B_Generate_CUCM_Report)
        Me.Generate.Controls.Add(Me.B_Generate_Test)
        Me.Generate.Controls.Add(Me.B_Test_AXL_Funcs)
        Me.Generate.Text = "Generate"
        Me.Generate.Location = New System.Drawing.Point(4, 22)
        Me.Generate.Size = New System.Drawing.Size(624, 507)
        Me.Generate.Name = "Generate"
        Me.Generate.TabIndex = 0
        Me.Generate.UseVisualStyleBackColor = True
        '
        'Config
        '
        Me.Config.Controls.Add(Me.B_CfgCancel)
        Me.Config.Controls.Add(Me.B_CfgSave)
        Me.Config.Controls.Add(Me.GroupBox_WordVersion)
        Me.Config.Controls.Add(Me.GroupBox5)
        Me.Config.Controls.Add(Me.GroupBox8)
        Me.Config.Controls.Add(Me.GroupBox4)
        Me.Config.Text = "Config"
        Me.Config.Location = New System.Drawing.Point(4, 22)
        Me.Config.Size = New System.Drawing.Size(624, 507)
        Me.Config.Name = "Config"
        Me.Config.TabIndex = 1
        Me.Config.UseVisualStyleBackColor = True
        '
        'About
        '
        Me.About.Controls.Add(Me.GroupBox3)
        Me.About.Controls.Add(Me.PB_LogoFix)
        Me.About.Controls.Add(Me.LinkLabel_Datasheet)
        Me.About.Controls.Add(Me.LinkLabel_ReleaseNotes)
        Me.About.Controls.Add(Me.L_Version)
        Me.About.Controls.Add(Me.LinkLabelReportTool)
        Me.About.Controls.Add(Me.PB_Logo)
        Me.About.Text = "About"
        Me.About.Location = New System.Drawing.Point(4, 22)
        Me.About.Size = New System.Drawing.Size(624, 507)
        Me.About.Name = "About"
        Me.About.TabIndex = 2
        Me.About.UseVisualStyleBackColor = True
        '
        'ReadMe
        '
        Me.ReadMe.Controls.Add(Me.TextBox2)
        Me.ReadMe.Text = "ReadMe"
        Me.ReadMe.Location = New System.Drawing.Point(4, 22)
        Me.ReadMe.Size = New System.Drawing.Size(624, 507)
        Me.ReadMe.Name = "ReadMe"
        Me.ReadMe.TabIndex = 3
        Me.ReadMe.UseVisualStyleBackColor = True
        '
        'B_Test_AXL_Funcs
        '
        Me.B_Test_AXL_Funcs.Location = New System.Drawing.Point(12, 12)
        Me.B_Test_AXL_Funcs.Size = New System.Drawing.Size(150, 30)
        Me.B_Test_AXL_Funcs.Text = "Test connection"
        Me.B_Test_AXL_Funcs.Name = "B_Test_AXL_Funcs"
        Me.B_Test_AXL_Funcs.TabIndex = 0
        Me.B_Test_AXL_Funcs.UseVisualStyleBackColor = True
        '
        'B_Generate_Test
        '
        Me.B_Generate_Test.Location = New System.Drawing.Point(170, 12)
        Me.B_Generate_Test.Size = New System.Drawing.Size(150, 30)
        Me.B_Generate_Test.Text = "Test report"
        Me.B_Generate_Test.Name = "B_Generate_Test"
        Me.B_Generate_Test.TabIndex = 1
        Me.B_Generate_Test.UseVisualStyleBackColor = True
        '
        'B_Generate_CUCM_Report
        '
        Me.B_Generate_CUCM_Report.Location = New System.Drawing.Point(12, 48)
        Me.B_Generate_CUCM_Report.Size = New System.Drawing.Size(150, 30)
        Me.B_Generate_CUCM_Report.Text = "Generate report"
        Me.B_Generate_CUCM_Report.Name = "B_Generate_CUCM_Report"
        Me.B_Generate_CUCM_Report.TabIndex = 2
        Me.B_Generate_CUCM_Report.UseVisualStyleBackColor = True
        '
        'B_Generate_Inventory
        '
        Me.B_Generate_Inventory.Location = New System.Drawing.Point(170, 48)
        Me.B_Generate_Inventory.Size = New System.Drawing.Size(150, 30)
        Me.B_Generate_Inventory.Text = "Phone inventory"
        Me.B_Generate_Inventory.Name = "B_Generate_Inventory"
        Me.B_Generate_Inventory.TabIndex = 3
        Me.B_Generate_Inventory.UseVisualStyleBackColor = True
        '
        'B_Cancel
        '
        Me.B_Cancel.Location = New System.Drawing.Point(170, 480)
        Me.B_Cancel.Size = New System.Drawing.Size(150, 28)
        Me.B_Cancel.Text = "Cancel"
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.TabIndex = 4
        Me.B_Cancel.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.SOAP_TxRxBytes)
        Me.GroupBox7.Controls.Add(Me.L_Soap_Stats_TxRxB)
        Me.GroupBox7.Controls.Add(Me.SOAP_TxRxMsgs)
        Me.GroupBox7.Controls.Add(Me.L_Soap_Stats_TxRx)
        Me.GroupBox7.Location = New System.Drawing.Point(340, 6)
        Me.GroupBox7.Size = New System.Drawing.Size(272, 74)
        Me.GroupBox7.Text = "SOAP statistics"
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabIndex = 5
        Me.GroupBox7.TabStop = False
        '
        'L_Soap_Stats_TxRx
        '
        Me.L_Soap_Stats_TxRx.AutoSize = True
        Me.L_Soap_Stats_TxRx.Location = New System.Drawing.Point(10, 22)
        Me.L_Soap_Stats_TxRx.Text = "Messages Tx / Rx:"
        Me.L_Soap_Stats_TxRx.Name = "L_Soap_Stats_TxRx"
        Me.L_Soap_Stats_TxRx.TabIndex = 0
        '
        'SOAP_TxRxMsgs
        '
        Me.SOAP_TxRxMsgs.AutoSize = True
        Me.SOAP_TxRxMsgs.Location = New System.Drawing.Point(130, 22)
        Me.SOAP_TxRxMsgs.Text = "0 / 0"
        Me.SOAP_TxRxMsgs.Name = "SOAP_TxRxMsgs"
        Me.SOAP_TxRxMsgs.TabIndex = 1
        '
        'L_Soap_Stats_TxRxB
        '
        Me.L_Soap_Stats_TxRxB.AutoSize = True
        Me.L_Soap_Stats_TxRxB.Location = New System.Drawing.Point(10, 46)
        Me.L_Soap_Stats_TxRxB.Text = "Bytes Tx / Rx:"
        Me.L_Soap_Stats_TxRxB.Name = "L_Soap_Stats_TxRxB"
        Me.L_Soap_Stats_TxRxB.TabIndex = 2
        '
        'SOAP_TxRxBytes
        '
        Me.SOAP_TxRxBytes.AutoSize = True
        Me.SOAP_TxRxBytes.Location = New System.Drawing.Point(130, 46)
        Me.SOAP_TxRxBytes.Text = "0 / 0"
        Me.SOAP_TxRxBytes.Name = "SOAP_TxRxBytes"
        Me.SOAP_TxRxBytes.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.L_Total)
        Me.GroupBox1.Controls.Add(Me.PB_Total)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 86)
        Me.GroupBox1.Size = New System.Drawing.Size(600, 62)
        Me.GroupBox1.Text = "Total"
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'PB_Total
        '
        Me.PB_Total.Location = New System.Drawing.Point(10, 18)
        Me.PB_Total.Size = New System.Drawing.Size(580, 16)
        Me.PB_Total.Name = "PB_Total"
        Me.PB_Total.TabIndex = 0
        '
        'L_Total
        '
        Me.L_Total.Location = New System.Drawing.Point(10, 38)
        Me.L_Total.Size = New System.Drawing.Size(580, 16)
        Me.L_Total.Text = ""
        Me.L_Total.Name = "L_Total"
        Me.L_Total.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.L_Detail)
        Me.GroupBox2.Controls.Add(Me.PB_Detail)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 152)
        Me.GroupBox2.Size = New System.Drawing.Size(600, 62)
        Me.GroupBox2.Text = "Detail"
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        '
        'PB_Detail
        '
        Me.PB_Detail.Location = New System.Drawing.Point(10, 18)
        Me.PB_Detail.Size = New System.Drawing.Size(580, 16)
        Me.PB_Detail.Name = "PB_Detail"
        Me.PB_Detail.TabIndex = 0
        '
        'L_Detail
        '
        Me.L_Detail.Location = New System.Drawing.Point(10, 38)
        Me.L_Detail.Size = New System.Drawing.Size(580, 16)
        Me.L_Detail.Text = ""
        Me.L_Detail.Name = "L_Detail"
        Me.L_Detail.TabIndex = 1
        '
        'RTB_Logging
        '
        Me.RTB_Logging.Location = New System.Drawing.Point(12, 220)
        Me.RTB_Logging.Size = New System.Drawing.Size(600, 250)
        Me.RTB_Logging.ReadOnly = True
        Me.RTB_Logging.Text = ""
        Me.RTB_Logging.Name = "RTB_Logging"
        Me.RTB_Logging.TabIndex = 8
        '
        'LinkLabel_ViewReport
        '
        Me.LinkLabel_ViewReport.AutoSize = True
        Me.LinkLabel_ViewReport.Enabled = False
        Me.LinkLabel_ViewReport.Location = New System.Drawing.Point(12, 480)
        Me.LinkLabel_ViewReport.Text = "View report"
        Me.LinkLabel_ViewReport.Name = "LinkLabel_ViewReport"
        Me.LinkLabel_ViewReport.TabIndex = 9
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.T_password)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.T_User)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.T_IP)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox4.Size = New System.Drawing.Size(300, 110)
        Me.GroupBox4.Text = "Unified CM server"
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 22)
        Me.Label4.Text = "Server (IPv4)"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 0
        '
        'T_IP
        '
        Me.T_IP.Location = New System.Drawing.Point(110, 19)
        Me.T_IP.Size = New System.Drawing.Size(180, 20)
        Me.T_IP.Name = "T_IP"
        Me.T_IP.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 50)
        Me.Label6.Text = "User"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 2
        '
        'T_User
        '
        Me.T_User.Location = New System.Drawing.Point(110, 47)
        Me.T_User.Size = New System.Drawing.Size(180, 20)
        Me.T_User.Name = "T_User"
        Me.T_User.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 78)
        Me.Label8.Text = "Password"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 4
        '
        'T_password
        '
        Me.T_password.Location = New System.Drawing.Point(110, 75)
        Me.T_password.Size = New System.Drawing.Size(180, 20)
        Me.T_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_password.Name = "T_password"
        Me.T_password.TabIndex = 5
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CB_PI_Sort)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.CB_PI_RegisteredFirst)
        Me.GroupBox8.Controls.Add(Me.CB_PI_ByModel)
        Me.GroupBox8.Location = New System.Drawing.Point(320, 6)
        Me.GroupBox8.Size = New System.Drawing.Size(292, 110)
        Me.GroupBox8.Text = "Phone inventory"
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        '
        'CB_PI_ByModel
        '
        Me.CB_PI_ByModel.AutoSize = True
        Me.CB_PI_ByModel.Location = New System.Drawing.Point(10, 20)
        Me.CB_PI_ByModel.Text = "Sort by model"
        Me.CB_PI_ByModel.Name = "CB_PI_ByModel"
        Me.CB_PI_ByModel.TabIndex = 0
        '
        'CB_PI_RegisteredFirst
        '
        Me.CB_PI_RegisteredFirst.AutoSize = True
        Me.CB_PI_RegisteredFirst.Location = New System.Drawing.Point(10, 44)
        Me.CB_PI_RegisteredFirst.Text = "Registered phones first"
        Me.CB_PI_RegisteredFirst.Name = "CB_PI_RegisteredFirst"
        Me.CB_PI_RegisteredFirst.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 76)
        Me.Label16.Text = "Sort direction"
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 2
        '
        'CB_PI_Sort
        '
        Me.CB_PI_Sort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_PI_Sort.Location = New System.Drawing.Point(110, 73)
        Me.CB_PI_Sort.Size = New System.Drawing.Size(170, 21)
        Me.CB_PI_Sort.Items.AddRange(New Object() {"Ascending", "Descending"})
        Me.CB_PI_Sort.Name = "CB_PI_Sort"
        Me.CB_PI_Sort.TabIndex = 3
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.B_Show_ReportContents)
        Me.GroupBox5.Controls.Add(Me.CB_DeleteTempFiles)
        Me.GroupBox5.Controls.Add(Me.CB_CreateWord)
        Me.GroupBox5.Controls.Add(Me.CB_CreateCHM)
        Me.GroupBox5.Controls.Add(Me.CB_Descriptions)
        Me.GroupBox5.Controls.Add(Me.CB_Report_SIDETOC)
        Me.GroupBox5.Controls.Add(Me.CB_Format)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.CB_Report_CSS)
        Me.GroupBox5.Controls.Add(Me.L_Report_CSS)
        Me.GroupBox5.Controls.Add(Me.B_DirOpen)
        Me.GroupBox5.Controls.Add(Me.B_Dir)
        Me.GroupBox5.Controls.Add(Me.T_OutputPath)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.T_Comment)
        Me.GroupBox5.Controls.Add(Me.L_Comment)
        Me.GroupBox5.Controls.Add(Me.T_Report)
        Me.GroupBox5.Controls.Add(Me.L_ReportFor)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 120)
        Me.GroupBox5.Size = New System.Drawing.Size(600, 236)
        Me.GroupBox5.Text = "Report"
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        '
        'L_ReportFor
        '
        Me.L_ReportFor.AutoSize = True
        Me.L_ReportFor.Location = New System.Drawing.Point(10, 22)
        Me.L_ReportFor.Text = "Report title"
        Me.L_ReportFor.Name = "L_ReportFor"
        Me.L_ReportFor.TabIndex = 0
        '
        'T_Report
        '
        Me.T_Report.Location = New System.Drawing.Point(110, 19)
        Me.T_Report.Size = New System.Drawing.Size(300, 20)
        Me.T_Report.Name = "T_Report"
        Me.T_Report.TabIndex = 1
        '
        'L_Comment
        '
        Me.L_Comment.AutoSize = True
        Me.L_Comment.Location = New System.Drawing.Point(10, 50)
        Me.L_Comment.Text = "Comment"
        Me.L_Comment.Name = "L_Comment"
        Me.L_Comment.TabIndex = 2
        '
        'T_Comment
        '
        Me.T_Comment.Location = New System.Drawing.Point(110, 47)
        Me.T_Comment.Size = New System.Drawing.Size(480, 20)
        Me.T_Comment.Name = "T_Comment"
        Me.T_Comment.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 78)
        Me.Label13.Text = "Output folder"
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 4
        '
        'T_OutputPath
        '
        Me.T_OutputPath.Location = New System.Drawing.Point(110, 75)
        Me.T_OutputPath.Size = New System.Drawing.Size(360, 20)
        Me.T_OutputPath.Name = "T_OutputPath"
        Me.T_OutputPath.TabIndex = 5
        '
        'B_Dir
        '
        Me.B_Dir.Location = New System.Drawing.Point(476, 73)
        Me.B_Dir.Size = New System.Drawing.Size(40, 23)
        Me.B_Dir.Text = "..."
        Me.B_Dir.Name = "B_Dir"
        Me.B_Dir.TabIndex = 6
        Me.B_Dir.UseVisualStyleBackColor = True
        '
        'B_DirOpen
        '
        Me.B_DirOpen.Location = New System.Drawing.Point(522, 73)
        Me.B_DirOpen.Size = New System.Drawing.Size(68, 23)
        Me.B_DirOpen.Text = "Open"
        Me.B_DirOpen.Name = "B_DirOpen"
        Me.B_DirOpen.TabIndex = 7
        Me.B_DirOpen.UseVisualStyleBackColor = True
        '
        'L_Report_CSS
        '
        Me.L_Report_CSS.AutoSize = True
        Me.L_Report_CSS.Location = New System.Drawing.Point(10, 106)
        Me.L_Report_CSS.Text = "Style sheet"
        Me.L_Report_CSS.Name = "L_Report_CSS"
        Me.L_Report_CSS.TabIndex = 8
        '
        'CB_Report_CSS
        '
        Me.CB_Report_CSS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Report_CSS.Location = New System.Drawing.Point(110, 103)
        Me.CB_Report_CSS.Size = New System.Drawing.Size(200, 21)
        Me.CB_Report_CSS.Name = "CB_Report_CSS"
        Me.CB_Report_CSS.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 134)
        Me.Label11.Text = "Format"
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 10
        '
        'CB_Format
        '
        Me.CB_Format.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Format.Location = New System.Drawing.Point(110, 131)
        Me.CB_Format.Size = New System.Drawing.Size(200, 21)
        Me.CB_Format.Items.AddRange(New Object() {"Detailed", "Short"})
        Me.CB_Format.Name = "CB_Format"
        Me.CB_Format.TabIndex = 11
        '
        'CB_Report_SIDETOC
        '
        Me.CB_Report_SIDETOC.AutoSize = True
        Me.CB_Report_SIDETOC.Location = New System.Drawing.Point(330, 105)
        Me.CB_Report_SIDETOC.Text = "Table of contents at the side"
        Me.CB_Report_SIDETOC.Name = "CB_Report_SIDETOC"
        Me.CB_Report_SIDETOC.TabIndex = 12
        '
        'CB_Descriptions
        '
        Me.CB_Descriptions.AutoSize = True
        Me.CB_Descriptions.Location = New System.Drawing.Point(330, 133)
        Me.CB_Descriptions.Text = "Chapter descriptions"
        Me.CB_Descriptions.Name = "CB_Descriptions"
        Me.CB_Descriptions.TabIndex = 13
        '
        'CB_CreateCHM
        '
        Me.CB_CreateCHM.AutoSize = True
        Me.CB_CreateCHM.Location = New System.Drawing.Point(10, 164)
        Me.CB_CreateCHM.Text = "Create CHM file"
        Me.CB_CreateCHM.Name = "CB_CreateCHM"
        Me.CB_CreateCHM.TabIndex = 14
        '
        'CB_CreateWord
        '
        Me.CB_CreateWord.AutoSize = True
        Me.CB_CreateWord.Location = New System.Drawing.Point(200, 164)
        Me.CB_CreateWord.Text = "Create Word document"
        Me.CB_CreateWord.Name = "CB_CreateWord"
        Me.CB_CreateWord.TabIndex = 15
        '
        'CB_DeleteTempFiles
        '
        Me.CB_DeleteTempFiles.AutoSize = True
        Me.CB_DeleteTempFiles.Location = New System.Drawing.Point(400, 164)
        Me.CB_DeleteTempFiles.Text = "Delete temporary files"
        Me.CB_DeleteTempFiles.Name = "CB_DeleteTempFiles"
        Me.CB_DeleteTempFiles.TabIndex = 16
        '
        'B_Show_ReportContents
        '
        Me.B_Show_ReportContents.Location = New System.Drawing.Point(10, 194)
        Me.B_Show_ReportContents.Size = New System.Drawing.Size(160, 28)
        Me.B_Show_ReportContents.Text = "Report content..."
        Me.B_Show_ReportContents.Name = "B_Show_ReportContents"
        Me.B_Show_ReportContents.TabIndex = 17
        Me.B_Show_ReportContents.UseVisualStyleBackColor = True
        '
        'GroupBox_WordVersion
        '
        Me.GroupBox_WordVersion.Controls.Add(Me.L_WordVersion)
        Me.GroupBox_WordVersion.Location = New System.Drawing.Point(12, 360)
        Me.GroupBox_WordVersion.Size = New System.Drawing.Size(600, 50)
        Me.GroupBox_WordVersion.Text = "Word"
        Me.GroupBox_WordVersion.Name = "GroupBox_WordVersion"
        Me.GroupBox_WordVersion.TabIndex = 3
        Me.GroupBox_WordVersion.TabStop = False
        '
        'L_WordVersion
        '
        Me.L_WordVersion.Location = New System.Drawing.Point(10, 22)
        Me.L_WordVersion.Size = New System.Drawing.Size(580, 18)
        Me.L_WordVersion.Text = ""
        Me.L_WordVersion.Name = "L_WordVersion"
        Me.L_WordVersion.TabIndex = 0
        '
        'B_CfgSave
        '
        Me.B_CfgSave.Location = New System.Drawing.Point(420, 420)
        Me.B_CfgSave.Size = New System.Drawing.Size(90, 28)
        Me.B_CfgSave.Text = "Save"
        Me.B_CfgSave.Name = "B_CfgSave"
        Me.B_CfgSave.TabIndex = 4
        Me.B_CfgSave.UseVisualStyleBackColor = True
        '
        'B_CfgCancel
        '
        Me.B_CfgCancel.Location = New System.Drawing.Point(522, 420)
        Me.B_CfgCancel.Size = New System.Drawing.Size(90, 28)
        Me.B_CfgCancel.Text = "Cancel"
        Me.B_CfgCancel.Name = "B_CfgCancel"
        Me.B_CfgCancel.TabIndex = 5
        Me.B_CfgCancel.UseVisualStyleBackColor = True
        '
        'PB_Logo
        '
        Me.PB_Logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_Logo.Image = Global.ReportTool.My.Resources.Resources.logo_116x34
        Me.PB_Logo.Location = New System.Drawing.Point(12, 12)
        Me.PB_Logo.Size = New System.Drawing.Size(116, 34)
        Me.PB_Logo.TabStop = False
        Me.PB_Logo.Name = "PB_Logo"
        Me.PB_Logo.TabIndex = 0
        '
        'LinkLabelReportTool
        '
        Me.LinkLabelReportTool.AutoSize = True
        Me.LinkLabelReportTool.Location = New System.Drawing.Point(140, 12)
        Me.LinkLabelReportTool.Text = "Web site"
        Me.LinkLabelReportTool.Name = "LinkLabelReportTool"
        Me.LinkLabelReportTool.TabIndex = 1
        '
        'L_Version
        '
        Me.L_Version.AutoSize = True
        Me.L_Version.Location = New System.Drawing.Point(140, 34)
        Me.L_Version.Text = ""
        Me.L_Version.Name = "L_Version"
        Me.L_Version.TabIndex = 2
        '
        'LinkLabel_ReleaseNotes
        '
        Me.LinkLabel_ReleaseNotes.AutoSize = True
        Me.LinkLabel_ReleaseNotes.Location = New System.Drawing.Point(12, 60)
        Me.LinkLabel_ReleaseNotes.Text = "Release notes"
        Me.LinkLabel_ReleaseNotes.Name = "LinkLabel_ReleaseNotes"
        Me.LinkLabel_ReleaseNotes.TabIndex = 3
        '
        'LinkLabel_Datasheet
        '
        Me.LinkLabel_Datasheet.AutoSize = True
        Me.LinkLabel_Datasheet.Location = New System.Drawing.Point(150, 60)
        Me.LinkLabel_Datasheet.Text = "Data sheet"
        Me.LinkLabel_Datasheet.Name = "LinkLabel_Datasheet"
        Me.LinkLabel_Datasheet.TabIndex = 4
        '
        'PB_LogoFix
        '
        Me.PB_LogoFix.Location = New System.Drawing.Point(496, 12)
        Me.PB_LogoFix.Size = New System.Drawing.Size(116, 34)
        Me.PB_LogoFix.TabStop = False
        Me.PB_LogoFix.Name = "PB_LogoFix"
        Me.PB_LogoFix.TabIndex = 5
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LinkLabelEULA)
        Me.GroupBox3.Controls.Add(Me.LinkLabelGetLicense)
        Me.GroupBox3.Controls.Add(Me.B_ImportLicense)
        Me.GroupBox3.Controls.Add(Me.T_HID)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.L_License_Register)
        Me.GroupBox3.Controls.Add(Me.L_License)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 90)
        Me.GroupBox3.Size = New System.Drawing.Size(600, 180)
        Me.GroupBox3.Text = "Licence"
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        '
        'L_License
        '
        Me.L_License.Location = New System.Drawing.Point(10, 22)
        Me.L_License.Size = New System.Drawing.Size(580, 18)
        Me.L_License.Text = ""
        Me.L_License.Name = "L_License"
        Me.L_License.TabIndex = 0
        '
        'L_License_Register
        '
        Me.L_License_Register.Location = New System.Drawing.Point(10, 44)
        Me.L_License_Register.Size = New System.Drawing.Size(580, 18)
        Me.L_License_Register.Text = ""
        Me.L_License_Register.Name = "L_License_Register"
        Me.L_License_Register.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 76)
        Me.Label17.Text = "Hardware ID"
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 2
        '
        'T_HID
        '
        Me.T_HID.Location = New System.Drawing.Point(110, 73)
        Me.T_HID.ReadOnly = True
        Me.T_HID.Size = New System.Drawing.Size(300, 20)
        Me.T_HID.Name = "T_HID"
        Me.T_HID.TabIndex = 3
        '
        'B_ImportLicense
        '
        Me.B_ImportLicense.Location = New System.Drawing.Point(10, 106)
        Me.B_ImportLicense.Size = New System.Drawing.Size(160, 28)
        Me.B_ImportLicense.Text = "Import licence file..."
        Me.B_ImportLicense.Name = "B_ImportLicense"
        Me.B_ImportLicense.TabIndex = 4
        Me.B_ImportLicense.UseVisualStyleBackColor = True
        '
        'LinkLabelGetLicense
        '
        Me.LinkLabelGetLicense.AutoSize = True
        Me.LinkLabelGetLicense.Location = New System.Drawing.Point(10, 148)
        Me.LinkLabelGetLicense.Text = "Get a licence"
        Me.LinkLabelGetLicense.Name = "LinkLabelGetLicense"
        Me.LinkLabelGetLicense.TabIndex = 5
        '
        'LinkLabelEULA
        '
        Me.LinkLabelEULA.AutoSize = True
        Me.LinkLabelEULA.Location = New System.Drawing.Point(200, 148)
        Me.LinkLabelEULA.Text = "Licence agreement (EULA)"
        Me.LinkLabelEULA.Name = "LinkLabelEULA"
        Me.LinkLabelEULA.TabIndex = 6
        '
        'TextBox2
        '
        Me.TextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox2.Multiline = True
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Text = "1. Config tab: enter the server address, the AXL user and password, the output folder and the report title, then Save." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Report content: choose the chapters of the report." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Generate tab: test the connection, then generate the report or the phone inventory; the log tells where the files are."
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 533)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "ReportTool"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox_WordVersion.ResumeLayout(False)
        Me.GroupBox_WordVersion.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ReadMe.ResumeLayout(False)
        Me.ReadMe.PerformLayout()
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        Me.Config.ResumeLayout(False)
        Me.Config.PerformLayout()
        Me.Generate.ResumeLayout(False)
        Me.Generate.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Generate As System.Windows.Forms.TabPage
    Friend WithEvents Config As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PB_Detail As System.Windows.Forms.ProgressBar
    Friend WithEvents L_Detail As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PB_Total As System.Windows.Forms.ProgressBar
    Friend WithEvents L_Total As System.Windows.Forms.Label
    Friend WithEvents B_Test_AXL_Funcs As System.Windows.Forms.Button
    Friend WithEvents LB_log As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents T_password As System.Windows.Forms.TextBox
    Friend WithEvents T_User As System.Windows.Forms.TextBox
    Friend WithEvents T_IP As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents B_CfgCancel As System.Windows.Forms.Button
    Friend WithEvents B_CfgSave As System.Windows.Forms.Button
    Friend WithEvents About As System.Windows.Forms.TabPage
    Friend WithEvents B_Generate_CUCM_Report As System.Windows.Forms.Button
    Friend WithEvents ReadMe As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents B_Cancel As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PB_Logo As System.Windows.Forms.PictureBox
    Friend WithEvents L_Comment As System.Windows.Forms.Label
    Friend WithEvents L_ReportFor As System.Windows.Forms.Label
    Friend WithEvents T_Comment As System.Windows.Forms.TextBox
    Friend WithEvents T_Report As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents T_OutputPath As System.Windows.Forms.TextBox
    Friend WithEvents B_Dir As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents T_HID As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents L_License As System.Windows.Forms.Label
    Friend WithEvents L_License_Register As System.Windows.Forms.Label
    Friend WithEvents LinkLabelGetLicense As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelEULA As System.Windows.Forms.LinkLabel
    Friend WithEvents B_ImportLicense As System.Windows.Forms.Button
    Friend WithEvents L_then As System.Windows.Forms.Label
    Friend WithEvents GroupBox_WordVersion As System.Windows.Forms.GroupBox
    Friend WithEvents L_WordVersion As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_Format As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SOAP_TxRxMsgs As System.Windows.Forms.Label
    Friend WithEvents SOAP_TxRxBytes As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents L_Soap_Stats_TxRx As System.Windows.Forms.Label
    Friend WithEvents L_Soap_Stats_TxRxB As System.Windows.Forms.Label
    Friend WithEvents B_Generate_Inventory As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LinkLabelReportTool As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_ReleaseNotes As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_PI_Sort As System.Windows.Forms.ComboBox
    Friend WithEvents CB_PI_ByModel As System.Windows.Forms.CheckBox
    Friend WithEvents CB_PI_RegisteredFirst As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents B_DirOpen As System.Windows.Forms.Button
    Friend WithEvents LinkLabel_Datasheet As System.Windows.Forms.LinkLabel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents L_Version As System.Windows.Forms.Label
    Friend WithEvents PB_LogoFix As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CB_Report_CSS As System.Windows.Forms.ComboBox
    Friend WithEvents L_Report_CSS As System.Windows.Forms.Label
    Friend WithEvents B_Generate_Test As System.Windows.Forms.Button
    Friend WithEvents CB_Report_SIDETOC As System.Windows.Forms.CheckBox
    Friend WithEvents B_Show_ReportContents As System.Windows.Forms.Button
    Friend WithEvents CB_ReportContent As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Descriptions As System.Windows.Forms.CheckBox
    Friend WithEvents CB_CreateCHM As System.Windows.Forms.CheckBox
    Friend WithEvents CB_CreateWord As System.Windows.Forms.CheckBox
    Friend WithEvents CB_DeleteTempFiles As System.Windows.Forms.CheckBox
    Friend WithEvents RTB_Logging As System.Windows.Forms.RichTextBox
    Friend WithEvents LinkLabel_ViewReport As System.Windows.Forms.LinkLabel

End Class
