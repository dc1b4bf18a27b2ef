<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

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
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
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

End Class
