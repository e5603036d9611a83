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
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Database1DataSet1 = New chart.Database1DataSet1()
        Me.FirmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FirmaTableAdapter = New chart.Database1DataSet1TableAdapters.firmaTableAdapter()
        Me.TableAdapterManager = New chart.Database1DataSet1TableAdapters.TableAdapterManager()
        Me.DaneTableAdapter = New chart.Database1DataSet1TableAdapters.daneTableAdapter()
        Me.FirmaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.FirmaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FirmaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DaneBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DaneDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.Database1DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FirmaBindingNavigator.SuspendLayout()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaneBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DaneDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Database1DataSet1
        '
        Me.Database1DataSet1.DataSetName = "Database1DataSet1"
        Me.Database1DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "firma"
        Me.FirmaBindingSource.DataSource = Me.Database1DataSet1
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.daneTableAdapter = Me.DaneTableAdapter
        Me.TableAdapterManager.firmaTableAdapter = Me.FirmaTableAdapter
        Me.TableAdapterManager.UpdateOrder = chart.Database1DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DaneTableAdapter
        '
        Me.DaneTableAdapter.ClearBeforeFill = True
        '
        'FirmaBindingNavigator
        '
        Me.FirmaBindingNavigator.BindingSource = Me.FirmaBindingSource
        Me.FirmaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirmaBindingNavigatorSaveItem})
        Me.FirmaBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FirmaBindingNavigator.Name = "FirmaBindingNavigator"
        Me.FirmaBindingNavigator.Size = New System.Drawing.Size(796, 25)
        Me.FirmaBindingNavigator.TabIndex = 0
        Me.FirmaBindingNavigator.Text = "BindingNavigator1"
        '
        'FirmaBindingNavigatorSaveItem
        '
        Me.FirmaBindingNavigatorSaveItem.Name = "FirmaBindingNavigatorSaveItem"
        Me.FirmaBindingNavigatorSaveItem.Size = New System.Drawing.Size(65, 22)
        Me.FirmaBindingNavigatorSaveItem.Text = "Save Data"
        '
        'FirmaDataGridView
        '
        Me.FirmaDataGridView.AllowUserToAddRows = False
        Me.FirmaDataGridView.AllowUserToDeleteRows = False
        Me.FirmaDataGridView.AllowUserToResizeRows = False
        Me.FirmaDataGridView.AutoGenerateColumns = False
        Me.FirmaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FirmaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.FirmaDataGridView.DataSource = Me.FirmaBindingSource
        Me.FirmaDataGridView.Location = New System.Drawing.Point(12, 46)
        Me.FirmaDataGridView.Name = "FirmaDataGridView"
        Me.FirmaDataGridView.Size = New System.Drawing.Size(167, 384)
        Me.FirmaDataGridView.TabIndex = 1
        '
        'DaneBindingSource
        '
        'DataSource first: Mono drops a DataMember that its not yet initialized DataSource does not show.
        Me.DaneBindingSource.DataSource = Me.FirmaBindingSource
        Me.DaneBindingSource.DataMember = "firma_dane"
        '
        'DaneDataGridView
        '
        Me.DaneDataGridView.AllowUserToAddRows = False
        Me.DaneDataGridView.AllowUserToDeleteRows = False
        Me.DaneDataGridView.AllowUserToResizeRows = False
        Me.DaneDataGridView.AutoGenerateColumns = False
        Me.DaneDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DaneDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DaneDataGridView.DataSource = Me.DaneBindingSource
        Me.DaneDataGridView.Location = New System.Drawing.Point(185, 46)
        Me.DaneDataGridView.Name = "DaneDataGridView"
        Me.DaneDataGridView.Size = New System.Drawing.Size(160, 384)
        Me.DaneDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "nazwa"
        Me.DataGridViewTextBoxColumn2.HeaderText = "nazwa"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "id_firmy"
        Me.DataGridViewTextBoxColumn3.HeaderText = "id_firmy"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn4.HeaderText = "id"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "sprzedaz"
        Me.DataGridViewTextBoxColumn5.HeaderText = "sprzedaz"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.DataSource = Me.DaneBindingSource
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(352, 46)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Series1.YValueMembers = "sprzedaz"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(432, 384)
        Me.Chart1.TabIndex = 3
        Me.Chart1.Text = "Chart1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(796, 467)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.DaneDataGridView)
        Me.Controls.Add(Me.FirmaDataGridView)
        Me.Controls.Add(Me.FirmaBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.Database1DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FirmaBindingNavigator.ResumeLayout(False)
        Me.FirmaBindingNavigator.PerformLayout()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaneBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DaneDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Database1DataSet1 As chart.Database1DataSet1
    Friend WithEvents FirmaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirmaTableAdapter As chart.Database1DataSet1TableAdapters.firmaTableAdapter
    Friend WithEvents TableAdapterManager As chart.Database1DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents DaneTableAdapter As chart.Database1DataSet1TableAdapters.daneTableAdapter
    Friend WithEvents FirmaBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents FirmaBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FirmaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DaneBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DaneDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart

End Class
