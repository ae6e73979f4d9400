<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_calendarios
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
        Dim Label3 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_calendarios))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.tipo_calendario = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipo_dia = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.IdhorarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Vacaciones = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Combo_tipoDia = New System.Windows.Forms.ComboBox()
        Me.NumericHasta = New System.Windows.Forms.NumericUpDown()
        Me.NumericDesde = New System.Windows.Forms.NumericUpDown()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Combo_Horario = New System.Windows.Forms.ComboBox()
        Me.FechaDesde = New System.Windows.Forms.DateTimePicker()
        Me.FechaHasta = New System.Windows.Forms.DateTimePicker()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Calendario_fechaini = New System.Windows.Forms.DateTimePicker()
        Me.Calendario_fechafin = New System.Windows.Forms.DateTimePicker()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.CalendariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CH2DataSet = New ControlHorarioNet.CH2DataSet()
        Me.Temp_calendarioDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TipodiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.HorariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Temp_calendarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CalendariosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.CalendariosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Calendario_hasta = New System.Windows.Forms.DateTimePicker()
        Me.NombreTextBox = New System.Windows.Forms.TextBox()
        Me.Calendario_desde = New System.Windows.Forms.DateTimePicker()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TipodiaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HorariosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CalendariosTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.CalendariosTableAdapter()
        Me.Tipo_diaTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.tipo_diaTableAdapter()
        Me.HorariosTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.HorariosTableAdapter()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericHasta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericDesde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.CalendariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp_calendarioDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipodiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp_calendarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.CalendariosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CalendariosBindingNavigator.SuspendLayout()
        CType(Me.TipodiaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorariosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(8, 52)
        Label3.Name = "NombreLabel"
        Label3.Size = New System.Drawing.Size(47, 13)
        Label3.TabIndex = 2
        Label3.Text = "Nombre:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tipo_calendario, Me.Dia, Me.FechaDataGridViewTextBoxColumn, Me.tipo_dia, Me.IdhorarioDataGridViewTextBoxColumn, Me.Vacaciones})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 89)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(675, 102)
        Me.DataGridView1.TabIndex = 5
        '
        'tipo_calendario
        '
        Me.tipo_calendario.DataPropertyName = "tipo_calendario"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Gray
        Me.tipo_calendario.DefaultCellStyle = DataGridViewCellStyle1
        Me.tipo_calendario.HeaderText = "T"
        Me.tipo_calendario.Name = "tipo_calendario"
        Me.tipo_calendario.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tipo_calendario.Width = 25
        '
        'Dia
        '
        Me.Dia.DataPropertyName = "dia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Gray
        Me.Dia.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dia.HeaderText = "Dia"
        Me.Dia.Name = "Dia"
        Me.Dia.ReadOnly = True
        Me.Dia.Width = 28
        '
        'FechaDataGridViewTextBoxColumn
        '
        Me.FechaDataGridViewTextBoxColumn.DataPropertyName = "fecha"
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Gray
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.FechaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.FechaDataGridViewTextBoxColumn.HeaderText = "fecha"
        Me.FechaDataGridViewTextBoxColumn.Name = "FechaDataGridViewTextBoxColumn"
        Me.FechaDataGridViewTextBoxColumn.ReadOnly = True
        Me.FechaDataGridViewTextBoxColumn.Width = 80
        '
        'tipo_dia
        '
        Me.tipo_dia.DataPropertyName = "tipo_dia"
        Me.tipo_dia.HeaderText = "tipo_dia"
        Me.tipo_dia.Name = "tipo_dia"
        Me.tipo_dia.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tipo_dia.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'IdhorarioDataGridViewTextBoxColumn
        '
        Me.IdhorarioDataGridViewTextBoxColumn.DataPropertyName = "id_horario"
        Me.IdhorarioDataGridViewTextBoxColumn.HeaderText = "id_horario"
        Me.IdhorarioDataGridViewTextBoxColumn.Name = "IdhorarioDataGridViewTextBoxColumn"
        Me.IdhorarioDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IdhorarioDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IdhorarioDataGridViewTextBoxColumn.Width = 200
        '
        'Vacaciones
        '
        Me.Vacaciones.DataPropertyName = "vacaciones"
        Me.Vacaciones.FalseValue = "false"
        Me.Vacaciones.HeaderText = "Vacaciones"
        Me.Vacaciones.Name = "Vacaciones"
        Me.Vacaciones.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Vacaciones.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Vacaciones.TrueValue = "true"
        Me.Vacaciones.Width = 70
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Calendario_fechaini)
        Me.Panel1.Controls.Add(Me.Calendario_fechafin)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(675, 86)
        Me.Panel1.TabIndex = 4
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(269, 6)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(70, 23)
        Me.Button7.TabIndex = 12
        Me.Button7.Text = "Imprimir"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Combo_tipoDia)
        Me.GroupBox1.Controls.Add(Me.NumericHasta)
        Me.GroupBox1.Controls.Add(Me.NumericDesde)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Combo_Horario)
        Me.GroupBox1.Controls.Add(Me.FechaDesde)
        Me.GroupBox1.Controls.Add(Me.FechaHasta)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(656, 48)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Programación  múltiple"
        '
        'Combo_tipoDia
        '
        Me.Combo_tipoDia.DisplayMember = "Descripcion"
        Me.Combo_tipoDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_tipoDia.FormattingEnabled = True
        Me.Combo_tipoDia.Location = New System.Drawing.Point(9, 18)
        Me.Combo_tipoDia.Name = "Combo_tipoDia"
        Me.Combo_tipoDia.Size = New System.Drawing.Size(79, 21)
        Me.Combo_tipoDia.TabIndex = 10
        Me.Combo_tipoDia.ValueMember = "id"
        '
        'NumericHasta
        '
        Me.NumericHasta.Location = New System.Drawing.Point(328, 17)
        Me.NumericHasta.Name = "NumericHasta"
        Me.NumericHasta.Size = New System.Drawing.Size(40, 20)
        Me.NumericHasta.TabIndex = 9
        '
        'NumericDesde
        '
        Me.NumericDesde.Location = New System.Drawing.Point(283, 17)
        Me.NumericDesde.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericDesde.Name = "NumericDesde"
        Me.NumericDesde.Size = New System.Drawing.Size(39, 20)
        Me.NumericDesde.TabIndex = 8
        Me.NumericDesde.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(573, 15)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Aplicar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Combo_Horario
        '
        Me.Combo_Horario.DisplayMember = "Nombre"
        Me.Combo_Horario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Horario.FormattingEnabled = True
        Me.Combo_Horario.Location = New System.Drawing.Point(94, 17)
        Me.Combo_Horario.Name = "Combo_Horario"
        Me.Combo_Horario.Size = New System.Drawing.Size(183, 21)
        Me.Combo_Horario.TabIndex = 5
        Me.Combo_Horario.ValueMember = "id"
        '
        'FechaDesde
        '
        Me.FechaDesde.CustomFormat = "dd/MM/yyyy"
        Me.FechaDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FechaDesde.Location = New System.Drawing.Point(374, 17)
        Me.FechaDesde.Name = "FechaDesde"
        Me.FechaDesde.ShowUpDown = True
        Me.FechaDesde.Size = New System.Drawing.Size(93, 20)
        Me.FechaDesde.TabIndex = 3
        Me.FechaDesde.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'FechaHasta
        '
        Me.FechaHasta.CustomFormat = "dd/MM/yyyy"
        Me.FechaHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.FechaHasta.Location = New System.Drawing.Point(473, 17)
        Me.FechaHasta.Name = "FechaHasta"
        Me.FechaHasta.ShowUpDown = True
        Me.FechaHasta.Size = New System.Drawing.Size(93, 20)
        Me.FechaHasta.TabIndex = 4
        Me.FechaHasta.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(205, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Filtrar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Calendario_fechaini
        '
        Me.Calendario_fechaini.CustomFormat = "dd/MM/yyyy"
        Me.Calendario_fechaini.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Calendario_fechaini.Location = New System.Drawing.Point(7, 6)
        Me.Calendario_fechaini.Name = "Calendario_fechaini"
        Me.Calendario_fechaini.ShowUpDown = True
        Me.Calendario_fechaini.Size = New System.Drawing.Size(93, 20)
        Me.Calendario_fechaini.TabIndex = 1
        Me.Calendario_fechaini.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Calendario_fechafin
        '
        Me.Calendario_fechafin.CustomFormat = "dd/MM/yyyy"
        Me.Calendario_fechafin.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Calendario_fechafin.Location = New System.Drawing.Point(106, 6)
        Me.Calendario_fechafin.Name = "Calendario_fechafin"
        Me.Calendario_fechafin.ShowUpDown = True
        Me.Calendario_fechafin.Size = New System.Drawing.Size(93, 20)
        Me.Calendario_fechafin.TabIndex = 2
        Me.Calendario_fechafin.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.Temp_calendarioDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(857, 449)
        Me.SplitContainer1.SplitterDistance = 167
        Me.SplitContainer1.TabIndex = 19
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.CalendariosBindingSource
        Me.ListBox1.DisplayMember = "Nombre"
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(167, 446)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.ValueMember = "id"
        '
        'CalendariosBindingSource
        '
        Me.CalendariosBindingSource.DataMember = "Calendarios"
        Me.CalendariosBindingSource.DataSource = Me.CH2DataSet
        '
        'CH2DataSet
        '
        Me.CH2DataSet.DataSetName = "CH2DataSet"
        Me.CH2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Temp_calendarioDataGridView
        '
        Me.Temp_calendarioDataGridView.AllowUserToAddRows = False
        Me.Temp_calendarioDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Temp_calendarioDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Temp_calendarioDataGridView.AutoGenerateColumns = False
        Me.Temp_calendarioDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Temp_calendarioDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Temp_calendarioDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn1})
        Me.Temp_calendarioDataGridView.DataSource = Me.Temp_calendarioBindingSource
        Me.Temp_calendarioDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Temp_calendarioDataGridView.Location = New System.Drawing.Point(0, 156)
        Me.Temp_calendarioDataGridView.Name = "Temp_calendarioDataGridView"
        Me.Temp_calendarioDataGridView.Size = New System.Drawing.Size(686, 293)
        Me.Temp_calendarioDataGridView.TabIndex = 20
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "tipo_calendario"
        Me.DataGridViewTextBoxColumn5.HeaderText = "T"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 30
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "dia"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Dia"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "fecha"
        Me.DataGridViewTextBoxColumn2.HeaderText = "fecha"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "tipo_dia"
        Me.DataGridViewTextBoxColumn4.DataSource = Me.TipodiaBindingSource
        Me.DataGridViewTextBoxColumn4.DisplayMember = "Descripcion"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tipo dia"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn4.ValueMember = "id"
        '
        'TipodiaBindingSource
        '
        Me.TipodiaBindingSource.DataMember = "tipo_dia"
        Me.TipodiaBindingSource.DataSource = Me.CH2DataSet
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "id_horario"
        Me.DataGridViewTextBoxColumn3.DataSource = Me.HorariosBindingSource
        Me.DataGridViewTextBoxColumn3.DisplayMember = "Nombre"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Horario"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn3.ValueMember = "id"
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'HorariosBindingSource
        '
        Me.HorariosBindingSource.DataMember = "Horarios"
        Me.HorariosBindingSource.DataSource = Me.CH2DataSet
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "vacaciones"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Vacaciones"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'Temp_calendarioBindingSource
        '
        Me.Temp_calendarioBindingSource.DataMember = "Temp_calendario"
        Me.Temp_calendarioBindingSource.DataSource = Me.CH2DataSet
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.CalendariosBindingNavigator)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Controls.Add(Me.Calendario_hasta)
        Me.Panel2.Controls.Add(Me.NombreTextBox)
        Me.Panel2.Controls.Add(Me.Calendario_desde)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(686, 156)
        Me.Panel2.TabIndex = 26
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(3, 90)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(476, 11)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Periodo:"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(344, 115)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(135, 23)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Programación múltiple"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CalendariosBindingNavigator
        '
        Me.CalendariosBindingNavigator.AddNewItem = Nothing
        Me.CalendariosBindingNavigator.BindingSource = Me.CalendariosBindingSource
        Me.CalendariosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CalendariosBindingNavigator.DeleteItem = Nothing
        Me.CalendariosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.CalendariosBindingNavigatorSaveItem, Me.ToolStripButton1, Me.ToolStripSeparator1})
        Me.CalendariosBindingNavigator.Items.Add(Me.ToolStripButton2)
        Me.CalendariosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CalendariosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CalendariosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CalendariosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CalendariosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CalendariosBindingNavigator.Name = "CalendariosBindingNavigator"
        Me.CalendariosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CalendariosBindingNavigator.Size = New System.Drawing.Size(686, 25)
        Me.CalendariosBindingNavigator.TabIndex = 20
        Me.CalendariosBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'CalendariosBindingNavigatorSaveItem
        '
        Me.CalendariosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CalendariosBindingNavigatorSaveItem.Image = CType(resources.GetObject("CalendariosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CalendariosBindingNavigatorSaveItem.Name = "CalendariosBindingNavigatorSaveItem"
        Me.CalendariosBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CalendariosBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Imprimir"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Calendario_hasta
        '
        Me.Calendario_hasta.CustomFormat = "dd/MM/yyyy"
        Me.Calendario_hasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Calendario_hasta.Location = New System.Drawing.Point(156, 116)
        Me.Calendario_hasta.Name = "Calendario_hasta"
        Me.Calendario_hasta.Size = New System.Drawing.Size(93, 20)
        Me.Calendario_hasta.TabIndex = 22
        Me.Calendario_hasta.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'NombreTextBox
        '
        Me.NombreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CalendariosBindingSource, "Nombre", True))
        Me.NombreTextBox.Location = New System.Drawing.Point(56, 49)
        Me.NombreTextBox.MaxLength = 50
        Me.NombreTextBox.Name = "NombreTextBox"
        Me.NombreTextBox.Size = New System.Drawing.Size(231, 20)
        Me.NombreTextBox.TabIndex = 3
        '
        'Calendario_desde
        '
        Me.Calendario_desde.CustomFormat = "dd/MM/yyyy"
        Me.Calendario_desde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Calendario_desde.Location = New System.Drawing.Point(57, 116)
        Me.Calendario_desde.Name = "Calendario_desde"
        Me.Calendario_desde.Size = New System.Drawing.Size(93, 20)
        Me.Calendario_desde.TabIndex = 21
        Me.Calendario_desde.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(255, 115)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 23)
        Me.Button5.TabIndex = 23
        Me.Button5.Text = "Filtrar"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TipodiaBindingSource1
        '
        Me.TipodiaBindingSource1.DataMember = "tipo_dia"
        Me.TipodiaBindingSource1.DataSource = Me.CH2DataSet
        '
        'HorariosBindingSource1
        '
        Me.HorariosBindingSource1.DataMember = "Horarios"
        Me.HorariosBindingSource1.DataSource = Me.CH2DataSet
        '
        'CalendariosTableAdapter
        '
        Me.CalendariosTableAdapter.ClearBeforeFill = True
        '
        'Tipo_diaTableAdapter
        '
        Me.Tipo_diaTableAdapter.ClearBeforeFill = True
        '
        'HorariosTableAdapter
        '
        Me.HorariosTableAdapter.ClearBeforeFill = True
        '
        'F_calendarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(857, 449)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MinimizeBox = False
        Me.Name = "F_calendarios"
        Me.Text = "Calendarios"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.NumericHasta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericDesde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.CalendariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp_calendarioDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipodiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp_calendarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.CalendariosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CalendariosBindingNavigator.ResumeLayout(False)
        Me.CalendariosBindingNavigator.PerformLayout()
        CType(Me.TipodiaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorariosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents tipo_calendario As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tipo_dia As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents IdhorarioDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Vacaciones As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Combo_tipoDia As System.Windows.Forms.ComboBox
    Friend WithEvents NumericHasta As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericDesde As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Combo_Horario As System.Windows.Forms.ComboBox
    Friend WithEvents FechaDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents FechaHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Calendario_fechaini As System.Windows.Forms.DateTimePicker
    Friend WithEvents Calendario_fechafin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents CH2DataSet As ControlHorarioNet.CH2DataSet
    Friend WithEvents CalendariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CalendariosTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.CalendariosTableAdapter
    Friend WithEvents CalendariosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CalendariosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents NombreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Temp_calendarioDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Temp_calendarioBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TipodiaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tipo_diaTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.tipo_diaTableAdapter
    Friend WithEvents HorariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HorariosTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.HorariosTableAdapter
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TipodiaBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents HorariosBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Calendario_desde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Calendario_hasta As System.Windows.Forms.DateTimePicker
End Class
