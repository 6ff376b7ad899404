<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LIST_TRIODION
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LIST_TRIODION))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.LIST_Print = New System.Windows.Forms.Button()
        Me.LIST_Close = New System.Windows.Forms.Button()
        Me.Nordedor_QualeNorDataSet1 = New MelvoTor.nordedor_QualeNorDataSet()
        Me.TriodionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TriodionTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.TriodionTableAdapter()
        Me.TableAdapterManager1 = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.TableAdapterManager()
        Me.CheckerBoardTableAdapter = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.CheckerBoardTableAdapter()
        Me.SimilarCodeTankTableAdapter1 = New MelvoTor.nordedor_QualeNorDataSetTableAdapters.SimilarCodeTankTableAdapter()
        Me.TriodionDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DayofYearTxt = New System.Windows.Forms.TextBox()
        Me.TriodionTxt = New System.Windows.Forms.TextBox()
        Me.CheckerBoardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CBIdTextBox = New System.Windows.Forms.TextBox()
        Me.SimilarCodeTankBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SimilarCodeTankDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T_FeastTextBox = New System.Windows.Forms.TextBox()
        CType(Me.Nordedor_QualeNorDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriodionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TriodionDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckerBoardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimilarCodeTankBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimilarCodeTankDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'LIST_Print
        '
        Me.LIST_Print.BackColor = System.Drawing.Color.OliveDrab
        Me.LIST_Print.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LIST_Print.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LIST_Print.Location = New System.Drawing.Point(123, 500)
        Me.LIST_Print.Margin = New System.Windows.Forms.Padding(2)
        Me.LIST_Print.Name = "LIST_Print"
        Me.LIST_Print.Size = New System.Drawing.Size(64, 21)
        Me.LIST_Print.TabIndex = 0
        Me.LIST_Print.Text = "P R I N T"
        Me.LIST_Print.UseVisualStyleBackColor = False
        '
        'LIST_Close
        '
        Me.LIST_Close.BackColor = System.Drawing.Color.OliveDrab
        Me.LIST_Close.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LIST_Close.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LIST_Close.Location = New System.Drawing.Point(191, 500)
        Me.LIST_Close.Margin = New System.Windows.Forms.Padding(2)
        Me.LIST_Close.Name = "LIST_Close"
        Me.LIST_Close.Size = New System.Drawing.Size(64, 21)
        Me.LIST_Close.TabIndex = 2
        Me.LIST_Close.Text = "C L O S E"
        Me.LIST_Close.UseVisualStyleBackColor = False
        '
        'Nordedor_QualeNorDataSet1
        '
        Me.Nordedor_QualeNorDataSet1.DataSetName = "nordedor_QualeNorDataSet"
        Me.Nordedor_QualeNorDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TriodionBindingSource
        '
        Me.TriodionBindingSource.DataMember = "Triodion"
        Me.TriodionBindingSource.DataSource = Me.Nordedor_QualeNorDataSet1
        '
        'TriodionTableAdapter
        '
        Me.TriodionTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.AfterCrossTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CalculatedTableTableAdapter = Nothing
        Me.TableAdapterManager1.CheckerBoardTableAdapter = Me.CheckerBoardTableAdapter
        Me.TableAdapterManager1.DailyTableAdapter = Nothing
        Me.TableAdapterManager1.DetailedDailyTableAdapter = Nothing
        Me.TableAdapterManager1.DetailedMenaionTableAdapter = Nothing
        Me.TableAdapterManager1.DetailedSSatTableAdapter = Nothing
        Me.TableAdapterManager1.DetailedSSunTableAdapter = Nothing
        Me.TableAdapterManager1.DetailedTriodionTableAdapter = Nothing
        Me.TableAdapterManager1.EothenaTableAdapter = Nothing
        Me.TableAdapterManager1.LOGUsersTableAdapter = Nothing
        Me.TableAdapterManager1.MenaionTableAdapter = Nothing
        Me.TableAdapterManager1.mvReadingsTableAdapter = Nothing
        Me.TableAdapterManager1.OCTOECHOSTableAdapter = Nothing
        Me.TableAdapterManager1.SimilarCodeTankTableAdapter = Me.SimilarCodeTankTableAdapter1
        Me.TableAdapterManager1.SpecialSaturdayTableAdapter = Nothing
        Me.TableAdapterManager1.SpecialSunTableAdapter = Nothing
        Me.TableAdapterManager1.SSnReadingsTableAdapter = Nothing
        Me.TableAdapterManager1.SStReadingsTableAdapter = Nothing
        Me.TableAdapterManager1.TriodionTableAdapter = Me.TriodionTableAdapter
        Me.TableAdapterManager1.TRISAGIONtextTableAdapter = Nothing
        Me.TableAdapterManager1.tvReadingsTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = MelvoTor.nordedor_QualeNorDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.WorkMenaionTableAdapter = Nothing
        '
        'CheckerBoardTableAdapter
        '
        Me.CheckerBoardTableAdapter.ClearBeforeFill = True
        '
        'SimilarCodeTankTableAdapter1
        '
        Me.SimilarCodeTankTableAdapter1.ClearBeforeFill = True
        '
        'TriodionDataGridView
        '
        Me.TriodionDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.TriodionDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.TriodionDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TriodionDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.TriodionDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TriodionDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4})
        Me.TriodionDataGridView.DataSource = Me.TriodionBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TriodionDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.TriodionDataGridView.Location = New System.Drawing.Point(5, 4)
        Me.TriodionDataGridView.Name = "TriodionDataGridView"
        Me.TriodionDataGridView.RowHeadersVisible = False
        Me.TriodionDataGridView.Size = New System.Drawing.Size(369, 479)
        Me.TriodionDataGridView.TabIndex = 5
        Me.TriodionDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "T-Index"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "T-Feast"
        Me.DataGridViewTextBoxColumn4.HeaderText = "FEAST"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 300
        '
        'DayofYearTxt
        '
        Me.DayofYearTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayofYearTxt.Location = New System.Drawing.Point(364, 4)
        Me.DayofYearTxt.Name = "DayofYearTxt"
        Me.DayofYearTxt.ShortcutsEnabled = False
        Me.DayofYearTxt.Size = New System.Drawing.Size(10, 17)
        Me.DayofYearTxt.TabIndex = 6
        Me.DayofYearTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TriodionTxt
        '
        Me.TriodionTxt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Index", True))
        Me.TriodionTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriodionTxt.Location = New System.Drawing.Point(364, 4)
        Me.TriodionTxt.Name = "TriodionTxt"
        Me.TriodionTxt.ShortcutsEnabled = False
        Me.TriodionTxt.Size = New System.Drawing.Size(10, 17)
        Me.TriodionTxt.TabIndex = 7
        Me.TriodionTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckerBoardBindingSource
        '
        Me.CheckerBoardBindingSource.DataMember = "CheckerBoard"
        Me.CheckerBoardBindingSource.DataSource = Me.Nordedor_QualeNorDataSet1
        '
        'CBIdTextBox
        '
        Me.CBIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CheckerBoardBindingSource, "CBId", True))
        Me.CBIdTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBIdTextBox.Location = New System.Drawing.Point(364, 4)
        Me.CBIdTextBox.Name = "CBIdTextBox"
        Me.CBIdTextBox.ShortcutsEnabled = False
        Me.CBIdTextBox.Size = New System.Drawing.Size(10, 17)
        Me.CBIdTextBox.TabIndex = 10
        '
        'SimilarCodeTankBindingSource
        '
        Me.SimilarCodeTankBindingSource.DataMember = "SimilarCodeTank"
        Me.SimilarCodeTankBindingSource.DataSource = Me.Nordedor_QualeNorDataSet1
        '
        'SimilarCodeTankDataGridView
        '
        Me.SimilarCodeTankDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Info
        Me.SimilarCodeTankDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.SimilarCodeTankDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SimilarCodeTankDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.SimilarCodeTankDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SimilarCodeTankDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.SimilarCodeTankDataGridView.DataSource = Me.SimilarCodeTankBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SimilarCodeTankDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.SimilarCodeTankDataGridView.Location = New System.Drawing.Point(128, 4)
        Me.SimilarCodeTankDataGridView.Name = "SimilarCodeTankDataGridView"
        Me.SimilarCodeTankDataGridView.RowHeadersVisible = False
        Me.SimilarCodeTankDataGridView.Size = New System.Drawing.Size(123, 479)
        Me.SimilarCodeTankDataGridView.TabIndex = 10
        Me.SimilarCodeTankDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "RecordDate"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DATE"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'T_FeastTextBox
        '
        Me.T_FeastTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TriodionBindingSource, "T-Feast", True))
        Me.T_FeastTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_FeastTextBox.Location = New System.Drawing.Point(364, 4)
        Me.T_FeastTextBox.Name = "T_FeastTextBox"
        Me.T_FeastTextBox.ShortcutsEnabled = False
        Me.T_FeastTextBox.Size = New System.Drawing.Size(10, 17)
        Me.T_FeastTextBox.TabIndex = 11
        '
        'LIST_TRIODION
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(379, 541)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimilarCodeTankDataGridView)
        Me.Controls.Add(Me.LIST_Close)
        Me.Controls.Add(Me.LIST_Print)
        Me.Controls.Add(Me.TriodionDataGridView)
        Me.Controls.Add(Me.T_FeastTextBox)
        Me.Controls.Add(Me.CBIdTextBox)
        Me.Controls.Add(Me.TriodionTxt)
        Me.Controls.Add(Me.DayofYearTxt)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "LIST_TRIODION"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TRIODION-PENTECOSTARION COORDINATION"
        Me.TopMost = True
        CType(Me.Nordedor_QualeNorDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TriodionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TriodionDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckerBoardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimilarCodeTankBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimilarCodeTankDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Nordedor_QualeNorDataSet As nordedor_QualeNorDataSet
    Friend WithEvents SimilarCodeTankTableAdapter As nordedor_QualeNorDataSetTableAdapters.SimilarCodeTankTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents PrintDocument1 As Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents LIST_Print As Button
    Friend WithEvents LIST_Close As Button
    Friend WithEvents TableAdapterManager As nordedor_QualeNorDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Nordedor_QualeNorDataSet1 As nordedor_QualeNorDataSet
    Friend WithEvents TriodionBindingSource As BindingSource
    Friend WithEvents TriodionTableAdapter As nordedor_QualeNorDataSetTableAdapters.TriodionTableAdapter
    Friend WithEvents TableAdapterManager1 As nordedor_QualeNorDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TriodionDataGridView As DataGridView
    Friend WithEvents DayofYearTxt As TextBox
    Friend WithEvents TriodionTxt As TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents CheckerBoardTableAdapter As nordedor_QualeNorDataSetTableAdapters.CheckerBoardTableAdapter
    Friend WithEvents CheckerBoardBindingSource As BindingSource
    Friend WithEvents CBIdTextBox As TextBox
    Friend WithEvents SimilarCodeTankTableAdapter1 As nordedor_QualeNorDataSetTableAdapters.SimilarCodeTankTableAdapter
    Friend WithEvents SimilarCodeTankBindingSource As BindingSource
    Friend WithEvents SimilarCodeTankDataGridView As DataGridView
    Friend WithEvents T_FeastTextBox As TextBox
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
End Class
