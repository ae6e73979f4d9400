<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_incidencias_ch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.IncidenciasDataGridView = New System.Windows.Forms.DataGridView
        Me.TipoincidenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CH2DataSet = New ControlHorarioNet.CH2DataSet
        Me.TextosTipoIncidenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IncidenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IncidenciasTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.IncidenciasTableAdapter
        Me.Tipo_incidenciasTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.tipo_incidenciasTableAdapter
        Me.TextosTipoIncidenciasTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.TextosTipoIncidenciasTableAdapter
        Me.DGcodigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipo = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DGmodo = New System.Windows.Forms.DataGridViewComboBoxColumn
        CType(Me.IncidenciasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoincidenciasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextosTipoIncidenciasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidenciasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IncidenciasDataGridView
        '
        Me.IncidenciasDataGridView.AllowUserToAddRows = False
        Me.IncidenciasDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IncidenciasDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.IncidenciasDataGridView.AutoGenerateColumns = False
        Me.IncidenciasDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.IncidenciasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGcodigo, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.tipo, Me.DGmodo})
        Me.IncidenciasDataGridView.DataSource = Me.IncidenciasBindingSource
        Me.IncidenciasDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.IncidenciasDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.IncidenciasDataGridView.Name = "IncidenciasDataGridView"
        Me.IncidenciasDataGridView.Size = New System.Drawing.Size(727, 368)
        Me.IncidenciasDataGridView.TabIndex = 1
        '
        'TipoincidenciasBindingSource
        '
        Me.TipoincidenciasBindingSource.DataMember = "tipo_incidencias"
        Me.TipoincidenciasBindingSource.DataSource = Me.CH2DataSet
        '
        'CH2DataSet
        '
        Me.CH2DataSet.DataSetName = "CH2DataSet"
        Me.CH2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextosTipoIncidenciasBindingSource
        '
        Me.TextosTipoIncidenciasBindingSource.DataMember = "TextosTipoIncidencias"
        Me.TextosTipoIncidenciasBindingSource.DataSource = Me.CH2DataSet
        '
        'IncidenciasBindingSource
        '
        Me.IncidenciasBindingSource.DataMember = "Incidencias"
        Me.IncidenciasBindingSource.DataSource = Me.CH2DataSet
        '
        'IncidenciasTableAdapter
        '
        Me.IncidenciasTableAdapter.ClearBeforeFill = True
        '
        'Tipo_incidenciasTableAdapter
        '
        Me.Tipo_incidenciasTableAdapter.ClearBeforeFill = True
        '
        'TextosTipoIncidenciasTableAdapter
        '
        Me.TextosTipoIncidenciasTableAdapter.ClearBeforeFill = True
        '
        'DGcodigo
        '
        Me.DGcodigo.DataPropertyName = "codigo"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        Me.DGcodigo.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGcodigo.HeaderText = "Código"
        Me.DGcodigo.Name = "DGcodigo"
        Me.DGcodigo.ReadOnly = True
        Me.DGcodigo.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "descripcion"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Descripción"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 12
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 384
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "tiempo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "tiempo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'tipo
        '
        Me.tipo.DataPropertyName = "tipo"
        Me.tipo.DataSource = Me.TipoincidenciasBindingSource
        Me.tipo.DisplayMember = "Descripcion"
        Me.tipo.HeaderText = "tipo"
        Me.tipo.Name = "tipo"
        Me.tipo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tipo.ValueMember = "id"
        Me.tipo.Visible = False
        '
        'DGmodo
        '
        Me.DGmodo.DataPropertyName = "modo"
        Me.DGmodo.DataSource = Me.TextosTipoIncidenciasBindingSource
        Me.DGmodo.DisplayMember = "Tipo"
        Me.DGmodo.HeaderText = "Modo"
        Me.DGmodo.Name = "DGmodo"
        Me.DGmodo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGmodo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DGmodo.ValueMember = "Valor"
        Me.DGmodo.Width = 200
        '
        'F_incidencias_ch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(727, 368)
        Me.Controls.Add(Me.IncidenciasDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_incidencias_ch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Incidencias"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.IncidenciasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoincidenciasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextosTipoIncidenciasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidenciasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CH2DataSet As ControlHorarioNet.CH2DataSet
    Friend WithEvents IncidenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IncidenciasTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.IncidenciasTableAdapter
    Friend WithEvents IncidenciasDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TipoincidenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tipo_incidenciasTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.tipo_incidenciasTableAdapter
    Friend WithEvents TextosTipoIncidenciasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextosTipoIncidenciasTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.TextosTipoIncidenciasTableAdapter
    Friend WithEvents DGcodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipo As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DGmodo As System.Windows.Forms.DataGridViewComboBoxColumn

End Class
