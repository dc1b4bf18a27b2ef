<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReportContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReportContent))
        Me.GB_ReportContent = New System.Windows.Forms.GroupBox()
        Me.B_CheckAll = New System.Windows.Forms.Button()
        Me.B_ExpandAll = New System.Windows.Forms.Button()
        Me.GB_Settings = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TV_Content = New System.Windows.Forms.TreeView()
        Me.L_ClickToEdit = New System.Windows.Forms.Label()
        Me.L_Setting1 = New System.Windows.Forms.Label()
        Me.T_Template = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.B_ReportContent_SaveClose = New System.Windows.Forms.Button()
        Me.B_ReportContent_Cancel = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GB_ReportContent.SuspendLayout()
        Me.GB_Settings.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_ReportContent
        '
        Me.GB_ReportContent.Controls.Add(Me.B_CheckAll)
        Me.GB_ReportContent.Controls.Add(Me.B_ExpandAll)
        Me.GB_ReportContent.Controls.Add(Me.GB_Settings)
        Me.GB_ReportContent.Controls.Add(Me.TV_Content)
        Me.GB_ReportContent.Location = New System.Drawing.Point(12, 12)
        Me.GB_ReportContent.Name = "GB_ReportContent"
        Me.GB_ReportContent.Size = New System.Drawing.Size(465, 362)
        Me.GB_ReportContent.TabIndex = 0
        Me.GB_ReportContent.TabStop = False
        Me.GB_ReportContent.Text = "Bericht erstellen (== Werte eintragen)"
        '
        'B_CheckAll
        '
        Me.B_CheckAll.Location = New System.Drawing.Point(130, 323)
        Me.B_CheckAll.Name = "B_CheckAll"
        Me.B_CheckAll.Size = New System.Drawing.Size(106, 33)
        Me.B_CheckAll.TabIndex = 10
        Me.B_CheckAll.Text = "Check all"
        Me.B_CheckAll.UseVisualStyleBackColor = True
        '
        'B_ExpandAll
        '
        Me.B_ExpandAll.Location = New System.Drawing.Point(18, 323)
        Me.B_ExpandAll.Name = "B_ExpandAll"
        Me.B_ExpandAll.Size = New System.Drawing.Size(106, 33)
        Me.B_ExpandAll.TabIndex = 9
        Me.B_ExpandAll.Text = "Collapse"
        Me.B_ExpandAll.UseVisualStyleBackColor = True
        '
        'GB_Settings
        '
        Me.GB_Settings.Controls.Add(Me.ComboBox1)
        Me.GB_Settings.Controls.Add(Me.TextBox1)
        Me.GB_Settings.Location = New System.Drawing.Point(18, 19)
        Me.GB_Settings.Name = "GB_Settings"
        Me.GB_Settings.Size = New System.Drawing.Size(187, 274)
        Me.GB_Settings.TabIndex = 7
        Me.GB_Settings.TabStop = False
        Me.GB_Settings.Text = "Einstellungen"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Option1", "Option2"})
        Me.ComboBox1.Location = New System.Drawing.Point(18, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(162, 21)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Text = "Alles"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(18, 216)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(162, 49)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "Description, information ..."
        '
        'TV_Content
        '
        Me.TV_Content.CheckBoxes = True
        Me.TV_Content.Location = New System.Drawing.Point(261, 28)
        Me.TV_Content.Name = "TV_Content"
        Me.TV_Content.PathSeparator = ";"
        Me.TV_Content.Size = New System.Drawing.Size(187, 328)
        Me.TV_Content.TabIndex = 8
        '
        'L_ClickToEdit
        '
        Me.L_ClickToEdit.AutoSize = True
        Me.L_ClickToEdit.Location = New System.Drawing.Point(23, 382)
        Me.L_ClickToEdit.Name = "L_ClickToEdit"
        Me.L_ClickToEdit.Size = New System.Drawing.Size(231, 13)
        Me.L_ClickToEdit.TabIndex = 3
        Me.L_ClickToEdit.Text = "Click inside of a entry in the tree to edit/see values."
        '
        'L_Setting1
        '
        Me.L_Setting1.AutoSize = True
        Me.L_Setting1.Location = New System.Drawing.Point(300, 387)
        Me.L_Setting1.Name = "L_Setting1"
        Me.L_Setting1.Size = New System.Drawing.Size(74, 13)
        Me.L_Setting1.TabIndex = 4
        Me.L_Setting1.Text = "Setting to be"
        '
        'T_Template
        '
        Me.T_Template.Location = New System.Drawing.Point(12, 403)
        Me.T_Template.Multiline = True
        Me.T_Template.Name = "T_Template"
        Me.T_Template.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.T_Template.Size = New System.Drawing.Size(388, 120)
        Me.T_Template.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 387)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Template Editor AXL"
        '
        'B_ReportContent_SaveClose
        '
        Me.B_ReportContent_SaveClose.Location = New System.Drawing.Point(343, 528)
        Me.B_ReportContent_SaveClose.Name = "B_ReportContent_SaveClose"
        Me.B_ReportContent_SaveClose.Size = New System.Drawing.Size(126, 33)
        Me.B_ReportContent_SaveClose.TabIndex = 6
        Me.B_ReportContent_SaveClose.Text = "Save and Close"
        Me.B_ReportContent_SaveClose.UseVisualStyleBackColor = True
        '
        'B_ReportContent_Cancel
        '
        Me.B_ReportContent_Cancel.Location = New System.Drawing.Point(343, 561)
        Me.B_ReportContent_Cancel.Name = "B_ReportContent_Cancel"
        Me.B_ReportContent_Cancel.Size = New System.Drawing.Size(126, 26)
        Me.B_ReportContent_Cancel.TabIndex = 5
        Me.B_ReportContent_Cancel.Text = "Close Without Saving"
        Me.B_ReportContent_Cancel.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 566)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(106, 33)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Apply"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(338, 344)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 33)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Apply"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "nav_up.png")
        Me.ImageList1.Images.SetKeyName(1, "nav_down.png")
        '
        'FormReportContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 606)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.T_Template)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.L_Setting1)
        Me.Controls.Add(Me.L_ClickToEdit)
        Me.Controls.Add(Me.B_ReportContent_Cancel)
        Me.Controls.Add(Me.B_ReportContent_SaveClose)
        Me.Controls.Add(Me.GB_ReportContent)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormReportContent"
        Me.Text = "Report-Content"
        Me.GB_ReportContent.ResumeLayout(False)
        Me.GB_Settings.ResumeLayout(False)
        Me.GB_Settings.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GB_ReportContent As System.Windows.Forms.GroupBox
    Friend WithEvents B_CheckAll As System.Windows.Forms.Button
    Friend WithEvents B_ExpandAll As System.Windows.Forms.Button
    Friend WithEvents GB_Settings As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TV_Content As System.Windows.Forms.TreeView
    Friend WithEvents L_ClickToEdit As System.Windows.Forms.Label
    Friend WithEvents L_Setting1 As System.Windows.Forms.Label
    Friend WithEvents T_Template As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents B_ReportContent_SaveClose As System.Windows.Forms.Button
    Friend WithEvents B_ReportContent_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
