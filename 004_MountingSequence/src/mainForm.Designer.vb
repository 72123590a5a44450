<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PCBScanningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckRequestsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartsPreparationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerialOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartNumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryLogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryEnterpriseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerialOnlyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartnumberToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryLogsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KittingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KittingListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IssuanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IssuanceMobileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SPThawingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetInventoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReworkIssuanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MachineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileUploadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThresholdMaintenanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DIDHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllRegisteredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PartsStockInquiryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsFirst = New System.Windows.Forms.ToolStripButton()
        Me.tsPrevious = New System.Windows.Forms.ToolStripButton()
        Me.tsNext = New System.Windows.Forms.ToolStripButton()
        Me.tsLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsFind = New System.Windows.Forms.ToolStripButton()
        Me.tsClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsPreview = New System.Windows.Forms.ToolStripButton()
        Me.tsPrint = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.comtxt = New System.Windows.Forms.TextBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TransactionsToolStripMenuItem, Me.MaintenanceToolStripMenuItem, Me.AdministrationToolStripMenuItem, Me.DIDHistoryToolStripMenuItem, Me.AllRegisteredToolStripMenuItem, Me.PartsStockInquiryToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(670, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TransactionsToolStripMenuItem
        '
        Me.TransactionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MountingToolStripMenuItem, Me.PCBScanningToolStripMenuItem, Me.CheckRequestsToolStripMenuItem, Me.PartsPreparationToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.TransactionsToolStripMenuItem.Name = "TransactionsToolStripMenuItem"
        Me.TransactionsToolStripMenuItem.Size = New System.Drawing.Size(87, 20)
        Me.TransactionsToolStripMenuItem.Text = "Transactions"
        '
        'MountingToolStripMenuItem
        '
        Me.MountingToolStripMenuItem.Name = "MountingToolStripMenuItem"
        Me.MountingToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.MountingToolStripMenuItem.Text = "Mounting"
        '
        'PCBScanningToolStripMenuItem
        '
        Me.PCBScanningToolStripMenuItem.Name = "PCBScanningToolStripMenuItem"
        Me.PCBScanningToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.PCBScanningToolStripMenuItem.Text = "PCB Scanning"
        '
        'CheckRequestsToolStripMenuItem
        '
        Me.CheckRequestsToolStripMenuItem.Name = "CheckRequestsToolStripMenuItem"
        Me.CheckRequestsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CheckRequestsToolStripMenuItem.Text = "Check Requests"
        '
        'PartsPreparationToolStripMenuItem
        '
        Me.PartsPreparationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReceiveToolStripMenuItem, Me.ReturnToolStripMenuItem, Me.InventoryToolStripMenuItem, Me.InventoryEnterpriseToolStripMenuItem, Me.KittingToolStripMenuItem, Me.KittingListToolStripMenuItem, Me.IssuanceToolStripMenuItem, Me.IssuanceMobileToolStripMenuItem, Me.SPThawingToolStripMenuItem, Me.ResetInventoryToolStripMenuItem, Me.ReworkIssuanceToolStripMenuItem})
        Me.PartsPreparationToolStripMenuItem.Name = "PartsPreparationToolStripMenuItem"
        Me.PartsPreparationToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.PartsPreparationToolStripMenuItem.Text = "Parts Preparation"
        '
        'ReceiveToolStripMenuItem
        '
        Me.ReceiveToolStripMenuItem.Name = "ReceiveToolStripMenuItem"
        Me.ReceiveToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ReceiveToolStripMenuItem.Text = "Receive"
        '
        'ReturnToolStripMenuItem
        '
        Me.ReturnToolStripMenuItem.Name = "ReturnToolStripMenuItem"
        Me.ReturnToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ReturnToolStripMenuItem.Text = "Return"
        '
        'InventoryToolStripMenuItem
        '
        Me.InventoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SerialOnlyToolStripMenuItem, Me.PartNumberToolStripMenuItem, Me.InventoryLogsToolStripMenuItem})
        Me.InventoryToolStripMenuItem.Name = "InventoryToolStripMenuItem"
        Me.InventoryToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.InventoryToolStripMenuItem.Text = "Inventory Mobile"
        '
        'SerialOnlyToolStripMenuItem
        '
        Me.SerialOnlyToolStripMenuItem.Name = "SerialOnlyToolStripMenuItem"
        Me.SerialOnlyToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SerialOnlyToolStripMenuItem.Text = "Serial Only"
        '
        'PartNumberToolStripMenuItem
        '
        Me.PartNumberToolStripMenuItem.Name = "PartNumberToolStripMenuItem"
        Me.PartNumberToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.PartNumberToolStripMenuItem.Text = "Part Number"
        '
        'InventoryLogsToolStripMenuItem
        '
        Me.InventoryLogsToolStripMenuItem.Name = "InventoryLogsToolStripMenuItem"
        Me.InventoryLogsToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.InventoryLogsToolStripMenuItem.Text = "Inventory Logs"
        '
        'InventoryEnterpriseToolStripMenuItem
        '
        Me.InventoryEnterpriseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SerialOnlyToolStripMenuItem1, Me.PartnumberToolStripMenuItem1, Me.InventoryLogsToolStripMenuItem1})
        Me.InventoryEnterpriseToolStripMenuItem.Name = "InventoryEnterpriseToolStripMenuItem"
        Me.InventoryEnterpriseToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.InventoryEnterpriseToolStripMenuItem.Text = "Inventory Enterprise"
        '
        'SerialOnlyToolStripMenuItem1
        '
        Me.SerialOnlyToolStripMenuItem1.Name = "SerialOnlyToolStripMenuItem1"
        Me.SerialOnlyToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.SerialOnlyToolStripMenuItem1.Text = "Serial Only"
        '
        'PartnumberToolStripMenuItem1
        '
        Me.PartnumberToolStripMenuItem1.Name = "PartnumberToolStripMenuItem1"
        Me.PartnumberToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.PartnumberToolStripMenuItem1.Text = "Part Number"
        '
        'InventoryLogsToolStripMenuItem1
        '
        Me.InventoryLogsToolStripMenuItem1.Name = "InventoryLogsToolStripMenuItem1"
        Me.InventoryLogsToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.InventoryLogsToolStripMenuItem1.Text = "Inventory Logs"
        '
        'KittingToolStripMenuItem
        '
        Me.KittingToolStripMenuItem.Name = "KittingToolStripMenuItem"
        Me.KittingToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.KittingToolStripMenuItem.Text = "Kitting"
        '
        'KittingListToolStripMenuItem
        '
        Me.KittingListToolStripMenuItem.Name = "KittingListToolStripMenuItem"
        Me.KittingListToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.KittingListToolStripMenuItem.Text = "Kitting List"
        '
        'IssuanceToolStripMenuItem
        '
        Me.IssuanceToolStripMenuItem.Name = "IssuanceToolStripMenuItem"
        Me.IssuanceToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.IssuanceToolStripMenuItem.Text = "Issuance"
        '
        'IssuanceMobileToolStripMenuItem
        '
        Me.IssuanceMobileToolStripMenuItem.Name = "IssuanceMobileToolStripMenuItem"
        Me.IssuanceMobileToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.IssuanceMobileToolStripMenuItem.Text = "Issuance (Mobile)"
        '
        'SPThawingToolStripMenuItem
        '
        Me.SPThawingToolStripMenuItem.Name = "SPThawingToolStripMenuItem"
        Me.SPThawingToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.SPThawingToolStripMenuItem.Text = "SP Thawing"
        '
        'ResetInventoryToolStripMenuItem
        '
        Me.ResetInventoryToolStripMenuItem.Name = "ResetInventoryToolStripMenuItem"
        Me.ResetInventoryToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ResetInventoryToolStripMenuItem.Text = "Reset Inventory"
        '
        'ReworkIssuanceToolStripMenuItem
        '
        Me.ReworkIssuanceToolStripMenuItem.Name = "ReworkIssuanceToolStripMenuItem"
        Me.ReworkIssuanceToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ReworkIssuanceToolStripMenuItem.Text = "Rework Issuance"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'MaintenanceToolStripMenuItem
        '
        Me.MaintenanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MachineToolStripMenuItem, Me.FileUploadToolStripMenuItem, Me.ThresholdMaintenanceToolStripMenuItem})
        Me.MaintenanceToolStripMenuItem.Name = "MaintenanceToolStripMenuItem"
        Me.MaintenanceToolStripMenuItem.Size = New System.Drawing.Size(91, 20)
        Me.MaintenanceToolStripMenuItem.Text = "Maintenance"
        '
        'MachineToolStripMenuItem
        '
        Me.MachineToolStripMenuItem.Name = "MachineToolStripMenuItem"
        Me.MachineToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.MachineToolStripMenuItem.Text = "Machine"
        '
        'FileUploadToolStripMenuItem
        '
        Me.FileUploadToolStripMenuItem.Name = "FileUploadToolStripMenuItem"
        Me.FileUploadToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.FileUploadToolStripMenuItem.Text = "Mounting Sequence"
        '
        'ThresholdMaintenanceToolStripMenuItem
        '
        Me.ThresholdMaintenanceToolStripMenuItem.Name = "ThresholdMaintenanceToolStripMenuItem"
        Me.ThresholdMaintenanceToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ThresholdMaintenanceToolStripMenuItem.Text = "Threshold Maintenance"
        '
        'AdministrationToolStripMenuItem
        '
        Me.AdministrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsersToolStripMenuItem, Me.PartNumbersToolStripMenuItem})
        Me.AdministrationToolStripMenuItem.Name = "AdministrationToolStripMenuItem"
        Me.AdministrationToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.AdministrationToolStripMenuItem.Text = "Administration"
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        Me.UsersToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.UsersToolStripMenuItem.Text = "Users"
        '
        'PartNumbersToolStripMenuItem
        '
        Me.PartNumbersToolStripMenuItem.Name = "PartNumbersToolStripMenuItem"
        Me.PartNumbersToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.PartNumbersToolStripMenuItem.Text = "Part Numbers"
        '
        'DIDHistoryToolStripMenuItem
        '
        Me.DIDHistoryToolStripMenuItem.Name = "DIDHistoryToolStripMenuItem"
        Me.DIDHistoryToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.DIDHistoryToolStripMenuItem.Text = "DID Inquiry"
        '
        'AllRegisteredToolStripMenuItem
        '
        Me.AllRegisteredToolStripMenuItem.Name = "AllRegisteredToolStripMenuItem"
        Me.AllRegisteredToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.AllRegisteredToolStripMenuItem.Text = "DID History"
        '
        'PartsStockInquiryToolStripMenuItem
        '
        Me.PartsStockInquiryToolStripMenuItem.Name = "PartsStockInquiryToolStripMenuItem"
        Me.PartsStockInquiryToolStripMenuItem.Size = New System.Drawing.Size(118, 20)
        Me.PartsStockInquiryToolStripMenuItem.Text = "Parts Stock Inquiry"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsFirst, Me.tsPrevious, Me.tsNext, Me.tsLast, Me.ToolStripSeparator1, Me.tsFind, Me.tsClose, Me.ToolStripSeparator19, Me.tsPreview, Me.tsPrint, Me.ToolStripSeparator20})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(670, 45)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsFirst
        '
        Me.tsFirst.Image = CType(resources.GetObject("tsFirst.Image"), System.Drawing.Image)
        Me.tsFirst.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsFirst.Name = "tsFirst"
        Me.tsFirst.Size = New System.Drawing.Size(35, 42)
        Me.tsFirst.Text = "First"
        Me.tsFirst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsPrevious
        '
        Me.tsPrevious.Image = CType(resources.GetObject("tsPrevious.Image"), System.Drawing.Image)
        Me.tsPrevious.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsPrevious.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrevious.Name = "tsPrevious"
        Me.tsPrevious.Size = New System.Drawing.Size(57, 42)
        Me.tsPrevious.Text = "Previous"
        Me.tsPrevious.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsNext
        '
        Me.tsNext.Image = CType(resources.GetObject("tsNext.Image"), System.Drawing.Image)
        Me.tsNext.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsNext.Name = "tsNext"
        Me.tsNext.Size = New System.Drawing.Size(35, 42)
        Me.tsNext.Text = "Next"
        Me.tsNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsLast
        '
        Me.tsLast.Image = CType(resources.GetObject("tsLast.Image"), System.Drawing.Image)
        Me.tsLast.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsLast.Name = "tsLast"
        Me.tsLast.Size = New System.Drawing.Size(33, 42)
        Me.tsLast.Text = "Last"
        Me.tsLast.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 45)
        '
        'tsFind
        '
        Me.tsFind.Image = CType(resources.GetObject("tsFind.Image"), System.Drawing.Image)
        Me.tsFind.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsFind.Name = "tsFind"
        Me.tsFind.Size = New System.Drawing.Size(35, 42)
        Me.tsFind.Text = "Find"
        Me.tsFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsClose
        '
        Me.tsClose.Image = CType(resources.GetObject("tsClose.Image"), System.Drawing.Image)
        Me.tsClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsClose.Name = "tsClose"
        Me.tsClose.Size = New System.Drawing.Size(41, 42)
        Me.tsClose.Text = "Close"
        Me.tsClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 45)
        '
        'tsPreview
        '
        Me.tsPreview.Image = CType(resources.GetObject("tsPreview.Image"), System.Drawing.Image)
        Me.tsPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPreview.Name = "tsPreview"
        Me.tsPreview.Size = New System.Drawing.Size(53, 42)
        Me.tsPreview.Text = "Preview"
        Me.tsPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsPrint
        '
        Me.tsPrint.Enabled = False
        Me.tsPrint.Image = CType(resources.GetObject("tsPrint.Image"), System.Drawing.Image)
        Me.tsPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrint.Name = "tsPrint"
        Me.tsPrint.Size = New System.Drawing.Size(36, 42)
        Me.tsPrint.Text = "Print"
        Me.tsPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 45)
        '
        'comtxt
        '
        Me.comtxt.Enabled = False
        Me.comtxt.Location = New System.Drawing.Point(558, 38)
        Me.comtxt.Name = "comtxt"
        Me.comtxt.Size = New System.Drawing.Size(100, 21)
        Me.comtxt.TabIndex = 11
        Me.comtxt.Visible = False
        '
        'mainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(670, 528)
        Me.Controls.Add(Me.comtxt)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "mainForm"
        Me.Text = "Kanban System 2018"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MaintenanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileUploadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MountingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdministrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MachineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckRequestsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartsPreparationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReceiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PCBScanningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KittingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KittingListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IssuanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IssuanceMobileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetInventoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SerialOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartNumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryLogsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThresholdMaintenanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryEnterpriseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SerialOnlyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartnumberToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventoryLogsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DIDHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllRegisteredToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents comtxt As System.Windows.Forms.TextBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents ReworkIssuanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SPThawingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartsStockInquiryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
