<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_formulas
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
        Me.components = New System.ComponentModel.Container
        Dim Nombre_horaLabel As System.Windows.Forms.Label
        Dim TipoLabel As System.Windows.Forms.Label
        Dim DescripcionLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_formulas))
        Me.FormulasBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.FormulasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CH2DataSet = New ControlHorarioNet.CH2DataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.FormulasBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.PalabrasreservadasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.FormulaTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TipoformulasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DescripcionTextBox = New System.Windows.Forms.TextBox
        Me.Nombre_horaTextBox = New System.Windows.Forms.TextBox
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.FormulasTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.formulasTableAdapter
        Me.Tipo_formulasTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.Tipo_formulasTableAdapter
        Me.Palabras_reservadasTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.Palabras_reservadasTableAdapter
        Nombre_horaLabel = New System.Windows.Forms.Label
        TipoLabel = New System.Windows.Forms.Label
        DescripcionLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.FormulasBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormulasBindingNavigator.SuspendLayout()
        CType(Me.FormulasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PalabrasreservadasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoformulasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Nombre_horaLabel
        '
        Nombre_horaLabel.AutoSize = True
        Nombre_horaLabel.Location = New System.Drawing.Point(39, 58)
        Nombre_horaLabel.Name = "Nombre_horaLabel"
        Nombre_horaLabel.Size = New System.Drawing.Size(47, 13)
        Nombre_horaLabel.TabIndex = 28
        Nombre_horaLabel.Text = "Nombre:"
        '
        'TipoLabel
        '
        TipoLabel.AutoSize = True
        TipoLabel.Location = New System.Drawing.Point(39, 84)
        TipoLabel.Name = "TipoLabel"
        TipoLabel.Size = New System.Drawing.Size(31, 13)
        TipoLabel.TabIndex = 30
        TipoLabel.Text = "Tipo:"
        '
        'DescripcionLabel
        '
        DescripcionLabel.AutoSize = True
        DescripcionLabel.Location = New System.Drawing.Point(39, 111)
        DescripcionLabel.Name = "DescripcionLabel"
        DescripcionLabel.Size = New System.Drawing.Size(66, 13)
        DescripcionLabel.TabIndex = 31
        DescripcionLabel.Text = "Descripcion:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(39, 173)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 13)
        Label1.TabIndex = 35
        Label1.Text = "Fórmula:"
        '
        'FormulasBindingNavigator
        '
        Me.FormulasBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FormulasBindingNavigator.BindingSource = Me.FormulasBindingSource
        Me.FormulasBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FormulasBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FormulasBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FormulasBindingNavigatorSaveItem})
        Me.FormulasBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FormulasBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FormulasBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FormulasBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FormulasBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FormulasBindingNavigator.Name = "FormulasBindingNavigator"
        Me.FormulasBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FormulasBindingNavigator.Size = New System.Drawing.Size(613, 25)
        Me.FormulasBindingNavigator.TabIndex = 11
        Me.FormulasBindingNavigator.Text = "BindingNavigator1"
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
        'FormulasBindingSource
        '
        Me.FormulasBindingSource.DataMember = "formulas"
        Me.FormulasBindingSource.DataSource = Me.CH2DataSet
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
        'FormulasBindingNavigatorSaveItem
        '
        Me.FormulasBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FormulasBindingNavigatorSaveItem.Image = CType(resources.GetObject("FormulasBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FormulasBindingNavigatorSaveItem.Name = "FormulasBindingNavigatorSaveItem"
        Me.FormulasBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FormulasBindingNavigatorSaveItem.Text = "Save Data"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.ListBox3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.AutoScroll = True
        Me.SplitContainer2.Panel2.Controls.Add(Label1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.ComboBox1)
        Me.SplitContainer2.Panel2.Controls.Add(DescripcionLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DescripcionTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(TipoLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Nombre_horaLabel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Nombre_horaTextBox)
        Me.SplitContainer2.Panel2.Controls.Add(Me.FormulasBindingNavigator)
        Me.SplitContainer2.Size = New System.Drawing.Size(768, 484)
        Me.SplitContainer2.SplitterDistance = 151
        Me.SplitContainer2.TabIndex = 13
        '
        'ListBox3
        '
        Me.ListBox3.DataSource = Me.FormulasBindingSource
        Me.ListBox3.DisplayMember = "nombre_hora"
        Me.ListBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(0, 0)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(151, 472)
        Me.ListBox3.TabIndex = 0
        Me.ListBox3.ValueMember = "id"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.FormulaTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(112, 164)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(489, 308)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(249, 265)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 23)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "Limpiar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(233, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 88)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Label2"
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.PalabrasreservadasBindingSource
        Me.ListBox1.DisplayMember = "Nombre"
        Me.ListBox1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(6, 9)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(221, 88)
        Me.ListBox1.TabIndex = 22
        Me.ListBox1.ValueMember = "id"
        '
        'PalabrasreservadasBindingSource
        '
        Me.PalabrasreservadasBindingSource.DataMember = "Palabras_reservadas"
        Me.PalabrasreservadasBindingSource.DataSource = Me.CH2DataSet
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(369, 265)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Validar fórmula"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormulaTextBox
        '
        Me.FormulaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormulasBindingSource, "formula", True))
        Me.FormulaTextBox.Location = New System.Drawing.Point(6, 103)
        Me.FormulaTextBox.Multiline = True
        Me.FormulaTextBox.Name = "FormulaTextBox"
        Me.FormulaTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.FormulaTextBox.Size = New System.Drawing.Size(477, 156)
        Me.FormulaTextBox.TabIndex = 30
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FormulasBindingSource, "tipo", True))
        Me.ComboBox1.DataSource = Me.TipoformulasBindingSource
        Me.ComboBox1.DisplayMember = "tipo"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(111, 81)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 33
        Me.ComboBox1.ValueMember = "id"
        '
        'TipoformulasBindingSource
        '
        Me.TipoformulasBindingSource.DataMember = "Tipo_formulas"
        Me.TipoformulasBindingSource.DataSource = Me.CH2DataSet
        '
        'DescripcionTextBox
        '
        Me.DescripcionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormulasBindingSource, "Descripcion", True))
        Me.DescripcionTextBox.Location = New System.Drawing.Point(111, 108)
        Me.DescripcionTextBox.Multiline = True
        Me.DescripcionTextBox.Name = "DescripcionTextBox"
        Me.DescripcionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.DescripcionTextBox.Size = New System.Drawing.Size(450, 50)
        Me.DescripcionTextBox.TabIndex = 32
        '
        'Nombre_horaTextBox
        '
        Me.Nombre_horaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormulasBindingSource, "nombre_hora", True))
        Me.Nombre_horaTextBox.Location = New System.Drawing.Point(111, 55)
        Me.Nombre_horaTextBox.MaxLength = 50
        Me.Nombre_horaTextBox.Name = "Nombre_horaTextBox"
        Me.Nombre_horaTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Nombre_horaTextBox.TabIndex = 29
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT * FROM formulas"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""D:\Documents and Settings\ObroVia\Escr" & _
            "itorio\ConrtrolHorario\CH2.mdb"""
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `formulas` (`nombre_hora`, `formula`, `tipo`, `Descripcion`) VALUES (" & _
            "?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("nombre_hora", System.Data.OleDb.OleDbType.VarWChar, 0, "nombre_hora"), New System.Data.OleDb.OleDbParameter("formula", System.Data.OleDb.OleDbType.LongVarWChar, 0, "formula"), New System.Data.OleDb.OleDbParameter("tipo", System.Data.OleDb.OleDbType.[Integer], 0, "tipo"), New System.Data.OleDb.OleDbParameter("Descripcion", System.Data.OleDb.OleDbType.LongVarWChar, 0, "Descripcion")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE `formulas` SET `nombre_hora` = ?, `formula` = ?, `tipo` = ?, `Descripcion`" & _
            " = ? WHERE ((`id` = ?))"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("nombre_hora", System.Data.OleDb.OleDbType.VarWChar, 0, "nombre_hora"), New System.Data.OleDb.OleDbParameter("formula", System.Data.OleDb.OleDbType.LongVarWChar, 0, "formula"), New System.Data.OleDb.OleDbParameter("tipo", System.Data.OleDb.OleDbType.[Integer], 0, "tipo"), New System.Data.OleDb.OleDbParameter("Descripcion", System.Data.OleDb.OleDbType.LongVarWChar, 0, "Descripcion"), New System.Data.OleDb.OleDbParameter("Original_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "id", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM `formulas` WHERE ((`id` = ?))"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "id", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "formulas", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("id", "id"), New System.Data.Common.DataColumnMapping("nombre_hora", "nombre_hora"), New System.Data.Common.DataColumnMapping("formula", "formula"), New System.Data.Common.DataColumnMapping("tipo", "tipo"), New System.Data.Common.DataColumnMapping("Descripcion", "Descripcion")})})
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'FormulasTableAdapter
        '
        Me.FormulasTableAdapter.ClearBeforeFill = True
        '
        'Tipo_formulasTableAdapter
        '
        Me.Tipo_formulasTableAdapter.ClearBeforeFill = True
        '
        'Palabras_reservadasTableAdapter
        '
        Me.Palabras_reservadasTableAdapter.ClearBeforeFill = True
        '
        'F_formulas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 484)
        Me.Controls.Add(Me.SplitContainer2)
        Me.MinimizeBox = False
        Me.Name = "F_formulas"
        Me.Text = "Fórmulas"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.FormulasBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FormulasBindingNavigator.ResumeLayout(False)
        Me.FormulasBindingNavigator.PerformLayout()
        CType(Me.FormulasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PalabrasreservadasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoformulasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CH2DataSet As ControlHorarioNet.CH2DataSet
    Friend WithEvents FormulasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FormulasTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.formulasTableAdapter
    Friend WithEvents FormulasBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents FormulasBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TipoformulasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tipo_formulasTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.Tipo_formulasTableAdapter
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DescripcionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FormulaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nombre_horaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PalabrasreservadasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Palabras_reservadasTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.Palabras_reservadasTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
