<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_usuarios_sistema
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_usuarios_sistema))
        Dim NombreLabel As System.Windows.Forms.Label
        Dim ClaveLabel As System.Windows.Forms.Label
        Dim PrivilegioLabel As System.Windows.Forms.Label
        Me.Usuarios_sistemaBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Usuarios_sistemaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CH2DataSet = New ControlHorarioNet.CH2DataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Usuarios_sistemaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.NombreTextBox = New System.Windows.Forms.TextBox()
        Me.ClaveTextBox = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TipousuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Usuarios_sistemaTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.Usuarios_sistemaTableAdapter()
        Me.Tipo_usuariosTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.Tipo_UsuariosTableAdapter()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        NombreLabel = New System.Windows.Forms.Label()
        ClaveLabel = New System.Windows.Forms.Label()
        PrivilegioLabel = New System.Windows.Forms.Label()
        CType(Me.Usuarios_sistemaBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Usuarios_sistemaBindingNavigator.SuspendLayout()
        CType(Me.Usuarios_sistemaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TipousuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NombreLabel
        '
        NombreLabel.AutoSize = True
        NombreLabel.Location = New System.Drawing.Point(41, 67)
        NombreLabel.Name = "NombreLabel"
        NombreLabel.Size = New System.Drawing.Size(46, 13)
        NombreLabel.TabIndex = 3
        NombreLabel.Text = "Usuario:"
        '
        'ClaveLabel
        '
        ClaveLabel.AutoSize = True
        ClaveLabel.Location = New System.Drawing.Point(41, 93)
        ClaveLabel.Name = "ClaveLabel"
        ClaveLabel.Size = New System.Drawing.Size(64, 13)
        ClaveLabel.TabIndex = 5
        ClaveLabel.Text = "Contraseña:"
        '
        'PrivilegioLabel
        '
        PrivilegioLabel.AutoSize = True
        PrivilegioLabel.Location = New System.Drawing.Point(41, 119)
        PrivilegioLabel.Name = "PrivilegioLabel"
        PrivilegioLabel.Size = New System.Drawing.Size(52, 13)
        PrivilegioLabel.TabIndex = 7
        PrivilegioLabel.Text = "Privilegio:"
        '
        'Usuarios_sistemaBindingNavigator
        '
        Me.Usuarios_sistemaBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Usuarios_sistemaBindingNavigator.BindingSource = Me.Usuarios_sistemaBindingSource
        Me.Usuarios_sistemaBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Usuarios_sistemaBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Usuarios_sistemaBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Usuarios_sistemaBindingNavigatorSaveItem})
        Me.Usuarios_sistemaBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Usuarios_sistemaBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Usuarios_sistemaBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Usuarios_sistemaBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Usuarios_sistemaBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Usuarios_sistemaBindingNavigator.Name = "Usuarios_sistemaBindingNavigator"
        Me.Usuarios_sistemaBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Usuarios_sistemaBindingNavigator.Size = New System.Drawing.Size(402, 25)
        Me.Usuarios_sistemaBindingNavigator.TabIndex = 0
        Me.Usuarios_sistemaBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'Usuarios_sistemaBindingSource
        '
        Me.Usuarios_sistemaBindingSource.DataMember = "Usuarios_sistema"
        Me.Usuarios_sistemaBindingSource.DataSource = Me.CH2DataSet
        '
        'CH2DataSet
        '
        Me.CH2DataSet.DataSetName = "CH2DataSet"
        Me.CH2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Usuarios_sistemaBindingNavigatorSaveItem
        '
        Me.Usuarios_sistemaBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Usuarios_sistemaBindingNavigatorSaveItem.Image = CType(resources.GetObject("Usuarios_sistemaBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Usuarios_sistemaBindingNavigatorSaveItem.Name = "Usuarios_sistemaBindingNavigatorSaveItem"
        Me.Usuarios_sistemaBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Usuarios_sistemaBindingNavigatorSaveItem.Text = "Save Data"
        '
        'NombreTextBox
        '
        Me.NombreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Usuarios_sistemaBindingSource, "nombre", True))
        Me.NombreTextBox.Location = New System.Drawing.Point(107, 64)
        Me.NombreTextBox.Name = "NombreTextBox"
        Me.NombreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NombreTextBox.TabIndex = 4
        '
        'ClaveTextBox
        '
        Me.ClaveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Usuarios_sistemaBindingSource, "clave", True))
        Me.ClaveTextBox.Location = New System.Drawing.Point(107, 90)
        Me.ClaveTextBox.Name = "ClaveTextBox"
        Me.ClaveTextBox.UseSystemPasswordChar = True
        Me.ClaveTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ClaveTextBox.TabIndex = 6
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ComboBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Usuarios_sistemaBindingNavigator)
        Me.SplitContainer1.Panel2.Controls.Add(PrivilegioLabel)
        Me.SplitContainer1.Panel2.Controls.Add(NombreLabel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ClaveTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(Me.NombreTextBox)
        Me.SplitContainer1.Panel2.Controls.Add(ClaveLabel)
        Me.SplitContainer1.Size = New System.Drawing.Size(548, 345)
        Me.SplitContainer1.SplitterDistance = 142
        Me.SplitContainer1.TabIndex = 9
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.Usuarios_sistemaBindingSource
        Me.ListBox1.DisplayMember = "nombre"
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(142, 342)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.ValueMember = "id"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Usuarios_sistemaBindingSource, "privilegio", True))
        Me.ComboBox1.DataSource = Me.TipousuariosBindingSource
        Me.ComboBox1.DisplayMember = "Descripcion"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(107, 116)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(163, 21)
        Me.ComboBox1.TabIndex = 8
        Me.ComboBox1.ValueMember = "Codigo"
        '
        'TipousuariosBindingSource
        '
        Me.TipousuariosBindingSource.DataMember = "tipo_usuarios"
        Me.TipousuariosBindingSource.DataSource = Me.CH2DataSet
        '
        'Usuarios_sistemaTableAdapter
        '
        Me.Usuarios_sistemaTableAdapter.ClearBeforeFill = True
        '
        'Tipo_usuariosTableAdapter
        '
        Me.Tipo_usuariosTableAdapter.ClearBeforeFill = True
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT * FROM usuarios_sistema"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""D:\Documents and Settings\UsuarioEjemplo\Esc" & _
            "ritorio\ConrtrolHorario\CH2.mdb"""
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `usuarios_sistema` (`nombre`, `clave`, `privilegio`) VALUES (?, ?, ?" & _
            ")"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("nombre", System.Data.OleDb.OleDbType.VarWChar, 0, "nombre"), New System.Data.OleDb.OleDbParameter("clave", System.Data.OleDb.OleDbType.VarWChar, 0, "clave"), New System.Data.OleDb.OleDbParameter("privilegio", System.Data.OleDb.OleDbType.[Integer], 0, "privilegio")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE `usuarios_sistema` SET `nombre` = ?, `clave` = ?, `privilegio` = ? WHERE " & _
            "((`id` = ?))"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("nombre", System.Data.OleDb.OleDbType.VarWChar, 0, "nombre"), New System.Data.OleDb.OleDbParameter("clave", System.Data.OleDb.OleDbType.VarWChar, 0, "clave"), New System.Data.OleDb.OleDbParameter("privilegio", System.Data.OleDb.OleDbType.[Integer], 0, "privilegio"), New System.Data.OleDb.OleDbParameter("Original_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "id", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM `usuarios_sistema` WHERE ((`id` = ?))"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "id", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Usuarios_sistema", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("id", "id"), New System.Data.Common.DataColumnMapping("nombre", "nombre"), New System.Data.Common.DataColumnMapping("clave", "clave"), New System.Data.Common.DataColumnMapping("privilegio", "privilegio")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'F_usuarios_sistema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 345)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "F_usuarios_sistema"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Usuarios del sistema"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Usuarios_sistemaBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Usuarios_sistemaBindingNavigator.ResumeLayout(False)
        Me.Usuarios_sistemaBindingNavigator.PerformLayout()
        CType(Me.Usuarios_sistemaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TipousuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CH2DataSet As ControlHorarioNet.CH2DataSet
    Friend WithEvents Usuarios_sistemaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Usuarios_sistemaTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.Usuarios_sistemaTableAdapter
    Friend WithEvents Usuarios_sistemaBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Usuarios_sistemaBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents NombreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClaveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TipousuariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tipo_usuariosTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.Tipo_UsuariosTableAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
End Class
