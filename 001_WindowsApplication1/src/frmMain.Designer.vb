<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ASSETDataGridView = New System.Windows.Forms.DataGridView
        Me.AssetID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Owner = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AssetName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MFG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MODEL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AssetLocation = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAG_NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SERIAL_NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DT_PURCHASE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DT_WAR_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DT_MAINT_END = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COMMENTS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ITSCustomNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeConfigNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RequestNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TINotes = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIPurchaseDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIUser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TIDept = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateRetired = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RoomNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Department = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VicePresident = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IsRetired = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RefreshCycle = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuOpenAsset = New System.Windows.Forms.ToolStripMenuItem
        Me.ASSETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CSupportDataSet = New WindowsApplication1.cSupportDataSet
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblCount = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblEditedCount = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblFilter = New System.Windows.Forms.ToolStripStatusLabel
        Me.ASSETBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.btnFilter = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.txtSearch = New System.Windows.Forms.ToolStripTextBox
        Me.btnSearch = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnUpdate = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ASSETBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnRefreshData = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ASSETTableAdapter = New WindowsApplication1.cSupportDataSetTableAdapters.ASSETTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.cSupportDataSetTableAdapters.TableAdapterManager
        CType(Me.ASSETDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        CType(Me.ASSETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CSupportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ASSETBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ASSETBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ASSETDataGridView
        '
        Me.ASSETDataGridView.AllowUserToAddRows = False
        Me.ASSETDataGridView.AllowUserToDeleteRows = False
        Me.ASSETDataGridView.AllowUserToResizeRows = False
        Me.ASSETDataGridView.AutoGenerateColumns = False
        Me.ASSETDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.ASSETDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ASSETDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AssetID, Me.Owner, Me.AssetName, Me.MFG, Me.MODEL, Me.AssetLocation, Me.TAG_NUMBER, Me.SERIAL_NUMBER, Me.DT_PURCHASE, Me.DT_WAR_END, Me.DT_MAINT_END, Me.COMMENTS, Me.ITSCustomNumber, Me.TypeConfigNumber, Me.RequestNumber, Me.TINotes, Me.TIPurchaseDate, Me.TIUser, Me.TIDept, Me.DateRetired, Me.RoomNumber, Me.Department, Me.VicePresident, Me.IsRetired, Me.RefreshCycle})
        Me.ASSETDataGridView.ContextMenuStrip = Me.GridContextMenu
        Me.ASSETDataGridView.DataSource = Me.ASSETBindingSource
        Me.ASSETDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ASSETDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.ASSETDataGridView.Name = "ASSETDataGridView"
        Me.ASSETDataGridView.RowHeadersWidth = 20
        Me.ASSETDataGridView.RowTemplate.Height = 20
        Me.ASSETDataGridView.Size = New System.Drawing.Size(921, 514)
        Me.ASSETDataGridView.TabIndex = 1
        '
        'AssetID
        '
        Me.AssetID.DataPropertyName = "ID"
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AssetID.DefaultCellStyle = DataGridViewCellStyle1
        Me.AssetID.Frozen = True
        Me.AssetID.HeaderText = "ID"
        Me.AssetID.Name = "AssetID"
        Me.AssetID.ReadOnly = True
        Me.AssetID.Width = 43
        '
        'Owner
        '
        Me.Owner.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Owner.DataPropertyName = "Owner"
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Owner.DefaultCellStyle = DataGridViewCellStyle2
        Me.Owner.Frozen = True
        Me.Owner.HeaderText = "Owner"
        Me.Owner.Name = "Owner"
        Me.Owner.ReadOnly = True
        Me.Owner.Width = 63
        '
        'AssetName
        '
        Me.AssetName.DataPropertyName = "AssetName"
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.AssetName.DefaultCellStyle = DataGridViewCellStyle3
        Me.AssetName.Frozen = True
        Me.AssetName.HeaderText = "Name"
        Me.AssetName.Name = "AssetName"
        Me.AssetName.ReadOnly = True
        Me.AssetName.Width = 60
        '
        'MFG
        '
        Me.MFG.DataPropertyName = "MFG"
        Me.MFG.HeaderText = "MFG"
        Me.MFG.Name = "MFG"
        Me.MFG.Width = 55
        '
        'MODEL
        '
        Me.MODEL.DataPropertyName = "MODEL"
        Me.MODEL.HeaderText = "Model"
        Me.MODEL.Name = "MODEL"
        Me.MODEL.Width = 61
        '
        'AssetLocation
        '
        Me.AssetLocation.DataPropertyName = "AssetLocation"
        Me.AssetLocation.HeaderText = "Location"
        Me.AssetLocation.Name = "AssetLocation"
        Me.AssetLocation.Width = 73
        '
        'TAG_NUMBER
        '
        Me.TAG_NUMBER.DataPropertyName = "TAG_NUMBER"
        Me.TAG_NUMBER.HeaderText = "Tag Number"
        Me.TAG_NUMBER.Name = "TAG_NUMBER"
        Me.TAG_NUMBER.Width = 91
        '
        'SERIAL_NUMBER
        '
        Me.SERIAL_NUMBER.DataPropertyName = "SERIAL_NUMBER"
        Me.SERIAL_NUMBER.HeaderText = "Serial Number"
        Me.SERIAL_NUMBER.Name = "SERIAL_NUMBER"
        Me.SERIAL_NUMBER.Width = 98
        '
        'DT_PURCHASE
        '
        Me.DT_PURCHASE.DataPropertyName = "DT_PURCHASE"
        Me.DT_PURCHASE.HeaderText = "DT_PURCHASE"
        Me.DT_PURCHASE.Name = "DT_PURCHASE"
        Me.DT_PURCHASE.Width = 112
        '
        'DT_WAR_END
        '
        Me.DT_WAR_END.DataPropertyName = "DT_WAR_END"
        Me.DT_WAR_END.HeaderText = "DT_WAR_END"
        Me.DT_WAR_END.Name = "DT_WAR_END"
        Me.DT_WAR_END.Width = 108
        '
        'DT_MAINT_END
        '
        Me.DT_MAINT_END.DataPropertyName = "DT_MAINT_END"
        Me.DT_MAINT_END.HeaderText = "DT_MAINT_END"
        Me.DT_MAINT_END.Name = "DT_MAINT_END"
        Me.DT_MAINT_END.Width = 116
        '
        'COMMENTS
        '
        Me.COMMENTS.DataPropertyName = "COMMENTS"
        Me.COMMENTS.HeaderText = "Comments"
        Me.COMMENTS.Name = "COMMENTS"
        Me.COMMENTS.Width = 81
        '
        'ITSCustomNumber
        '
        Me.ITSCustomNumber.DataPropertyName = "ITSCustomNumber"
        Me.ITSCustomNumber.HeaderText = "ITSNumber"
        Me.ITSCustomNumber.Name = "ITSCustomNumber"
        Me.ITSCustomNumber.Width = 86
        '
        'TypeConfigNumber
        '
        Me.TypeConfigNumber.DataPropertyName = "TypeConfigNumber"
        Me.TypeConfigNumber.HeaderText = "TypeConfigNum"
        Me.TypeConfigNumber.Name = "TypeConfigNumber"
        Me.TypeConfigNumber.Width = 108
        '
        'RequestNumber
        '
        Me.RequestNumber.DataPropertyName = "RequestNumber"
        Me.RequestNumber.HeaderText = "RequestNum"
        Me.RequestNumber.Name = "RequestNumber"
        Me.RequestNumber.Width = 94
        '
        'TINotes
        '
        Me.TINotes.DataPropertyName = "TINotes"
        Me.TINotes.HeaderText = "TINotes"
        Me.TINotes.Name = "TINotes"
        Me.TINotes.Width = 70
        '
        'TIPurchaseDate
        '
        Me.TIPurchaseDate.DataPropertyName = "TIPurchaseDate"
        Me.TIPurchaseDate.HeaderText = "TIPurchaseDate"
        Me.TIPurchaseDate.Name = "TIPurchaseDate"
        Me.TIPurchaseDate.Width = 110
        '
        'TIUser
        '
        Me.TIUser.DataPropertyName = "TIUser"
        Me.TIUser.HeaderText = "TIUser"
        Me.TIUser.Name = "TIUser"
        Me.TIUser.Width = 64
        '
        'TIDept
        '
        Me.TIDept.DataPropertyName = "TIDept"
        Me.TIDept.HeaderText = "TIDept"
        Me.TIDept.Name = "TIDept"
        Me.TIDept.Width = 65
        '
        'DateRetired
        '
        Me.DateRetired.DataPropertyName = "DateRetired"
        Me.DateRetired.HeaderText = "DateRetired"
        Me.DateRetired.Name = "DateRetired"
        Me.DateRetired.Width = 89
        '
        'RoomNumber
        '
        Me.RoomNumber.DataPropertyName = "RoomNumber"
        Me.RoomNumber.HeaderText = "RoomNumber"
        Me.RoomNumber.Name = "RoomNumber"
        Me.RoomNumber.Width = 97
        '
        'Department
        '
        Me.Department.DataPropertyName = "Department"
        Me.Department.HeaderText = "Department"
        Me.Department.Name = "Department"
        Me.Department.Width = 87
        '
        'VicePresident
        '
        Me.VicePresident.DataPropertyName = "VicePresident"
        Me.VicePresident.HeaderText = "VicePresident"
        Me.VicePresident.Name = "VicePresident"
        Me.VicePresident.Width = 97
        '
        'IsRetired
        '
        Me.IsRetired.DataPropertyName = "IsRetired"
        Me.IsRetired.HeaderText = "IsRetired"
        Me.IsRetired.Name = "IsRetired"
        Me.IsRetired.Width = 74
        '
        'RefreshCycle
        '
        Me.RefreshCycle.DataPropertyName = "RefreshCycle"
        Me.RefreshCycle.HeaderText = "RefreshCycle"
        Me.RefreshCycle.Name = "RefreshCycle"
        Me.RefreshCycle.Width = 95
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOpenAsset})
        Me.GridContextMenu.Name = "GridContextMenu"
        Me.GridContextMenu.Size = New System.Drawing.Size(238, 26)
        '
        'mnuOpenAsset
        '
        Me.mnuOpenAsset.Name = "mnuOpenAsset"
        Me.mnuOpenAsset.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuOpenAsset.Size = New System.Drawing.Size(237, 22)
        Me.mnuOpenAsset.Text = "Open &Asset in iSupport"
        '
        'ASSETBindingSource
        '
        Me.ASSETBindingSource.DataMember = "ASSET"
        Me.ASSETBindingSource.DataSource = Me.CSupportDataSet
        '
        'CSupportDataSet
        '
        Me.CSupportDataSet.DataSetName = "cSupportDataSet"
        Me.CSupportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblCount, Me.lblEditedCount, Me.lblFilter})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 539)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(921, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblCount
        '
        Me.lblCount.AutoSize = False
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(100, 17)
        Me.lblCount.Text = "Records: 0"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEditedCount
        '
        Me.lblEditedCount.AutoSize = False
        Me.lblEditedCount.Name = "lblEditedCount"
        Me.lblEditedCount.Size = New System.Drawing.Size(100, 17)
        Me.lblEditedCount.Text = "Dirty: 0"
        Me.lblEditedCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFilter
        '
        Me.lblFilter.AutoSize = False
        Me.lblFilter.Name = "lblFilter"
        Me.lblFilter.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.lblFilter.Size = New System.Drawing.Size(89, 17)
        Me.lblFilter.Text = "Filter:"
        Me.lblFilter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ASSETBindingNavigatorSaveItem
        '
        Me.ASSETBindingNavigatorSaveItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ASSETBindingNavigatorSaveItem.Image = CType(resources.GetObject("ASSETBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ASSETBindingNavigatorSaveItem.Name = "ASSETBindingNavigatorSaveItem"
        Me.ASSETBindingNavigatorSaveItem.Size = New System.Drawing.Size(100, 22)
        Me.ASSETBindingNavigatorSaveItem.Text = "Save Changes"
        '
        'btnFilter
        '
        Me.btnFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnFilter.Image = CType(resources.GetObject("btnFilter.Image"), System.Drawing.Image)
        Me.btnFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(61, 22)
        Me.btnFilter.Text = "Adv Filter"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'txtSearch
        '
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(100, 25)
        '
        'btnSearch
        '
        Me.btnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(46, 22)
        Me.btnSearch.Text = "Search"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnUpdate
        '
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(98, 22)
        Me.btnUpdate.Text = "Batch Update"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ASSETBindingNavigator
        '
        Me.ASSETBindingNavigator.AddNewItem = Nothing
        Me.ASSETBindingNavigator.BindingSource = Me.ASSETBindingSource
        Me.ASSETBindingNavigator.CountItem = Nothing
        Me.ASSETBindingNavigator.DeleteItem = Nothing
        Me.ASSETBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ASSETBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ASSETBindingNavigatorSaveItem, Me.btnRefreshData, Me.ToolStripSeparator4, Me.txtSearch, Me.btnSearch, Me.ToolStripSeparator2, Me.btnFilter, Me.ToolStripSeparator1, Me.btnUpdate, Me.ToolStripSeparator3})
        Me.ASSETBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ASSETBindingNavigator.MoveFirstItem = Nothing
        Me.ASSETBindingNavigator.MoveLastItem = Nothing
        Me.ASSETBindingNavigator.MoveNextItem = Nothing
        Me.ASSETBindingNavigator.MovePreviousItem = Nothing
        Me.ASSETBindingNavigator.Name = "ASSETBindingNavigator"
        Me.ASSETBindingNavigator.PositionItem = Nothing
        Me.ASSETBindingNavigator.Size = New System.Drawing.Size(921, 25)
        Me.ASSETBindingNavigator.TabIndex = 0
        Me.ASSETBindingNavigator.Text = "BindingNavigator1"
        '
        'btnRefreshData
        '
        Me.btnRefreshData.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnRefreshData.Image = CType(resources.GetObject("btnRefreshData.Image"), System.Drawing.Image)
        Me.btnRefreshData.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefreshData.Name = "btnRefreshData"
        Me.btnRefreshData.Size = New System.Drawing.Size(74, 22)
        Me.btnRefreshData.Text = "Reload Data"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ASSETTableAdapter
        '
        Me.ASSETTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.cSupportDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(921, 561)
        Me.Controls.Add(Me.ASSETDataGridView)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ASSETBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Asset Batch Updater v1.3"
        CType(Me.ASSETDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        CType(Me.ASSETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CSupportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ASSETBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ASSETBindingNavigator.ResumeLayout(False)
        Me.ASSETBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CSupportDataSet As WindowsApplication1.cSupportDataSet
    Friend WithEvents ASSETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ASSETTableAdapter As WindowsApplication1.cSupportDataSetTableAdapters.ASSETTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.cSupportDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ASSETDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ASSETBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnUpdate As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ASSETBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents lblFilter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnRefreshData As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblEditedCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuOpenAsset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssetID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Owner As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AssetName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MFG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MODEL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AssetLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAG_NUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERIAL_NUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DT_PURCHASE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DT_WAR_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DT_MAINT_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMMENTS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ITSCustomNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeConfigNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RequestNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TINotes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIPurchaseDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIUser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIDept As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateRetired As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoomNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Department As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VicePresident As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsRetired As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefreshCycle As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
