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
        Me.ofCCFile = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.File = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.tbControl = New System.Windows.Forms.TabControl()
        Me.Command = New System.Windows.Forms.TabPage()
        Me.ascDataFile = New System.Windows.Forms.Label()
        Me.lbDataFile = New System.Windows.Forms.Label()
        Me.SaveGameFileName = New System.Windows.Forms.Label()
        Me.lbSaveGameFile = New System.Windows.Forms.Label()
        Me.rtOperationDescription = New System.Windows.Forms.RichTextBox()
        Me.lbOperationDescription = New System.Windows.Forms.Label()
        Me.Operation = New System.Windows.Forms.Label()
        Me.lbOperation = New System.Windows.Forms.Label()
        Me.CampaignName = New System.Windows.Forms.Label()
        Me.lbCampaignName = New System.Windows.Forms.Label()
        Me.chbWTEI = New System.Windows.Forms.CheckBox()
        Me.lbVersion = New System.Windows.Forms.Label()
        Me.chbTMW = New System.Windows.Forms.CheckBox()
        Me.chbATAVL = New System.Windows.Forms.CheckBox()
        Me.lbTMW = New System.Windows.Forms.Label()
        Me.lbATAVL = New System.Windows.Forms.Label()
        Me.cbBattleTimer = New System.Windows.Forms.ComboBox()
        Me.lbWTEI = New System.Windows.Forms.Label()
        Me.lbWFMGTL = New System.Windows.Forms.Label()
        Me.chbWFMGTL = New System.Windows.Forms.CheckBox()
        Me.lbBattleEnds = New System.Windows.Forms.Label()
        Me.chbAOOAllies = New System.Windows.Forms.CheckBox()
        Me.chbAHFEIAllies = New System.Windows.Forms.CheckBox()
        Me.chbNAOIAllies = New System.Windows.Forms.CheckBox()
        Me.chbASTEAllies = New System.Windows.Forms.CheckBox()
        Me.lbAOO = New System.Windows.Forms.Label()
        Me.lbAHFEI = New System.Windows.Forms.Label()
        Me.lbNAOI = New System.Windows.Forms.Label()
        Me.lbASTE = New System.Windows.Forms.Label()
        Me.chbAOOGermans = New System.Windows.Forms.CheckBox()
        Me.chbAHFEIGermans = New System.Windows.Forms.CheckBox()
        Me.chbNAOIGermans = New System.Windows.Forms.CheckBox()
        Me.chbASTEGermans = New System.Windows.Forms.CheckBox()
        Me.lbRealismSettings = New System.Windows.Forms.Label()
        Me.cbDifficultyAllies = New System.Windows.Forms.ComboBox()
        Me.cbDifficultyGermans = New System.Windows.Forms.ComboBox()
        Me.btAllies = New System.Windows.Forms.Button()
        Me.btGerman = New System.Windows.Forms.Button()
        Me.AlliesAxisPictureBox = New System.Windows.Forms.PictureBox()
        Me.MenuStrip.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.tbControl.SuspendLayout()
        Me.Command.SuspendLayout()
        CType(Me.AlliesAxisPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ofCCFile
        '
        Me.ofCCFile.FileName = "*.*"
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.File})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(910, 24)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'File
        '
        Me.File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileToolStripMenuItem, Me.SaveFileToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.File.Name = "File"
        Me.File.Size = New System.Drawing.Size(37, 20)
        Me.File.Text = "File"
        '
        'OpenFileToolStripMenuItem
        '
        Me.OpenFileToolStripMenuItem.Name = "OpenFileToolStripMenuItem"
        Me.OpenFileToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenFileToolStripMenuItem.Text = "Open File"
        '
        'SaveFileToolStripMenuItem
        '
        Me.SaveFileToolStripMenuItem.Name = "SaveFileToolStripMenuItem"
        Me.SaveFileToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveFileToolStripMenuItem.Text = "Save File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.tbControl)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 24)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(910, 521)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'tbControl
        '
        Me.tbControl.Controls.Add(Me.Command)
        Me.tbControl.Location = New System.Drawing.Point(3, 3)
        Me.tbControl.Name = "tbControl"
        Me.tbControl.SelectedIndex = 0
        Me.tbControl.Size = New System.Drawing.Size(895, 468)
        Me.tbControl.TabIndex = 0
        '
        'Command
        '
        Me.Command.Controls.Add(Me.ascDataFile)
        Me.Command.Controls.Add(Me.lbDataFile)
        Me.Command.Controls.Add(Me.SaveGameFileName)
        Me.Command.Controls.Add(Me.lbSaveGameFile)
        Me.Command.Controls.Add(Me.rtOperationDescription)
        Me.Command.Controls.Add(Me.lbOperationDescription)
        Me.Command.Controls.Add(Me.Operation)
        Me.Command.Controls.Add(Me.lbOperation)
        Me.Command.Controls.Add(Me.CampaignName)
        Me.Command.Controls.Add(Me.lbCampaignName)
        Me.Command.Controls.Add(Me.chbWTEI)
        Me.Command.Controls.Add(Me.lbVersion)
        Me.Command.Controls.Add(Me.chbTMW)
        Me.Command.Controls.Add(Me.chbATAVL)
        Me.Command.Controls.Add(Me.lbTMW)
        Me.Command.Controls.Add(Me.lbATAVL)
        Me.Command.Controls.Add(Me.cbBattleTimer)
        Me.Command.Controls.Add(Me.lbWTEI)
        Me.Command.Controls.Add(Me.lbWFMGTL)
        Me.Command.Controls.Add(Me.chbWFMGTL)
        Me.Command.Controls.Add(Me.lbBattleEnds)
        Me.Command.Controls.Add(Me.chbAOOAllies)
        Me.Command.Controls.Add(Me.chbAHFEIAllies)
        Me.Command.Controls.Add(Me.chbNAOIAllies)
        Me.Command.Controls.Add(Me.chbASTEAllies)
        Me.Command.Controls.Add(Me.lbAOO)
        Me.Command.Controls.Add(Me.lbAHFEI)
        Me.Command.Controls.Add(Me.lbNAOI)
        Me.Command.Controls.Add(Me.lbASTE)
        Me.Command.Controls.Add(Me.chbAOOGermans)
        Me.Command.Controls.Add(Me.chbAHFEIGermans)
        Me.Command.Controls.Add(Me.chbNAOIGermans)
        Me.Command.Controls.Add(Me.chbASTEGermans)
        Me.Command.Controls.Add(Me.lbRealismSettings)
        Me.Command.Controls.Add(Me.cbDifficultyAllies)
        Me.Command.Controls.Add(Me.cbDifficultyGermans)
        Me.Command.Controls.Add(Me.btAllies)
        Me.Command.Controls.Add(Me.btGerman)
        Me.Command.Controls.Add(Me.AlliesAxisPictureBox)
        Me.Command.Location = New System.Drawing.Point(4, 22)
        Me.Command.Name = "Command"
        Me.Command.Padding = New System.Windows.Forms.Padding(3)
        Me.Command.Size = New System.Drawing.Size(887, 442)
        Me.Command.TabIndex = 0
        Me.Command.Text = "Command"
        Me.Command.UseVisualStyleBackColor = True
        '
        'ascDataFile
        '
        Me.ascDataFile.AutoSize = True
        Me.ascDataFile.Location = New System.Drawing.Point(385, 53)
        Me.ascDataFile.Name = "ascDataFile"
        Me.ascDataFile.Size = New System.Drawing.Size(85, 13)
        Me.ascDataFile.TabIndex = 39
        Me.ascDataFile.Text = "TextAscDataFile"
        '
        'lbDataFile
        '
        Me.lbDataFile.AutoSize = True
        Me.lbDataFile.Location = New System.Drawing.Point(288, 53)
        Me.lbDataFile.Name = "lbDataFile"
        Me.lbDataFile.Size = New System.Drawing.Size(55, 13)
        Me.lbDataFile.TabIndex = 38
        Me.lbDataFile.Text = "Data File: "
        '
        'SaveGameFileName
        '
        Me.SaveGameFileName.AutoSize = True
        Me.SaveGameFileName.Location = New System.Drawing.Point(385, 31)
        Me.SaveGameFileName.Name = "SaveGameFileName"
        Me.SaveGameFileName.Size = New System.Drawing.Size(97, 13)
        Me.SaveGameFileName.TabIndex = 37
        Me.SaveGameFileName.Text = "TextSaveGameFile"
        '
        'lbSaveGameFile
        '
        Me.lbSaveGameFile.AutoSize = True
        Me.lbSaveGameFile.Location = New System.Drawing.Point(288, 31)
        Me.lbSaveGameFile.Name = "lbSaveGameFile"
        Me.lbSaveGameFile.Size = New System.Drawing.Size(88, 13)
        Me.lbSaveGameFile.TabIndex = 36
        Me.lbSaveGameFile.Text = "Save Game File: "
        '
        'rtOperationDescription
        '
        Me.rtOperationDescription.BackColor = System.Drawing.SystemColors.Window
        Me.rtOperationDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtOperationDescription.Location = New System.Drawing.Point(388, 125)
        Me.rtOperationDescription.Name = "rtOperationDescription"
        Me.rtOperationDescription.ReadOnly = True
        Me.rtOperationDescription.Size = New System.Drawing.Size(335, 220)
        Me.rtOperationDescription.TabIndex = 35
        Me.rtOperationDescription.Text = ""
        '
        'lbOperationDescription
        '
        Me.lbOperationDescription.AutoSize = True
        Me.lbOperationDescription.Location = New System.Drawing.Point(288, 127)
        Me.lbOperationDescription.Name = "lbOperationDescription"
        Me.lbOperationDescription.Size = New System.Drawing.Size(66, 13)
        Me.lbOperationDescription.TabIndex = 34
        Me.lbOperationDescription.Text = "Description: "
        '
        'Operation
        '
        Me.Operation.AutoSize = True
        Me.Operation.Location = New System.Drawing.Point(385, 96)
        Me.Operation.Name = "Operation"
        Me.Operation.Size = New System.Drawing.Size(74, 13)
        Me.Operation.TabIndex = 33
        Me.Operation.Text = "TextOperation"
        '
        'lbOperation
        '
        Me.lbOperation.AutoSize = True
        Me.lbOperation.Location = New System.Drawing.Point(288, 96)
        Me.lbOperation.Name = "lbOperation"
        Me.lbOperation.Size = New System.Drawing.Size(59, 13)
        Me.lbOperation.TabIndex = 32
        Me.lbOperation.Text = "Operation: "
        '
        'CampaignName
        '
        Me.CampaignName.AutoSize = True
        Me.CampaignName.Location = New System.Drawing.Point(385, 75)
        Me.CampaignName.Name = "CampaignName"
        Me.CampaignName.Size = New System.Drawing.Size(103, 13)
        Me.CampaignName.TabIndex = 31
        Me.CampaignName.Text = "TextCampaignName"
        '
        'lbCampaignName
        '
        Me.lbCampaignName.AutoSize = True
        Me.lbCampaignName.Location = New System.Drawing.Point(288, 75)
        Me.lbCampaignName.Name = "lbCampaignName"
        Me.lbCampaignName.Size = New System.Drawing.Size(91, 13)
        Me.lbCampaignName.TabIndex = 30
        Me.lbCampaignName.Text = "Campaign Name: "
        '
        'chbWTEI
        '
        Me.chbWTEI.AutoSize = True
        Me.chbWTEI.Location = New System.Drawing.Point(9, 366)
        Me.chbWTEI.Name = "chbWTEI"
        Me.chbWTEI.Size = New System.Drawing.Size(15, 14)
        Me.chbWTEI.TabIndex = 29
        Me.chbWTEI.UseVisualStyleBackColor = True
        '
        'lbVersion
        '
        Me.lbVersion.AutoSize = True
        Me.lbVersion.Location = New System.Drawing.Point(288, 9)
        Me.lbVersion.Name = "lbVersion"
        Me.lbVersion.Size = New System.Drawing.Size(107, 13)
        Me.lbVersion.TabIndex = 1
        Me.lbVersion.Text = "Version 0.0.0.3 alpha"
        '
        'chbTMW
        '
        Me.chbTMW.AutoSize = True
        Me.chbTMW.Location = New System.Drawing.Point(9, 416)
        Me.chbTMW.Name = "chbTMW"
        Me.chbTMW.Size = New System.Drawing.Size(15, 14)
        Me.chbTMW.TabIndex = 26
        Me.chbTMW.UseVisualStyleBackColor = True
        '
        'chbATAVL
        '
        Me.chbATAVL.AutoSize = True
        Me.chbATAVL.Location = New System.Drawing.Point(9, 392)
        Me.chbATAVL.Name = "chbATAVL"
        Me.chbATAVL.Size = New System.Drawing.Size(15, 14)
        Me.chbATAVL.TabIndex = 25
        Me.chbATAVL.UseVisualStyleBackColor = True
        '
        'lbTMW
        '
        Me.lbTMW.AutoSize = True
        Me.lbTMW.Location = New System.Drawing.Point(51, 417)
        Me.lbTMW.Name = "lbTMW"
        Me.lbTMW.Size = New System.Drawing.Size(134, 13)
        Me.lbTMW.TabIndex = 24
        Me.lbTMW.Text = "TWO-MINUTE WARNING"
        '
        'lbATAVL
        '
        Me.lbATAVL.AutoSize = True
        Me.lbATAVL.Location = New System.Drawing.Point(51, 393)
        Me.lbATAVL.Name = "lbATAVL"
        Me.lbATAVL.Size = New System.Drawing.Size(224, 13)
        Me.lbATAVL.TabIndex = 23
        Me.lbATAVL.Text = "AFTER TAKING  ALL VICTORY LOCATIONS"
        '
        'cbBattleTimer
        '
        Me.cbBattleTimer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbBattleTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbBattleTimer.FormattingEnabled = True
        Me.cbBattleTimer.Location = New System.Drawing.Point(184, 363)
        Me.cbBattleTimer.Name = "cbBattleTimer"
        Me.cbBattleTimer.Size = New System.Drawing.Size(88, 21)
        Me.cbBattleTimer.TabIndex = 22
        '
        'lbWTEI
        '
        Me.lbWTEI.AutoSize = True
        Me.lbWTEI.Location = New System.Drawing.Point(51, 366)
        Me.lbWTEI.Name = "lbWTEI"
        Me.lbWTEI.Size = New System.Drawing.Size(136, 13)
        Me.lbWTEI.TabIndex = 21
        Me.lbWTEI.Text = "WHEN TIME EXPIRES IN "
        '
        'lbWFMGTL
        '
        Me.lbWFMGTL.AutoSize = True
        Me.lbWFMGTL.Location = New System.Drawing.Point(51, 344)
        Me.lbWFMGTL.Name = "lbWFMGTL"
        Me.lbWFMGTL.Size = New System.Drawing.Size(207, 13)
        Me.lbWFMGTL.TabIndex = 20
        Me.lbWFMGTL.Text = "WHEN FORCE MORAL GETS TOO LOW"
        '
        'chbWFMGTL
        '
        Me.chbWFMGTL.AutoSize = True
        Me.chbWFMGTL.Location = New System.Drawing.Point(9, 344)
        Me.chbWFMGTL.Name = "chbWFMGTL"
        Me.chbWFMGTL.Size = New System.Drawing.Size(15, 14)
        Me.chbWFMGTL.TabIndex = 19
        Me.chbWFMGTL.UseVisualStyleBackColor = True
        '
        'lbBattleEnds
        '
        Me.lbBattleEnds.AutoSize = True
        Me.lbBattleEnds.Location = New System.Drawing.Point(6, 315)
        Me.lbBattleEnds.Name = "lbBattleEnds"
        Me.lbBattleEnds.Size = New System.Drawing.Size(73, 13)
        Me.lbBattleEnds.TabIndex = 18
        Me.lbBattleEnds.Text = "Battle Ends ..."
        '
        'chbAOOAllies
        '
        Me.chbAOOAllies.AutoSize = True
        Me.chbAOOAllies.Location = New System.Drawing.Point(257, 289)
        Me.chbAOOAllies.Name = "chbAOOAllies"
        Me.chbAOOAllies.Size = New System.Drawing.Size(15, 14)
        Me.chbAOOAllies.TabIndex = 17
        Me.chbAOOAllies.UseVisualStyleBackColor = True
        '
        'chbAHFEIAllies
        '
        Me.chbAHFEIAllies.AutoSize = True
        Me.chbAHFEIAllies.Location = New System.Drawing.Point(257, 264)
        Me.chbAHFEIAllies.Name = "chbAHFEIAllies"
        Me.chbAHFEIAllies.Size = New System.Drawing.Size(15, 14)
        Me.chbAHFEIAllies.TabIndex = 16
        Me.chbAHFEIAllies.UseVisualStyleBackColor = True
        '
        'chbNAOIAllies
        '
        Me.chbNAOIAllies.AutoSize = True
        Me.chbNAOIAllies.Location = New System.Drawing.Point(257, 239)
        Me.chbNAOIAllies.Name = "chbNAOIAllies"
        Me.chbNAOIAllies.Size = New System.Drawing.Size(15, 14)
        Me.chbNAOIAllies.TabIndex = 15
        Me.chbNAOIAllies.UseVisualStyleBackColor = True
        '
        'chbASTEAllies
        '
        Me.chbASTEAllies.AutoSize = True
        Me.chbASTEAllies.Location = New System.Drawing.Point(257, 215)
        Me.chbASTEAllies.Name = "chbASTEAllies"
        Me.chbASTEAllies.Size = New System.Drawing.Size(15, 14)
        Me.chbASTEAllies.TabIndex = 14
        Me.chbASTEAllies.UseVisualStyleBackColor = True
        '
        'lbAOO
        '
        Me.lbAOO.AutoSize = True
        Me.lbAOO.Location = New System.Drawing.Point(79, 289)
        Me.lbAOO.Name = "lbAOO"
        Me.lbAOO.Size = New System.Drawing.Size(133, 13)
        Me.lbAOO.TabIndex = 13
        Me.lbAOO.Text = "ALWAYS OBEY ORDERS"
        '
        'lbAHFEI
        '
        Me.lbAHFEI.AutoSize = True
        Me.lbAHFEI.Location = New System.Drawing.Point(48, 264)
        Me.lbAHFEI.Name = "lbAHFEI"
        Me.lbAHFEI.Size = New System.Drawing.Size(182, 13)
        Me.lbAHFEI.TabIndex = 12
        Me.lbAHFEI.Text = "ALWAYS HAVE FULL ENEMY INFO"
        '
        'lbNAOI
        '
        Me.lbNAOI.AutoSize = True
        Me.lbNAOI.Location = New System.Drawing.Point(67, 239)
        Me.lbNAOI.Name = "lbNAOI"
        Me.lbNAOI.Size = New System.Drawing.Size(145, 13)
        Me.lbNAOI.TabIndex = 11
        Me.lbNAOI.Text = "NEVER ACT ON INITIATIVE"
        '
        'lbASTE
        '
        Me.lbASTE.AutoSize = True
        Me.lbASTE.Location = New System.Drawing.Point(64, 216)
        Me.lbASTE.Name = "lbASTE"
        Me.lbASTE.Size = New System.Drawing.Size(148, 13)
        Me.lbASTE.TabIndex = 10
        Me.lbASTE.Text = "ALLWAYS SEE THE ENEMY"
        '
        'chbAOOGermans
        '
        Me.chbAOOGermans.AutoSize = True
        Me.chbAOOGermans.Location = New System.Drawing.Point(9, 289)
        Me.chbAOOGermans.Name = "chbAOOGermans"
        Me.chbAOOGermans.Size = New System.Drawing.Size(15, 14)
        Me.chbAOOGermans.TabIndex = 9
        Me.chbAOOGermans.UseVisualStyleBackColor = True
        '
        'chbAHFEIGermans
        '
        Me.chbAHFEIGermans.AutoSize = True
        Me.chbAHFEIGermans.Location = New System.Drawing.Point(9, 264)
        Me.chbAHFEIGermans.Name = "chbAHFEIGermans"
        Me.chbAHFEIGermans.Size = New System.Drawing.Size(15, 14)
        Me.chbAHFEIGermans.TabIndex = 8
        Me.chbAHFEIGermans.UseVisualStyleBackColor = True
        '
        'chbNAOIGermans
        '
        Me.chbNAOIGermans.AutoSize = True
        Me.chbNAOIGermans.Location = New System.Drawing.Point(9, 239)
        Me.chbNAOIGermans.Name = "chbNAOIGermans"
        Me.chbNAOIGermans.Size = New System.Drawing.Size(15, 14)
        Me.chbNAOIGermans.TabIndex = 7
        Me.chbNAOIGermans.UseVisualStyleBackColor = True
        '
        'chbASTEGermans
        '
        Me.chbASTEGermans.AutoSize = True
        Me.chbASTEGermans.Location = New System.Drawing.Point(9, 215)
        Me.chbASTEGermans.Name = "chbASTEGermans"
        Me.chbASTEGermans.Size = New System.Drawing.Size(15, 14)
        Me.chbASTEGermans.TabIndex = 6
        Me.chbASTEGermans.UseVisualStyleBackColor = True
        '
        'lbRealismSettings
        '
        Me.lbRealismSettings.AutoSize = True
        Me.lbRealismSettings.Location = New System.Drawing.Point(99, 192)
        Me.lbRealismSettings.Name = "lbRealismSettings"
        Me.lbRealismSettings.Size = New System.Drawing.Size(85, 13)
        Me.lbRealismSettings.TabIndex = 5
        Me.lbRealismSettings.Text = "Realism Settings"
        '
        'cbDifficultyAllies
        '
        Me.cbDifficultyAllies.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDifficultyAllies.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbDifficultyAllies.FormattingEnabled = True
        Me.cbDifficultyAllies.Location = New System.Drawing.Point(141, 157)
        Me.cbDifficultyAllies.Name = "cbDifficultyAllies"
        Me.cbDifficultyAllies.Size = New System.Drawing.Size(131, 21)
        Me.cbDifficultyAllies.TabIndex = 4
        '
        'cbDifficultyGermans
        '
        Me.cbDifficultyGermans.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDifficultyGermans.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cbDifficultyGermans.FormattingEnabled = True
        Me.cbDifficultyGermans.Location = New System.Drawing.Point(9, 157)
        Me.cbDifficultyGermans.Name = "cbDifficultyGermans"
        Me.cbDifficultyGermans.Size = New System.Drawing.Size(126, 21)
        Me.cbDifficultyGermans.TabIndex = 3
        '
        'btAllies
        '
        Me.btAllies.Location = New System.Drawing.Point(141, 85)
        Me.btAllies.Name = "btAllies"
        Me.btAllies.Size = New System.Drawing.Size(131, 35)
        Me.btAllies.TabIndex = 2
        Me.btAllies.Text = "Play As The Allies"
        Me.btAllies.UseVisualStyleBackColor = True
        '
        'btGerman
        '
        Me.btGerman.Location = New System.Drawing.Point(9, 85)
        Me.btGerman.Name = "btGerman"
        Me.btGerman.Size = New System.Drawing.Size(126, 35)
        Me.btGerman.TabIndex = 1
        Me.btGerman.Text = "Play As The Germans"
        Me.btGerman.UseVisualStyleBackColor = True
        '
        'AlliesAxisPictureBox
        '
        Me.AlliesAxisPictureBox.Location = New System.Drawing.Point(9, 9)
        Me.AlliesAxisPictureBox.Name = "AlliesAxisPictureBox"
        Me.AlliesAxisPictureBox.Size = New System.Drawing.Size(263, 70)
        Me.AlliesAxisPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AlliesAxisPictureBox.TabIndex = 0
        Me.AlliesAxisPictureBox.TabStop = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 545)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.MenuStrip)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MainForm"
        Me.Text = "Close Combat Save Game Editor"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.tbControl.ResumeLayout(False)
        Me.Command.ResumeLayout(False)
        Me.Command.PerformLayout()
        CType(Me.AlliesAxisPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ofCCFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tbControl As System.Windows.Forms.TabControl
    Friend WithEvents Command As System.Windows.Forms.TabPage
    Friend WithEvents chbAOOAllies As System.Windows.Forms.CheckBox
    Friend WithEvents chbAHFEIAllies As System.Windows.Forms.CheckBox
    Friend WithEvents chbNAOIAllies As System.Windows.Forms.CheckBox
    Friend WithEvents chbASTEAllies As System.Windows.Forms.CheckBox
    Friend WithEvents lbAOO As System.Windows.Forms.Label
    Friend WithEvents lbAHFEI As System.Windows.Forms.Label
    Friend WithEvents lbNAOI As System.Windows.Forms.Label
    Friend WithEvents lbASTE As System.Windows.Forms.Label
    Friend WithEvents chbAOOGermans As System.Windows.Forms.CheckBox
    Friend WithEvents chbAHFEIGermans As System.Windows.Forms.CheckBox
    Friend WithEvents chbNAOIGermans As System.Windows.Forms.CheckBox
    Friend WithEvents chbASTEGermans As System.Windows.Forms.CheckBox
    Friend WithEvents lbRealismSettings As System.Windows.Forms.Label
    Friend WithEvents cbDifficultyAllies As System.Windows.Forms.ComboBox
    Friend WithEvents cbDifficultyGermans As System.Windows.Forms.ComboBox
    Friend WithEvents btAllies As System.Windows.Forms.Button
    Friend WithEvents btGerman As System.Windows.Forms.Button
    Friend WithEvents AlliesAxisPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents chbTMW As System.Windows.Forms.CheckBox
    Friend WithEvents chbATAVL As System.Windows.Forms.CheckBox
    Friend WithEvents lbTMW As System.Windows.Forms.Label
    Friend WithEvents lbATAVL As System.Windows.Forms.Label
    Friend WithEvents cbBattleTimer As System.Windows.Forms.ComboBox
    Friend WithEvents lbWTEI As System.Windows.Forms.Label
    Friend WithEvents lbWFMGTL As System.Windows.Forms.Label
    Friend WithEvents chbWFMGTL As System.Windows.Forms.CheckBox
    Friend WithEvents lbBattleEnds As System.Windows.Forms.Label
    Friend WithEvents chbWTEI As System.Windows.Forms.CheckBox
    Friend WithEvents lbVersion As System.Windows.Forms.Label
    Friend WithEvents CampaignName As System.Windows.Forms.Label
    Friend WithEvents lbCampaignName As System.Windows.Forms.Label
    Friend WithEvents Operation As System.Windows.Forms.Label
    Friend WithEvents lbOperation As System.Windows.Forms.Label
    Friend WithEvents rtOperationDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents lbOperationDescription As System.Windows.Forms.Label
    Friend WithEvents SaveGameFileName As System.Windows.Forms.Label
    Friend WithEvents lbSaveGameFile As System.Windows.Forms.Label
    Friend WithEvents ascDataFile As System.Windows.Forms.Label
    Friend WithEvents lbDataFile As System.Windows.Forms.Label

End Class
