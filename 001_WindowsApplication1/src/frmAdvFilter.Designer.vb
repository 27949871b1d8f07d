<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdvFilter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdvFilter))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lnkReset = New System.Windows.Forms.LinkLabel()
        Me.dgvAdvFilter = New System.Windows.Forms.DataGridView()
        Me.colUseFilter = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colOperator = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colInvert = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvAdvFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(375, 574)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Location = New System.Drawing.Point(294, 574)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label6.Location = New System.Drawing.Point(13, 579)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "wildcard = %"
        '
        'lnkReset
        '
        Me.lnkReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkReset.AutoSize = True
        Me.lnkReset.Location = New System.Drawing.Point(252, 579)
        Me.lnkReset.Name = "lnkReset"
        Me.lnkReset.Size = New System.Drawing.Size(35, 13)
        Me.lnkReset.TabIndex = 7
        Me.lnkReset.TabStop = True
        Me.lnkReset.Text = "Reset"
        '
        'dgvAdvFilter
        '
        Me.dgvAdvFilter.AllowUserToAddRows = False
        Me.dgvAdvFilter.AllowUserToDeleteRows = False
        Me.dgvAdvFilter.AllowUserToResizeColumns = False
        Me.dgvAdvFilter.AllowUserToResizeRows = False
        Me.dgvAdvFilter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAdvFilter.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvAdvFilter.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvAdvFilter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvAdvFilter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdvFilter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colUseFilter, Me.colOperator, Me.colFieldName, Me.colInvert, Me.colValue})
        Me.dgvAdvFilter.Location = New System.Drawing.Point(12, 12)
        Me.dgvAdvFilter.Name = "dgvAdvFilter"
        Me.dgvAdvFilter.RowHeadersVisible = False
        Me.dgvAdvFilter.RowHeadersWidth = 20
        Me.dgvAdvFilter.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgvAdvFilter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvAdvFilter.Size = New System.Drawing.Size(438, 556)
        Me.dgvAdvFilter.TabIndex = 8
        '
        'colUseFilter
        '
        Me.colUseFilter.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colUseFilter.HeaderText = ""
        Me.colUseFilter.Name = "colUseFilter"
        Me.colUseFilter.Width = 30
        '
        'colOperator
        '
        Me.colOperator.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colOperator.HeaderText = "AND/OR"
        Me.colOperator.Items.AddRange(New Object() {"AND", "OR"})
        Me.colOperator.Name = "colOperator"
        Me.colOperator.Width = 57
        '
        'colFieldName
        '
        Me.colFieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colFieldName.HeaderText = "Field"
        Me.colFieldName.Name = "colFieldName"
        Me.colFieldName.ReadOnly = True
        Me.colFieldName.Width = 54
        '
        'colInvert
        '
        Me.colInvert.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.colInvert.HeaderText = "NOT"
        Me.colInvert.Name = "colInvert"
        Me.colInvert.Width = 36
        '
        'colValue
        '
        Me.colValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colValue.HeaderText = "New Value"
        Me.colValue.Name = "colValue"
        '
        'frmAdvFilter
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(462, 609)
        Me.Controls.Add(Me.dgvAdvFilter)
        Me.Controls.Add(Me.lnkReset)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAdvFilter"
        Me.Text = "Advanced Filter"
        CType(Me.dgvAdvFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lnkReset As System.Windows.Forms.LinkLabel
    Friend WithEvents dgvAdvFilter As System.Windows.Forms.DataGridView
    Friend WithEvents colUseFilter As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colOperator As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colInvert As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colValue As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
