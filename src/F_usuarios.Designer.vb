Partial Class F_usuarios
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_usuarios))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ObservacionesLabel As System.Windows.Forms.Label
        Dim Correo_electronicoLabel As System.Windows.Forms.Label
        Dim MovilLabel As System.Windows.Forms.Label
        Dim TelefonoLabel As System.Windows.Forms.Label
        Dim Domi_CPLabel As System.Windows.Forms.Label
        Dim Domi_ProvinciaLabel As System.Windows.Forms.Label
        Dim Domi_PoblacionLabel As System.Windows.Forms.Label
        Dim Domi_calleLabel As System.Windows.Forms.Label
        Dim NIFLabel As System.Windows.Forms.Label
        Dim Apellido2Label As System.Windows.Forms.Label
        Dim Apellido1Label As System.Windows.Forms.Label
        Dim NombreLabel As System.Windows.Forms.Label
        Dim Id_categoriaLabel As System.Windows.Forms.Label
        Dim Id_grupoLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim EmpresaLabel As System.Windows.Forms.Label
        Dim CentroLabel As System.Windows.Forms.Label
        Dim AfiliacionLabel As System.Windows.Forms.Label
        Dim CodigoLabel As System.Windows.Forms.Label
        Dim Nombre_padreLabel As System.Windows.Forms.Label
        Dim Nombre_madreLabel As System.Windows.Forms.Label
        Dim Nombre_conyugeLabel As System.Windows.Forms.Label
        Dim EstudiosLabel As System.Windows.Forms.Label
        Dim Fecha_nacimientoLabel As System.Windows.Forms.Label
        Dim SexoLabel As System.Windows.Forms.Label
        Dim Temp_IndfLabel As System.Windows.Forms.Label
        Dim Parc_CompLabel As System.Windows.Forms.Label
        Dim AntiguedadLabel As System.Windows.Forms.Label
        Dim Antiguedad_trienioLabel As System.Windows.Forms.Label
        Dim Forma_pagoLabel As System.Windows.Forms.Label
        Dim Cuenta_bancariaLabel As System.Windows.Forms.Label
        Dim PlusLabel As System.Windows.Forms.Label
        Dim HorasLabel As System.Windows.Forms.Label
        Dim GratifLabel As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Me.UsuariosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.UsuariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CH2DataSet = New ControlHorarioNet.CH2DataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.UsuariosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Temp_TarjetasDataGridView = New System.Windows.Forms.DataGridView
        Me.DG1_id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG1_id_usuario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG1_fecha_desde = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG1_fecha_hasta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG1_tarjeta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG1_activa = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DG1_tipo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Temp_TarjetasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TarjetasDataGridView = New System.Windows.Forms.DataGridView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.tipo_calendario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Dia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FechaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipo_dia = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TipodiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IdhorarioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.HorariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vacaciones = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TempcalendarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.fecha_calendario_hasta = New System.Windows.Forms.DateTimePicker
        Me.fecha_calendario_desde = New System.Windows.Forms.DateTimePicker
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.id = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tipo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Numero_Terminal = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tarjeta = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FechaHora = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.entrada_salida = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TipomovimientoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.codigo_incidencia = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.IncidenciasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubCodigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.habilitado = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ID_usuario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TempmarcajesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.IncidenciasBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CH2DataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.DateTimeMarcaje = New System.Windows.Forms.DateTimePicker
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Fecha_marcajes_hasta = New System.Windows.Forms.DateTimePicker
        Me.Fecha_marcajes_desde = New System.Windows.Forms.DateTimePicker
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Temp_resultadosDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.IrAMarcajesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IrACalendarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Temp_resultadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.Fecha_resultados_hasta = New System.Windows.Forms.DateTimePicker
        Me.Fecha_resultados_desde = New System.Windows.Forms.DateTimePicker
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Temp_resultados_detalleDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dsubcodigo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Temp_resultados_detalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboTipoListado = New System.Windows.Forms.ComboBox
        Me.TipodiaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HorariosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GruposBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Usuarios_ContratosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TipocalendarioBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Calendarios_diasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsuariosTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.UsuariosTableAdapter
        Me.GruposTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.GruposTableAdapter
        Me.Calendarios_diasTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.Calendarios_diasTableAdapter
        Me.HorariosTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.HorariosTableAdapter
        Me.Tipo_calendarioTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.tipo_calendarioTableAdapter
        Me.Tipo_diaTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.tipo_diaTableAdapter
        Me.Tipo_movimientoTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.Tipo_movimientoTableAdapter
        Me.Tipo_aplicarTableAdapter1 = New ControlHorarioNet.CH2DataSetTableAdapters.tipo_aplicarTableAdapter
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ObservacionesTextBox = New System.Windows.Forms.TextBox
        Me.Domi_calleTextBox = New System.Windows.Forms.TextBox
        Me.Domi_PoblacionTextBox = New System.Windows.Forms.TextBox
        Me.SexoTextBox = New System.Windows.Forms.TextBox
        Me.Domi_ProvinciaTextBox = New System.Windows.Forms.TextBox
        Me.Fecha_nacimientoDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Domi_CPTextBox = New System.Windows.Forms.TextBox
        Me.EstudiosTextBox = New System.Windows.Forms.TextBox
        Me.TelefonoTextBox = New System.Windows.Forms.TextBox
        Me.Nombre_conyugeTextBox = New System.Windows.Forms.TextBox
        Me.MovilTextBox = New System.Windows.Forms.TextBox
        Me.Nombre_madreTextBox = New System.Windows.Forms.TextBox
        Me.Correo_electronicoTextBox = New System.Windows.Forms.TextBox
        Me.Nombre_padreTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Usuarios_ContratosDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_id_usuario = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_fecha_inicio = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_fecha_final = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DG_horas_mensuales = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Temp_IndfTextBox = New System.Windows.Forms.TextBox
        Me.Parc_CompTextBox = New System.Windows.Forms.TextBox
        Me.GratifTextBox = New System.Windows.Forms.TextBox
        Me.AntiguedadDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.HorasTextBox = New System.Windows.Forms.TextBox
        Me.Antiguedad_trienioTextBox = New System.Windows.Forms.TextBox
        Me.PlusTextBox = New System.Windows.Forms.TextBox
        Me.Forma_pagoTextBox = New System.Windows.Forms.TextBox
        Me.Cuenta_bancariaTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.CategoriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Id_grupoComboBox = New System.Windows.Forms.ComboBox
        Me.NombreTextBox = New System.Windows.Forms.TextBox
        Me.Apellido1TextBox = New System.Windows.Forms.TextBox
        Me.Apellido2TextBox = New System.Windows.Forms.TextBox
        Me.NIFTextBox = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.EmpresaTextBox = New System.Windows.Forms.TextBox
        Me.CentroTextBox = New System.Windows.Forms.TextBox
        Me.AfiliacionTextBox = New System.Windows.Forms.TextBox
        Me.CodigoTextBox = New System.Windows.Forms.TextBox
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.IncidenciasTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.IncidenciasTableAdapter
        Me.Usuarios_ContratosTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.Usuarios_ContratosTableAdapter
        Me.CategoriasTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.CategoriasTableAdapter
        ObservacionesLabel = New System.Windows.Forms.Label
        Correo_electronicoLabel = New System.Windows.Forms.Label
        MovilLabel = New System.Windows.Forms.Label
        TelefonoLabel = New System.Windows.Forms.Label
        Domi_CPLabel = New System.Windows.Forms.Label
        Domi_ProvinciaLabel = New System.Windows.Forms.Label
        Domi_PoblacionLabel = New System.Windows.Forms.Label
        Domi_calleLabel = New System.Windows.Forms.Label
        NIFLabel = New System.Windows.Forms.Label
        Apellido2Label = New System.Windows.Forms.Label
        Apellido1Label = New System.Windows.Forms.Label
        NombreLabel = New System.Windows.Forms.Label
        Id_categoriaLabel = New System.Windows.Forms.Label
        Id_grupoLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        EmpresaLabel = New System.Windows.Forms.Label
        CentroLabel = New System.Windows.Forms.Label
        AfiliacionLabel = New System.Windows.Forms.Label
        CodigoLabel = New System.Windows.Forms.Label
        Nombre_padreLabel = New System.Windows.Forms.Label
        Nombre_madreLabel = New System.Windows.Forms.Label
        Nombre_conyugeLabel = New System.Windows.Forms.Label
        EstudiosLabel = New System.Windows.Forms.Label
        Fecha_nacimientoLabel = New System.Windows.Forms.Label
        SexoLabel = New System.Windows.Forms.Label
        Temp_IndfLabel = New System.Windows.Forms.Label
        Parc_CompLabel = New System.Windows.Forms.Label
        AntiguedadLabel = New System.Windows.Forms.Label
        Antiguedad_trienioLabel = New System.Windows.Forms.Label
        Forma_pagoLabel = New System.Windows.Forms.Label
        Cuenta_bancariaLabel = New System.Windows.Forms.Label
        PlusLabel = New System.Windows.Forms.Label
        HorasLabel = New System.Windows.Forms.Label
        GratifLabel = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        CType(Me.UsuariosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UsuariosBindingNavigator.SuspendLayout()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Temp_TarjetasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp_TarjetasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TarjetasDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipodiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempcalendarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipomovimientoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncidenciasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempmarcajesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.IncidenciasBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH2DataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.Temp_resultadosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Temp_resultadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Temp_resultados_detalleDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp_resultados_detalleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.TipodiaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorariosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Usuarios_ContratosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipocalendarioBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Calendarios_diasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Usuarios_ContratosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.CategoriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ObservacionesLabel
        '
        ObservacionesLabel.AutoSize = True
        ObservacionesLabel.Location = New System.Drawing.Point(6, 220)
        ObservacionesLabel.Name = "ObservacionesLabel"
        ObservacionesLabel.Size = New System.Drawing.Size(81, 13)
        ObservacionesLabel.TabIndex = 178
        ObservacionesLabel.Text = "Observaciones:"
        '
        'Correo_electronicoLabel
        '
        Correo_electronicoLabel.AutoSize = True
        Correo_electronicoLabel.Location = New System.Drawing.Point(381, 85)
        Correo_electronicoLabel.Name = "Correo_electronicoLabel"
        Correo_electronicoLabel.Size = New System.Drawing.Size(35, 13)
        Correo_electronicoLabel.TabIndex = 176
        Correo_electronicoLabel.Text = "Email:"
        '
        'MovilLabel
        '
        MovilLabel.AutoSize = True
        MovilLabel.Location = New System.Drawing.Point(381, 59)
        MovilLabel.Name = "MovilLabel"
        MovilLabel.Size = New System.Drawing.Size(35, 13)
        MovilLabel.TabIndex = 173
        MovilLabel.Text = "Movil:"
        '
        'TelefonoLabel
        '
        TelefonoLabel.AutoSize = True
        TelefonoLabel.Location = New System.Drawing.Point(381, 33)
        TelefonoLabel.Name = "TelefonoLabel"
        TelefonoLabel.Size = New System.Drawing.Size(52, 13)
        TelefonoLabel.TabIndex = 171
        TelefonoLabel.Text = "Telefono:"
        '
        'Domi_CPLabel
        '
        Domi_CPLabel.AutoSize = True
        Domi_CPLabel.Location = New System.Drawing.Point(6, 111)
        Domi_CPLabel.Name = "Domi_CPLabel"
        Domi_CPLabel.Size = New System.Drawing.Size(24, 13)
        Domi_CPLabel.TabIndex = 169
        Domi_CPLabel.Text = "CP:"
        '
        'Domi_ProvinciaLabel
        '
        Domi_ProvinciaLabel.AutoSize = True
        Domi_ProvinciaLabel.Location = New System.Drawing.Point(6, 85)
        Domi_ProvinciaLabel.Name = "Domi_ProvinciaLabel"
        Domi_ProvinciaLabel.Size = New System.Drawing.Size(54, 13)
        Domi_ProvinciaLabel.TabIndex = 167
        Domi_ProvinciaLabel.Text = "Provincia:"
        '
        'Domi_PoblacionLabel
        '
        Domi_PoblacionLabel.AutoSize = True
        Domi_PoblacionLabel.Location = New System.Drawing.Point(6, 59)
        Domi_PoblacionLabel.Name = "Domi_PoblacionLabel"
        Domi_PoblacionLabel.Size = New System.Drawing.Size(57, 13)
        Domi_PoblacionLabel.TabIndex = 165
        Domi_PoblacionLabel.Text = "Poblacion:"
        '
        'Domi_calleLabel
        '
        Domi_calleLabel.AutoSize = True
        Domi_calleLabel.Location = New System.Drawing.Point(6, 33)
        Domi_calleLabel.Name = "Domi_calleLabel"
        Domi_calleLabel.Size = New System.Drawing.Size(52, 13)
        Domi_calleLabel.TabIndex = 157
        Domi_calleLabel.Text = "Domicilio:"
        '
        'NIFLabel
        '
        NIFLabel.AutoSize = True
        NIFLabel.Location = New System.Drawing.Point(10, 60)
        NIFLabel.Name = "NIFLabel"
        NIFLabel.Size = New System.Drawing.Size(29, 13)
        NIFLabel.TabIndex = 155
        NIFLabel.Text = "DNI:"
        '
        'Apellido2Label
        '
        Apellido2Label.AutoSize = True
        Apellido2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Apellido2Label.Location = New System.Drawing.Point(425, 32)
        Apellido2Label.Name = "Apellido2Label"
        Apellido2Label.Size = New System.Drawing.Size(53, 13)
        Apellido2Label.TabIndex = 153
        Apellido2Label.Text = "Apellido2:"
        '
        'Apellido1Label
        '
        Apellido1Label.AutoSize = True
        Apellido1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Apellido1Label.Location = New System.Drawing.Point(233, 32)
        Apellido1Label.Name = "Apellido1Label"
        Apellido1Label.Size = New System.Drawing.Size(53, 13)
        Apellido1Label.TabIndex = 152
        Apellido1Label.Text = "Apellido1:"
        '
        'NombreLabel
        '
        NombreLabel.AutoSize = True
        NombreLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NombreLabel.Location = New System.Drawing.Point(10, 32)
        NombreLabel.Name = "NombreLabel"
        NombreLabel.Size = New System.Drawing.Size(47, 13)
        NombreLabel.TabIndex = 150
        NombreLabel.Text = "Nombre:"
        '
        'Id_categoriaLabel
        '
        Id_categoriaLabel.AutoSize = True
        Id_categoriaLabel.Location = New System.Drawing.Point(426, 91)
        Id_categoriaLabel.Name = "Id_categoriaLabel"
        Id_categoriaLabel.Size = New System.Drawing.Size(55, 13)
        Id_categoriaLabel.TabIndex = 148
        Id_categoriaLabel.Text = "Categoria:"
        '
        'Id_grupoLabel
        '
        Id_grupoLabel.AutoSize = True
        Id_grupoLabel.Location = New System.Drawing.Point(10, 144)
        Id_grupoLabel.Name = "Id_grupoLabel"
        Id_grupoLabel.Size = New System.Drawing.Size(39, 13)
        Id_grupoLabel.TabIndex = 146
        Id_grupoLabel.Text = "Grupo:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(233, 144)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(60, 13)
        Label1.TabIndex = 180
        Label1.Text = "Calendario:"
        '
        'EmpresaLabel
        '
        EmpresaLabel.AutoSize = True
        EmpresaLabel.Location = New System.Drawing.Point(10, 116)
        EmpresaLabel.Name = "EmpresaLabel"
        EmpresaLabel.Size = New System.Drawing.Size(51, 13)
        EmpresaLabel.TabIndex = 184
        EmpresaLabel.Text = "Empresa:"
        '
        'CentroLabel
        '
        CentroLabel.AutoSize = True
        CentroLabel.Location = New System.Drawing.Point(233, 116)
        CentroLabel.Name = "CentroLabel"
        CentroLabel.Size = New System.Drawing.Size(41, 13)
        CentroLabel.TabIndex = 185
        CentroLabel.Text = "Centro:"
        '
        'AfiliacionLabel
        '
        AfiliacionLabel.AutoSize = True
        AfiliacionLabel.Location = New System.Drawing.Point(10, 88)
        AfiliacionLabel.Name = "AfiliacionLabel"
        AfiliacionLabel.Size = New System.Drawing.Size(67, 13)
        AfiliacionLabel.TabIndex = 186
        AfiliacionLabel.Text = "Nº Afiliacion:"
        '
        'CodigoLabel
        '
        CodigoLabel.AutoSize = True
        CodigoLabel.Location = New System.Drawing.Point(233, 88)
        CodigoLabel.Name = "CodigoLabel"
        CodigoLabel.Size = New System.Drawing.Size(43, 13)
        CodigoLabel.TabIndex = 187
        CodigoLabel.Text = "Codigo:"
        '
        'Nombre_padreLabel
        '
        Nombre_padreLabel.AutoSize = True
        Nombre_padreLabel.Location = New System.Drawing.Point(381, 111)
        Nombre_padreLabel.Name = "Nombre_padreLabel"
        Nombre_padreLabel.Size = New System.Drawing.Size(77, 13)
        Nombre_padreLabel.TabIndex = 188
        Nombre_padreLabel.Text = "Nombre padre:"
        '
        'Nombre_madreLabel
        '
        Nombre_madreLabel.AutoSize = True
        Nombre_madreLabel.Location = New System.Drawing.Point(381, 137)
        Nombre_madreLabel.Name = "Nombre_madreLabel"
        Nombre_madreLabel.Size = New System.Drawing.Size(79, 13)
        Nombre_madreLabel.TabIndex = 189
        Nombre_madreLabel.Text = "Nombre madre:"
        '
        'Nombre_conyugeLabel
        '
        Nombre_conyugeLabel.AutoSize = True
        Nombre_conyugeLabel.Location = New System.Drawing.Point(381, 163)
        Nombre_conyugeLabel.Name = "Nombre_conyugeLabel"
        Nombre_conyugeLabel.Size = New System.Drawing.Size(91, 13)
        Nombre_conyugeLabel.TabIndex = 190
        Nombre_conyugeLabel.Text = "Nombre conyuge:"
        '
        'EstudiosLabel
        '
        EstudiosLabel.AutoSize = True
        EstudiosLabel.Location = New System.Drawing.Point(6, 194)
        EstudiosLabel.Name = "EstudiosLabel"
        EstudiosLabel.Size = New System.Drawing.Size(50, 13)
        EstudiosLabel.TabIndex = 191
        EstudiosLabel.Text = "Estudios:"
        '
        'Fecha_nacimientoLabel
        '
        Fecha_nacimientoLabel.AutoSize = True
        Fecha_nacimientoLabel.Location = New System.Drawing.Point(6, 140)
        Fecha_nacimientoLabel.Name = "Fecha_nacimientoLabel"
        Fecha_nacimientoLabel.Size = New System.Drawing.Size(94, 13)
        Fecha_nacimientoLabel.TabIndex = 192
        Fecha_nacimientoLabel.Text = "Fecha nacimiento:"
        '
        'SexoLabel
        '
        SexoLabel.AutoSize = True
        SexoLabel.Location = New System.Drawing.Point(6, 165)
        SexoLabel.Name = "SexoLabel"
        SexoLabel.Size = New System.Drawing.Size(34, 13)
        SexoLabel.TabIndex = 193
        SexoLabel.Text = "Sexo:"
        '
        'Temp_IndfLabel
        '
        Temp_IndfLabel.AutoSize = True
        Temp_IndfLabel.Location = New System.Drawing.Point(17, 34)
        Temp_IndfLabel.Name = "Temp_IndfLabel"
        Temp_IndfLabel.Size = New System.Drawing.Size(60, 13)
        Temp_IndfLabel.TabIndex = 194
        Temp_IndfLabel.Text = "Temp/Indf:"
        '
        'Parc_CompLabel
        '
        Parc_CompLabel.AutoSize = True
        Parc_CompLabel.Location = New System.Drawing.Point(17, 60)
        Parc_CompLabel.Name = "Parc_CompLabel"
        Parc_CompLabel.Size = New System.Drawing.Size(64, 13)
        Parc_CompLabel.TabIndex = 195
        Parc_CompLabel.Text = "Parc/Comp:"
        '
        'AntiguedadLabel
        '
        AntiguedadLabel.AutoSize = True
        AntiguedadLabel.Location = New System.Drawing.Point(17, 113)
        AntiguedadLabel.Name = "AntiguedadLabel"
        AntiguedadLabel.Size = New System.Drawing.Size(64, 13)
        AntiguedadLabel.TabIndex = 196
        AntiguedadLabel.Text = "Antigüedad:"
        '
        'Antiguedad_trienioLabel
        '
        Antiguedad_trienioLabel.AutoSize = True
        Antiguedad_trienioLabel.Location = New System.Drawing.Point(17, 87)
        Antiguedad_trienioLabel.Name = "Antiguedad_trienioLabel"
        Antiguedad_trienioLabel.Size = New System.Drawing.Size(42, 13)
        Antiguedad_trienioLabel.TabIndex = 197
        Antiguedad_trienioLabel.Text = "Trienio:"
        '
        'Forma_pagoLabel
        '
        Forma_pagoLabel.AutoSize = True
        Forma_pagoLabel.Location = New System.Drawing.Point(210, 34)
        Forma_pagoLabel.Name = "Forma_pagoLabel"
        Forma_pagoLabel.Size = New System.Drawing.Size(66, 13)
        Forma_pagoLabel.TabIndex = 198
        Forma_pagoLabel.Text = "Forma pago:"
        '
        'Cuenta_bancariaLabel
        '
        Cuenta_bancariaLabel.AutoSize = True
        Cuenta_bancariaLabel.Location = New System.Drawing.Point(212, 63)
        Cuenta_bancariaLabel.Name = "Cuenta_bancariaLabel"
        Cuenta_bancariaLabel.Size = New System.Drawing.Size(57, 13)
        Cuenta_bancariaLabel.TabIndex = 199
        Cuenta_bancariaLabel.Text = "Cta. Banc."
        '
        'PlusLabel
        '
        PlusLabel.AutoSize = True
        PlusLabel.Location = New System.Drawing.Point(482, 88)
        PlusLabel.Name = "PlusLabel"
        PlusLabel.Size = New System.Drawing.Size(30, 13)
        PlusLabel.TabIndex = 200
        PlusLabel.Text = "Plus:"
        '
        'HorasLabel
        '
        HorasLabel.AutoSize = True
        HorasLabel.Location = New System.Drawing.Point(482, 62)
        HorasLabel.Name = "HorasLabel"
        HorasLabel.Size = New System.Drawing.Size(38, 13)
        HorasLabel.TabIndex = 201
        HorasLabel.Text = "Horas:"
        '
        'GratifLabel
        '
        GratifLabel.AutoSize = True
        GratifLabel.Location = New System.Drawing.Point(482, 34)
        GratifLabel.Name = "GratifLabel"
        GratifLabel.Size = New System.Drawing.Size(35, 13)
        GratifLabel.TabIndex = 202
        GratifLabel.Text = "Gratif:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(31, 28)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(45, 13)
        Label7.TabIndex = 186
        Label7.Text = "Fechas:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(3, 26)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(45, 13)
        Label8.TabIndex = 183
        Label8.Text = "Fechas:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(18, 15)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(45, 13)
        Label9.TabIndex = 186
        Label9.Text = "Fechas:"
        '
        'UsuariosBindingNavigator
        '
        Me.UsuariosBindingNavigator.AddNewItem = Nothing
        Me.UsuariosBindingNavigator.BindingSource = Me.UsuariosBindingSource
        Me.UsuariosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UsuariosBindingNavigator.DeleteItem = Nothing
        Me.UsuariosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UsuariosBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripComboBox1, Me.ToolStripTextBox1})
        Me.UsuariosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UsuariosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UsuariosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UsuariosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UsuariosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UsuariosBindingNavigator.Name = "UsuariosBindingNavigator"
        Me.UsuariosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UsuariosBindingNavigator.Size = New System.Drawing.Size(851, 25)
        Me.UsuariosBindingNavigator.TabIndex = 0
        Me.UsuariosBindingNavigator.Text = "BindingNavigator1"
        '
        'UsuariosBindingSource
        '
        Me.UsuariosBindingSource.DataMember = "Usuarios"
        Me.UsuariosBindingSource.DataSource = Me.CH2DataSet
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'UsuariosBindingNavigatorSaveItem
        '
        Me.UsuariosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UsuariosBindingNavigatorSaveItem.Image = CType(resources.GetObject("UsuariosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UsuariosBindingNavigatorSaveItem.Name = "UsuariosBindingNavigatorSaveItem"
        Me.UsuariosBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UsuariosBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(39, 22)
        Me.ToolStripLabel1.Text = "Buscar"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Nombre/Apellidos", "DNI"})
        Me.ToolStripComboBox1.MergeIndex = 0
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(116, 24)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(851, 374)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Temp_TarjetasDataGridView)
        Me.TabPage1.Controls.Add(Me.TarjetasDataGridView)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(843, 342)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "Asignación de tarjetas"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Temp_TarjetasDataGridView
        '
        Me.Temp_TarjetasDataGridView.AllowUserToAddRows = False
        Me.Temp_TarjetasDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Temp_TarjetasDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Temp_TarjetasDataGridView.AutoGenerateColumns = False
        Me.Temp_TarjetasDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.Temp_TarjetasDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DG1_id, Me.DG1_id_usuario, Me.DG1_fecha_desde, Me.DG1_fecha_hasta, Me.DG1_tarjeta, Me.DG1_activa, Me.DG1_tipo})
        Me.Temp_TarjetasDataGridView.DataSource = Me.Temp_TarjetasBindingSource
        Me.Temp_TarjetasDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Temp_TarjetasDataGridView.Location = New System.Drawing.Point(0, 48)
        Me.Temp_TarjetasDataGridView.Name = "Temp_TarjetasDataGridView"
        Me.Temp_TarjetasDataGridView.Size = New System.Drawing.Size(843, 294)
        Me.Temp_TarjetasDataGridView.TabIndex = 5
        '
        'DG1_id
        '
        Me.DG1_id.DataPropertyName = "id"
        Me.DG1_id.HeaderText = "id"
        Me.DG1_id.Name = "DG1_id"
        Me.DG1_id.Visible = False
        '
        'DG1_id_usuario
        '
        Me.DG1_id_usuario.DataPropertyName = "id_usuario"
        Me.DG1_id_usuario.HeaderText = "id_usuario"
        Me.DG1_id_usuario.Name = "DG1_id_usuario"
        Me.DG1_id_usuario.Visible = False
        '
        'DG1_fecha_desde
        '
        Me.DG1_fecha_desde.DataPropertyName = "Fecha_desde"
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DG1_fecha_desde.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG1_fecha_desde.HeaderText = "Fecha_desde"
        Me.DG1_fecha_desde.Name = "DG1_fecha_desde"
        '
        'DG1_fecha_hasta
        '
        Me.DG1_fecha_hasta.DataPropertyName = "Fecha_hasta"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DG1_fecha_hasta.DefaultCellStyle = DataGridViewCellStyle3
        Me.DG1_fecha_hasta.HeaderText = "Fecha_hasta"
        Me.DG1_fecha_hasta.Name = "DG1_fecha_hasta"
        '
        'DG1_tarjeta
        '
        Me.DG1_tarjeta.DataPropertyName = "tarjeta"
        Me.DG1_tarjeta.HeaderText = "Tarjeta"
        Me.DG1_tarjeta.Name = "DG1_tarjeta"
        '
        'DG1_activa
        '
        Me.DG1_activa.DataPropertyName = "activa"
        Me.DG1_activa.HeaderText = "Activa"
        Me.DG1_activa.Name = "DG1_activa"
        '
        'DG1_tipo
        '
        Me.DG1_tipo.DataPropertyName = "Tipo"
        Me.DG1_tipo.HeaderText = "Tipo"
        Me.DG1_tipo.Name = "DG1_tipo"
        Me.DG1_tipo.Visible = False
        '
        'Temp_TarjetasBindingSource
        '
        Me.Temp_TarjetasBindingSource.DataMember = "Temp_Tarjetas"
        Me.Temp_TarjetasBindingSource.DataSource = Me.CH2DataSet
        '
        'TarjetasDataGridView
        '
        Me.TarjetasDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TarjetasDataGridView.Location = New System.Drawing.Point(0, 48)
        Me.TarjetasDataGridView.Name = "TarjetasDataGridView"
        Me.TarjetasDataGridView.Size = New System.Drawing.Size(843, 294)
        Me.TarjetasDataGridView.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(843, 48)
        Me.Panel2.TabIndex = 2
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(161, 14)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(67, 24)
        Me.Button6.TabIndex = 186
        Me.Button6.Text = "Filtrar"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(330, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(451, 41)
        Me.GroupBox2.TabIndex = 185
        Me.GroupBox2.TabStop = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(86, 13)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.ShowUpDown = True
        Me.DateTimePicker1.Size = New System.Drawing.Size(93, 20)
        Me.DateTimePicker1.TabIndex = 3
        Me.DateTimePicker1.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(307, 11)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(129, 24)
        Me.Button3.TabIndex = 184
        Me.Button3.Text = "Añadir asignación"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Fecha desde:"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(231, 14)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown1.TabIndex = 183
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(185, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Tarjeta"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(16, 17)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(121, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Sólo tarjetas activas"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(843, 342)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Calendario laboral"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tipo_calendario, Me.Dia, Me.FechaDataGridViewTextBoxColumn, Me.tipo_dia, Me.IdhorarioDataGridViewTextBoxColumn, Me.Vacaciones})
        Me.DataGridView1.DataSource = Me.TempcalendarioBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 64)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(837, 275)
        Me.DataGridView1.TabIndex = 6
        Me.DataGridView1.VirtualMode = True
        '
        'tipo_calendario
        '
        Me.tipo_calendario.DataPropertyName = "tipo_calendario"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tipo_calendario.DefaultCellStyle = DataGridViewCellStyle5
        Me.tipo_calendario.HeaderText = "T"
        Me.tipo_calendario.Name = "tipo_calendario"
        Me.tipo_calendario.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tipo_calendario.Width = 25
        '
        'Dia
        '
        Me.Dia.DataPropertyName = "dia"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dia.DefaultCellStyle = DataGridViewCellStyle6
        Me.Dia.HeaderText = "Dia"
        Me.Dia.Name = "Dia"
        Me.Dia.ReadOnly = True
        Me.Dia.Width = 28
        '
        'FechaDataGridViewTextBoxColumn
        '
        Me.FechaDataGridViewTextBoxColumn.DataPropertyName = "fecha"
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.FechaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.FechaDataGridViewTextBoxColumn.HeaderText = "Fecha"
        Me.FechaDataGridViewTextBoxColumn.Name = "FechaDataGridViewTextBoxColumn"
        Me.FechaDataGridViewTextBoxColumn.ReadOnly = True
        Me.FechaDataGridViewTextBoxColumn.Width = 80
        '
        'tipo_dia
        '
        Me.tipo_dia.DataPropertyName = "tipo_dia"
        Me.tipo_dia.DataSource = Me.TipodiaBindingSource
        Me.tipo_dia.DisplayMember = "Descripcion"
        Me.tipo_dia.HeaderText = "Tipo dia"
        Me.tipo_dia.Name = "tipo_dia"
        Me.tipo_dia.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tipo_dia.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.tipo_dia.ValueMember = "id"
        '
        'TipodiaBindingSource
        '
        Me.TipodiaBindingSource.DataMember = "tipo_dia"
        Me.TipodiaBindingSource.DataSource = Me.CH2DataSet
        '
        'IdhorarioDataGridViewTextBoxColumn
        '
        Me.IdhorarioDataGridViewTextBoxColumn.DataPropertyName = "id_horario"
        Me.IdhorarioDataGridViewTextBoxColumn.DataSource = Me.HorariosBindingSource
        Me.IdhorarioDataGridViewTextBoxColumn.DisplayMember = "Nombre"
        Me.IdhorarioDataGridViewTextBoxColumn.HeaderText = "Horario"
        Me.IdhorarioDataGridViewTextBoxColumn.Name = "IdhorarioDataGridViewTextBoxColumn"
        Me.IdhorarioDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IdhorarioDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IdhorarioDataGridViewTextBoxColumn.ValueMember = "id"
        Me.IdhorarioDataGridViewTextBoxColumn.Width = 200
        '
        'HorariosBindingSource
        '
        Me.HorariosBindingSource.DataMember = "Horarios"
        Me.HorariosBindingSource.DataSource = Me.CH2DataSet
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
        Me.Vacaciones.Width = 80
        '
        'TempcalendarioBindingSource
        '
        Me.TempcalendarioBindingSource.DataMember = "Temp_calendario"
        Me.TempcalendarioBindingSource.DataSource = Me.CH2DataSet
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.fecha_calendario_hasta)
        Me.Panel1.Controls.Add(Me.fecha_calendario_desde)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(837, 61)
        Me.Panel1.TabIndex = 4
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(280, 22)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 24)
        Me.Button5.TabIndex = 185
        Me.Button5.Text = "Filtrar"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'fecha_calendario_hasta
        '
        Me.fecha_calendario_hasta.CustomFormat = "dd/MM/yyyy"
        Me.fecha_calendario_hasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fecha_calendario_hasta.Location = New System.Drawing.Point(181, 24)
        Me.fecha_calendario_hasta.Name = "fecha_calendario_hasta"
        Me.fecha_calendario_hasta.Size = New System.Drawing.Size(93, 20)
        Me.fecha_calendario_hasta.TabIndex = 184
        Me.fecha_calendario_hasta.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'fecha_calendario_desde
        '
        Me.fecha_calendario_desde.CustomFormat = "dd/MM/yyyy"
        Me.fecha_calendario_desde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fecha_calendario_desde.Location = New System.Drawing.Point(82, 24)
        Me.fecha_calendario_desde.Name = "fecha_calendario_desde"
        Me.fecha_calendario_desde.Size = New System.Drawing.Size(93, 20)
        Me.fecha_calendario_desde.TabIndex = 183
        Me.fecha_calendario_desde.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(352, 22)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(154, 24)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Programación múltiple"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView2)
        Me.TabPage3.Controls.Add(Me.Panel6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(843, 342)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Marcajes"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.id, Me.tipo, Me.Numero_Terminal, Me.tarjeta, Me.FechaHora, Me.entrada_salida, Me.codigo_incidencia, Me.SubCodigo, Me.habilitado, Me.ID_usuario})
        Me.DataGridView2.DataSource = Me.TempmarcajesBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 69)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(843, 273)
        Me.DataGridView2.TabIndex = 1
        '
        'id
        '
        Me.id.DataPropertyName = "id"
        Me.id.HeaderText = "id"
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Visible = False
        Me.id.Width = 50
        '
        'tipo
        '
        Me.tipo.DataPropertyName = "tipo"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.tipo.DefaultCellStyle = DataGridViewCellStyle11
        Me.tipo.HeaderText = "Tipo"
        Me.tipo.Name = "tipo"
        Me.tipo.ReadOnly = True
        Me.tipo.Width = 35
        '
        'Numero_Terminal
        '
        Me.Numero_Terminal.DataPropertyName = "Numero_Terminal"
        Me.Numero_Terminal.HeaderText = "Terminal"
        Me.Numero_Terminal.Name = "Numero_Terminal"
        Me.Numero_Terminal.ReadOnly = True
        Me.Numero_Terminal.Width = 50
        '
        'tarjeta
        '
        Me.tarjeta.DataPropertyName = "tarjeta"
        Me.tarjeta.HeaderText = "Tarjeta"
        Me.tarjeta.Name = "tarjeta"
        Me.tarjeta.ReadOnly = True
        Me.tarjeta.Width = 50
        '
        'FechaHora
        '
        Me.FechaHora.DataPropertyName = "FechaHora"
        DataGridViewCellStyle12.Format = "g"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.FechaHora.DefaultCellStyle = DataGridViewCellStyle12
        Me.FechaHora.HeaderText = "Fecha/Hora"
        Me.FechaHora.Name = "FechaHora"
        '
        'entrada_salida
        '
        Me.entrada_salida.DataPropertyName = "entrada_salida"
        Me.entrada_salida.DataSource = Me.TipomovimientoBindingSource
        Me.entrada_salida.DisplayMember = "descripcion"
        Me.entrada_salida.HeaderText = "ES"
        Me.entrada_salida.Name = "entrada_salida"
        Me.entrada_salida.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.entrada_salida.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.entrada_salida.ValueMember = "codigo"
        Me.entrada_salida.Width = 45
        '
        'TipomovimientoBindingSource
        '
        Me.TipomovimientoBindingSource.DataMember = "Tipo_movimiento"
        Me.TipomovimientoBindingSource.DataSource = Me.CH2DataSet
        '
        'codigo_incidencia
        '
        Me.codigo_incidencia.DataPropertyName = "codigo_incidencia"
        Me.codigo_incidencia.DataSource = Me.IncidenciasBindingSource
        Me.codigo_incidencia.DisplayMember = "descripcion"
        Me.codigo_incidencia.HeaderText = "Incidencia"
        Me.codigo_incidencia.Name = "codigo_incidencia"
        Me.codigo_incidencia.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.codigo_incidencia.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.codigo_incidencia.ValueMember = "codigo"
        Me.codigo_incidencia.Width = 150
        '
        'IncidenciasBindingSource
        '
        Me.IncidenciasBindingSource.DataMember = "Incidencias"
        Me.IncidenciasBindingSource.DataSource = Me.CH2DataSet
        '
        'SubCodigo
        '
        Me.SubCodigo.DataPropertyName = "subcodigo"
        Me.SubCodigo.HeaderText = "Subcodigo"
        Me.SubCodigo.MaxInputLength = 8
        Me.SubCodigo.Name = "SubCodigo"
        Me.SubCodigo.Width = 80
        '
        'habilitado
        '
        Me.habilitado.DataPropertyName = "habilitado"
        Me.habilitado.HeaderText = "Habilitado"
        Me.habilitado.Name = "habilitado"
        Me.habilitado.Width = 60
        '
        'ID_usuario
        '
        Me.ID_usuario.DataPropertyName = "ID_usuario"
        Me.ID_usuario.HeaderText = "ID_usuario"
        Me.ID_usuario.Name = "ID_usuario"
        Me.ID_usuario.Visible = False
        '
        'TempmarcajesBindingSource
        '
        Me.TempmarcajesBindingSource.DataMember = "Temp_marcajes"
        Me.TempmarcajesBindingSource.DataSource = Me.CH2DataSet
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.GroupBox1)
        Me.Panel6.Controls.Add(Label8)
        Me.Panel6.Controls.Add(Me.Button7)
        Me.Panel6.Controls.Add(Me.Fecha_marcajes_hasta)
        Me.Panel6.Controls.Add(Me.Fecha_marcajes_desde)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(843, 69)
        Me.Panel6.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.DateTimeMarcaje)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(305, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(437, 43)
        Me.GroupBox1.TabIndex = 185
        Me.GroupBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(285, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(48, 20)
        Me.TextBox1.TabIndex = 188
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.IncidenciasBindingSource1
        Me.ComboBox4.DisplayMember = "descripcion"
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(177, 14)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(105, 21)
        Me.ComboBox4.TabIndex = 187
        Me.ComboBox4.ValueMember = "codigo"
        '
        'IncidenciasBindingSource1
        '
        Me.IncidenciasBindingSource1.DataMember = "Incidencias"
        Me.IncidenciasBindingSource1.DataSource = Me.CH2DataSet
        '
        'CH2DataSetBindingSource
        '
        Me.CH2DataSetBindingSource.DataSource = Me.CH2DataSet
        Me.CH2DataSetBindingSource.Position = 0
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"E", "S"})
        Me.ComboBox3.Location = New System.Drawing.Point(134, 14)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(41, 21)
        Me.ComboBox3.TabIndex = 186
        '
        'DateTimeMarcaje
        '
        Me.DateTimeMarcaje.CustomFormat = "dd/MM/yyyy HH:mm"
        Me.DateTimeMarcaje.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeMarcaje.Location = New System.Drawing.Point(11, 14)
        Me.DateTimeMarcaje.Name = "DateTimeMarcaje"
        Me.DateTimeMarcaje.ShowUpDown = True
        Me.DateTimeMarcaje.Size = New System.Drawing.Size(120, 20)
        Me.DateTimeMarcaje.TabIndex = 185
        Me.DateTimeMarcaje.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(335, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 23)
        Me.Button1.TabIndex = 184
        Me.Button1.Text = "Añadir marcaje..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(228, 21)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(67, 24)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Filtrar"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Fecha_marcajes_hasta
        '
        Me.Fecha_marcajes_hasta.CustomFormat = "dd/MM/yyyy"
        Me.Fecha_marcajes_hasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Fecha_marcajes_hasta.Location = New System.Drawing.Point(138, 22)
        Me.Fecha_marcajes_hasta.Name = "Fecha_marcajes_hasta"
        Me.Fecha_marcajes_hasta.Size = New System.Drawing.Size(85, 20)
        Me.Fecha_marcajes_hasta.TabIndex = 5
        Me.Fecha_marcajes_hasta.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Fecha_marcajes_desde
        '
        Me.Fecha_marcajes_desde.CustomFormat = "dd/MM/yyyy"
        Me.Fecha_marcajes_desde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Fecha_marcajes_desde.Location = New System.Drawing.Point(50, 22)
        Me.Fecha_marcajes_desde.Name = "Fecha_marcajes_desde"
        Me.Fecha_marcajes_desde.Size = New System.Drawing.Size(85, 20)
        Me.Fecha_marcajes_desde.TabIndex = 4
        Me.Fecha_marcajes_desde.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.SplitContainer1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(843, 342)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Resultados"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.Temp_resultadosDataGridView)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.Temp_resultados_detalleDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel5)
        Me.SplitContainer1.Size = New System.Drawing.Size(843, 342)
        Me.SplitContainer1.SplitterDistance = 152
        Me.SplitContainer1.TabIndex = 4
        '
        'Temp_resultadosDataGridView
        '
        Me.Temp_resultadosDataGridView.AllowUserToAddRows = False
        Me.Temp_resultadosDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Temp_resultadosDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.Temp_resultadosDataGridView.AutoGenerateColumns = False
        Me.Temp_resultadosDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.Temp_resultadosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn14})
        Me.Temp_resultadosDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Temp_resultadosDataGridView.DataSource = Me.Temp_resultadosBindingSource
        Me.Temp_resultadosDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Temp_resultadosDataGridView.Location = New System.Drawing.Point(0, 42)
        Me.Temp_resultadosDataGridView.Name = "Temp_resultadosDataGridView"
        Me.Temp_resultadosDataGridView.ReadOnly = True
        Me.Temp_resultadosDataGridView.Size = New System.Drawing.Size(843, 110)
        Me.Temp_resultadosDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Tipo_dia"
        Me.DataGridViewTextBoxColumn5.HeaderText = "T"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Fecha"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Fecha"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Horario"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Horario"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Dia"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Dia"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "id_usuario"
        Me.DataGridViewTextBoxColumn14.HeaderText = "id_usuario"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IrAMarcajesToolStripMenuItem, Me.IrACalendarioToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(167, 48)
        '
        'IrAMarcajesToolStripMenuItem
        '
        Me.IrAMarcajesToolStripMenuItem.Name = "IrAMarcajesToolStripMenuItem"
        Me.IrAMarcajesToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.IrAMarcajesToolStripMenuItem.Text = "Ir a marcajes..."
        '
        'IrACalendarioToolStripMenuItem
        '
        Me.IrACalendarioToolStripMenuItem.Name = "IrACalendarioToolStripMenuItem"
        Me.IrACalendarioToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.IrACalendarioToolStripMenuItem.Text = "Ir a calendario..."
        '
        'Temp_resultadosBindingSource
        '
        Me.Temp_resultadosBindingSource.DataMember = "temp_resultados"
        Me.Temp_resultadosBindingSource.DataSource = Me.CH2DataSet
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Label9)
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Controls.Add(Me.Fecha_resultados_hasta)
        Me.Panel3.Controls.Add(Me.Fecha_resultados_desde)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(843, 42)
        Me.Panel3.TabIndex = 1
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(267, 8)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(67, 24)
        Me.Button8.TabIndex = 185
        Me.Button8.Text = "Filtrar"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Fecha_resultados_hasta
        '
        Me.Fecha_resultados_hasta.CustomFormat = "dd/MM/yyyy"
        Me.Fecha_resultados_hasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Fecha_resultados_hasta.Location = New System.Drawing.Point(168, 11)
        Me.Fecha_resultados_hasta.Name = "Fecha_resultados_hasta"
        Me.Fecha_resultados_hasta.Size = New System.Drawing.Size(93, 20)
        Me.Fecha_resultados_hasta.TabIndex = 184
        Me.Fecha_resultados_hasta.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Fecha_resultados_desde
        '
        Me.Fecha_resultados_desde.CustomFormat = "dd/MM/yyyy"
        Me.Fecha_resultados_desde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Fecha_resultados_desde.Location = New System.Drawing.Point(69, 11)
        Me.Fecha_resultados_desde.Name = "Fecha_resultados_desde"
        Me.Fecha_resultados_desde.Size = New System.Drawing.Size(93, 20)
        Me.Fecha_resultados_desde.TabIndex = 183
        Me.Fecha_resultados_desde.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(405, 11)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(260, 21)
        Me.ComboBox1.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(355, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Listado:"
        '
        'Temp_resultados_detalleDataGridView
        '
        Me.Temp_resultados_detalleDataGridView.AllowUserToAddRows = False
        Me.Temp_resultados_detalleDataGridView.AllowUserToDeleteRows = False
        Me.Temp_resultados_detalleDataGridView.AutoGenerateColumns = False
        Me.Temp_resultados_detalleDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DGname, Me.dsubcodigo, Me.DataGridViewTextBoxColumn21})
        Me.Temp_resultados_detalleDataGridView.DataSource = Me.Temp_resultados_detalleBindingSource
        Me.Temp_resultados_detalleDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Temp_resultados_detalleDataGridView.Location = New System.Drawing.Point(0, 38)
        Me.Temp_resultados_detalleDataGridView.Name = "Temp_resultados_detalleDataGridView"
        Me.Temp_resultados_detalleDataGridView.ReadOnly = True
        Me.Temp_resultados_detalleDataGridView.Size = New System.Drawing.Size(843, 148)
        Me.Temp_resultados_detalleDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "id_resultados"
        Me.DataGridViewTextBoxColumn16.HeaderText = "id_resultados"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Entrada"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Desde"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Salida"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Hasta"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Tiempo"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Tiempo"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DGname
        '
        Me.DGname.DataPropertyName = "Tipo"
        Me.DGname.HeaderText = "Tipo"
        Me.DGname.Name = "DGname"
        Me.DGname.ReadOnly = True
        Me.DGname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGname.Visible = False
        '
        'dsubcodigo
        '
        Me.dsubcodigo.DataPropertyName = "subcodigo"
        Me.dsubcodigo.HeaderText = "Subcodigo"
        Me.dsubcodigo.Name = "dsubcodigo"
        Me.dsubcodigo.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Descripcion"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Descripcion"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Temp_resultados_detalleBindingSource
        '
        Me.Temp_resultados_detalleBindingSource.DataSource = Me.Temp_resultadosBindingSource
        Me.Temp_resultados_detalleBindingSource.DataMember = "temp_resultados_Temp_resultados_detalle"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.ComboTipoListado)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(843, 38)
        Me.Panel5.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Tipo de franjas:"
        '
        'ComboTipoListado
        '
        Me.ComboTipoListado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTipoListado.FormattingEnabled = True
        Me.ComboTipoListado.Items.AddRange(New Object() {"CONTROL HORARIO Y PRODUCCIÓN", "CONTROL HORARIO", "CONTROL PRODUCCIÓN"})
        Me.ComboTipoListado.Location = New System.Drawing.Point(93, 8)
        Me.ComboTipoListado.Name = "ComboTipoListado"
        Me.ComboTipoListado.Size = New System.Drawing.Size(261, 21)
        Me.ComboTipoListado.TabIndex = 0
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
        'GruposBindingSource
        '
        Me.GruposBindingSource.DataMember = "Grupos"
        Me.GruposBindingSource.DataSource = Me.CH2DataSet
        '
        'Usuarios_ContratosBindingSource
        '
        Me.Usuarios_ContratosBindingSource.DataMember = "Usuarios_Contratos"
        Me.Usuarios_ContratosBindingSource.DataSource = Me.CH2DataSet
        '
        'TipocalendarioBindingSource
        '
        Me.TipocalendarioBindingSource.DataMember = "tipo_calendario"
        Me.TipocalendarioBindingSource.DataSource = Me.CH2DataSet
        '
        'Calendarios_diasBindingSource
        '
        Me.Calendarios_diasBindingSource.DataMember = "Calendarios_dias"
        Me.Calendarios_diasBindingSource.DataSource = Me.CH2DataSet
        '
        'UsuariosTableAdapter
        '
        Me.UsuariosTableAdapter.ClearBeforeFill = True
        '
        'GruposTableAdapter
        '
        Me.GruposTableAdapter.ClearBeforeFill = True
        '
        'Calendarios_diasTableAdapter
        '
        Me.Calendarios_diasTableAdapter.ClearBeforeFill = True
        '
        'HorariosTableAdapter
        '
        Me.HorariosTableAdapter.ClearBeforeFill = True
        '
        'Tipo_calendarioTableAdapter
        '
        Me.Tipo_calendarioTableAdapter.ClearBeforeFill = True
        '
        'Tipo_diaTableAdapter
        '
        Me.Tipo_diaTableAdapter.ClearBeforeFill = True
        '
        'Tipo_movimientoTableAdapter
        '
        Me.Tipo_movimientoTableAdapter.ClearBeforeFill = True
        '
        'Tipo_aplicarTableAdapter1
        '
        Me.Tipo_aplicarTableAdapter1.ClearBeforeFill = True
        '
        'Panel4
        '
        Me.Panel4.AutoScroll = True
        Me.Panel4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Panel4.Controls.Add(Me.GroupBox5)
        Me.Panel4.Controls.Add(Me.GroupBox4)
        Me.Panel4.Controls.Add(Me.GroupBox3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 25)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(851, 201)
        Me.Panel4.TabIndex = 144
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ObservacionesTextBox)
        Me.GroupBox5.Controls.Add(Me.Domi_calleTextBox)
        Me.GroupBox5.Controls.Add(Domi_calleLabel)
        Me.GroupBox5.Controls.Add(SexoLabel)
        Me.GroupBox5.Controls.Add(Me.Domi_PoblacionTextBox)
        Me.GroupBox5.Controls.Add(Me.SexoTextBox)
        Me.GroupBox5.Controls.Add(Domi_PoblacionLabel)
        Me.GroupBox5.Controls.Add(Fecha_nacimientoLabel)
        Me.GroupBox5.Controls.Add(Me.Domi_ProvinciaTextBox)
        Me.GroupBox5.Controls.Add(Me.Fecha_nacimientoDateTimePicker)
        Me.GroupBox5.Controls.Add(Domi_ProvinciaLabel)
        Me.GroupBox5.Controls.Add(EstudiosLabel)
        Me.GroupBox5.Controls.Add(Me.Domi_CPTextBox)
        Me.GroupBox5.Controls.Add(Me.EstudiosTextBox)
        Me.GroupBox5.Controls.Add(Domi_CPLabel)
        Me.GroupBox5.Controls.Add(Nombre_conyugeLabel)
        Me.GroupBox5.Controls.Add(Me.TelefonoTextBox)
        Me.GroupBox5.Controls.Add(Me.Nombre_conyugeTextBox)
        Me.GroupBox5.Controls.Add(TelefonoLabel)
        Me.GroupBox5.Controls.Add(Nombre_madreLabel)
        Me.GroupBox5.Controls.Add(Me.MovilTextBox)
        Me.GroupBox5.Controls.Add(Me.Nombre_madreTextBox)
        Me.GroupBox5.Controls.Add(MovilLabel)
        Me.GroupBox5.Controls.Add(Nombre_padreLabel)
        Me.GroupBox5.Controls.Add(Me.Correo_electronicoTextBox)
        Me.GroupBox5.Controls.Add(Me.Nombre_padreTextBox)
        Me.GroupBox5.Controls.Add(Correo_electronicoLabel)
        Me.GroupBox5.Controls.Add(ObservacionesLabel)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 199)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(622, 338)
        Me.GroupBox5.TabIndex = 206
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "DATOS PERSONALES"
        '
        'ObservacionesTextBox
        '
        Me.ObservacionesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Observaciones", True))
        Me.ObservacionesTextBox.Location = New System.Drawing.Point(107, 217)
        Me.ObservacionesTextBox.MaxLength = 1024
        Me.ObservacionesTextBox.Multiline = True
        Me.ObservacionesTextBox.Name = "ObservacionesTextBox"
        Me.ObservacionesTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ObservacionesTextBox.Size = New System.Drawing.Size(497, 78)
        Me.ObservacionesTextBox.TabIndex = 179
        '
        'Domi_calleTextBox
        '
        Me.Domi_calleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Domicilio", True))
        Me.Domi_calleTextBox.Location = New System.Drawing.Point(107, 30)
        Me.Domi_calleTextBox.MaxLength = 30
        Me.Domi_calleTextBox.Name = "Domi_calleTextBox"
        Me.Domi_calleTextBox.Size = New System.Drawing.Size(220, 20)
        Me.Domi_calleTextBox.TabIndex = 160
        '
        'Domi_PoblacionTextBox
        '
        Me.Domi_PoblacionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Poblacion", True))
        Me.Domi_PoblacionTextBox.Location = New System.Drawing.Point(107, 56)
        Me.Domi_PoblacionTextBox.MaxLength = 30
        Me.Domi_PoblacionTextBox.Name = "Domi_PoblacionTextBox"
        Me.Domi_PoblacionTextBox.Size = New System.Drawing.Size(220, 20)
        Me.Domi_PoblacionTextBox.TabIndex = 168
        '
        'SexoTextBox
        '
        Me.SexoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Sexo", True))
        Me.SexoTextBox.Location = New System.Drawing.Point(107, 165)
        Me.SexoTextBox.MaxLength = 1
        Me.SexoTextBox.Name = "SexoTextBox"
        Me.SexoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SexoTextBox.TabIndex = 194
        '
        'Domi_ProvinciaTextBox
        '
        Me.Domi_ProvinciaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Provincia", True))
        Me.Domi_ProvinciaTextBox.Location = New System.Drawing.Point(107, 82)
        Me.Domi_ProvinciaTextBox.MaxLength = 30
        Me.Domi_ProvinciaTextBox.Name = "Domi_ProvinciaTextBox"
        Me.Domi_ProvinciaTextBox.Size = New System.Drawing.Size(220, 20)
        Me.Domi_ProvinciaTextBox.TabIndex = 170
        '
        'Fecha_nacimientoDateTimePicker
        '
        Me.Fecha_nacimientoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UsuariosBindingSource, "Fecha_nacimiento", True))
        Me.Fecha_nacimientoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Fecha_nacimientoDateTimePicker.Location = New System.Drawing.Point(107, 136)
        Me.Fecha_nacimientoDateTimePicker.Name = "Fecha_nacimientoDateTimePicker"
        Me.Fecha_nacimientoDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.Fecha_nacimientoDateTimePicker.TabIndex = 193
        '
        'Domi_CPTextBox
        '
        Me.Domi_CPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "CP", True))
        Me.Domi_CPTextBox.Location = New System.Drawing.Point(107, 108)
        Me.Domi_CPTextBox.MaxLength = 5
        Me.Domi_CPTextBox.Name = "Domi_CPTextBox"
        Me.Domi_CPTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Domi_CPTextBox.TabIndex = 172
        '
        'EstudiosTextBox
        '
        Me.EstudiosTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Estudios", True))
        Me.EstudiosTextBox.Location = New System.Drawing.Point(107, 191)
        Me.EstudiosTextBox.MaxLength = 50
        Me.EstudiosTextBox.Name = "EstudiosTextBox"
        Me.EstudiosTextBox.Size = New System.Drawing.Size(497, 20)
        Me.EstudiosTextBox.TabIndex = 192
        '
        'TelefonoTextBox
        '
        Me.TelefonoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Telefono", True))
        Me.TelefonoTextBox.Location = New System.Drawing.Point(477, 30)
        Me.TelefonoTextBox.MaxLength = 30
        Me.TelefonoTextBox.Name = "TelefonoTextBox"
        Me.TelefonoTextBox.Size = New System.Drawing.Size(121, 20)
        Me.TelefonoTextBox.TabIndex = 174
        '
        'Nombre_conyugeTextBox
        '
        Me.Nombre_conyugeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Nombre_conyuge", True))
        Me.Nombre_conyugeTextBox.Location = New System.Drawing.Point(477, 160)
        Me.Nombre_conyugeTextBox.MaxLength = 30
        Me.Nombre_conyugeTextBox.Name = "Nombre_conyugeTextBox"
        Me.Nombre_conyugeTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Nombre_conyugeTextBox.TabIndex = 191
        '
        'MovilTextBox
        '
        Me.MovilTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Movil", True))
        Me.MovilTextBox.Location = New System.Drawing.Point(477, 56)
        Me.MovilTextBox.MaxLength = 30
        Me.MovilTextBox.Name = "MovilTextBox"
        Me.MovilTextBox.Size = New System.Drawing.Size(121, 20)
        Me.MovilTextBox.TabIndex = 175
        '
        'Nombre_madreTextBox
        '
        Me.Nombre_madreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Nombre_madre", True))
        Me.Nombre_madreTextBox.Location = New System.Drawing.Point(477, 134)
        Me.Nombre_madreTextBox.MaxLength = 30
        Me.Nombre_madreTextBox.Name = "Nombre_madreTextBox"
        Me.Nombre_madreTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Nombre_madreTextBox.TabIndex = 190
        '
        'Correo_electronicoTextBox
        '
        Me.Correo_electronicoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Correo_electronico", True))
        Me.Correo_electronicoTextBox.Location = New System.Drawing.Point(477, 82)
        Me.Correo_electronicoTextBox.MaxLength = 100
        Me.Correo_electronicoTextBox.Name = "Correo_electronicoTextBox"
        Me.Correo_electronicoTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Correo_electronicoTextBox.TabIndex = 177
        '
        'Nombre_padreTextBox
        '
        Me.Nombre_padreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Nombre_padre", True))
        Me.Nombre_padreTextBox.Location = New System.Drawing.Point(477, 108)
        Me.Nombre_padreTextBox.MaxLength = 30
        Me.Nombre_padreTextBox.Name = "Nombre_padreTextBox"
        Me.Nombre_padreTextBox.Size = New System.Drawing.Size(121, 20)
        Me.Nombre_padreTextBox.TabIndex = 189
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Usuarios_ContratosDataGridView)
        Me.GroupBox4.Controls.Add(Me.Temp_IndfTextBox)
        Me.GroupBox4.Controls.Add(Temp_IndfLabel)
        Me.GroupBox4.Controls.Add(GratifLabel)
        Me.GroupBox4.Controls.Add(Me.Parc_CompTextBox)
        Me.GroupBox4.Controls.Add(Me.GratifTextBox)
        Me.GroupBox4.Controls.Add(Parc_CompLabel)
        Me.GroupBox4.Controls.Add(HorasLabel)
        Me.GroupBox4.Controls.Add(Me.AntiguedadDateTimePicker)
        Me.GroupBox4.Controls.Add(Me.HorasTextBox)
        Me.GroupBox4.Controls.Add(AntiguedadLabel)
        Me.GroupBox4.Controls.Add(PlusLabel)
        Me.GroupBox4.Controls.Add(Me.Antiguedad_trienioTextBox)
        Me.GroupBox4.Controls.Add(Me.PlusTextBox)
        Me.GroupBox4.Controls.Add(Antiguedad_trienioLabel)
        Me.GroupBox4.Controls.Add(Cuenta_bancariaLabel)
        Me.GroupBox4.Controls.Add(Me.Forma_pagoTextBox)
        Me.GroupBox4.Controls.Add(Me.Cuenta_bancariaTextBox)
        Me.GroupBox4.Controls.Add(Forma_pagoLabel)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 543)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(625, 296)
        Me.GroupBox4.TabIndex = 205
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "TIPO DE CONTRATO"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(456, 140)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 205
        Me.Button4.Text = "Añadir"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 204
        Me.Label6.Text = "Contratos:"
        '
        'Usuarios_ContratosDataGridView
        '
        Me.Usuarios_ContratosDataGridView.AllowUserToAddRows = False
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Usuarios_ContratosDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle14
        Me.Usuarios_ContratosDataGridView.AutoGenerateColumns = False
        Me.Usuarios_ContratosDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.Usuarios_ContratosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DG_id_usuario, Me.DG_fecha_inicio, Me.DG_fecha_final, Me.DG_horas_mensuales})
        Me.Usuarios_ContratosDataGridView.DataSource = Me.Usuarios_ContratosBindingSource
        Me.Usuarios_ContratosDataGridView.Location = New System.Drawing.Point(87, 140)
        Me.Usuarios_ContratosDataGridView.Name = "Usuarios_ContratosDataGridView"
        Me.Usuarios_ContratosDataGridView.Size = New System.Drawing.Size(363, 124)
        Me.Usuarios_ContratosDataGridView.TabIndex = 203
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn22.HeaderText = "id"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DG_id_usuario
        '
        Me.DG_id_usuario.DataPropertyName = "id_usuario"
        Me.DG_id_usuario.HeaderText = "id_usuario"
        Me.DG_id_usuario.Name = "DG_id_usuario"
        Me.DG_id_usuario.Visible = False
        '
        'DG_fecha_inicio
        '
        Me.DG_fecha_inicio.DataPropertyName = "Fecha_inicio"
        DataGridViewCellStyle15.Format = "d"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DG_fecha_inicio.DefaultCellStyle = DataGridViewCellStyle15
        Me.DG_fecha_inicio.HeaderText = "Fecha inicio"
        Me.DG_fecha_inicio.Name = "DG_fecha_inicio"
        '
        'DG_fecha_final
        '
        Me.DG_fecha_final.DataPropertyName = "Fecha_final"
        DataGridViewCellStyle16.Format = "d"
        Me.DG_fecha_final.DefaultCellStyle = DataGridViewCellStyle16
        Me.DG_fecha_final.HeaderText = "Fecha final"
        Me.DG_fecha_final.Name = "DG_fecha_final"
        '
        'DG_horas_mensuales
        '
        Me.DG_horas_mensuales.DataPropertyName = "Horas_mensuales"
        Me.DG_horas_mensuales.HeaderText = "Horas mensuales"
        Me.DG_horas_mensuales.Name = "DG_horas_mensuales"
        '
        'Temp_IndfTextBox
        '
        Me.Temp_IndfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Temp_Indf", True))
        Me.Temp_IndfTextBox.Location = New System.Drawing.Point(87, 31)
        Me.Temp_IndfTextBox.MaxLength = 4
        Me.Temp_IndfTextBox.Name = "Temp_IndfTextBox"
        Me.Temp_IndfTextBox.Size = New System.Drawing.Size(98, 20)
        Me.Temp_IndfTextBox.TabIndex = 195
        '
        'Parc_CompTextBox
        '
        Me.Parc_CompTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Parc_Comp", True))
        Me.Parc_CompTextBox.Location = New System.Drawing.Point(87, 57)
        Me.Parc_CompTextBox.MaxLength = 4
        Me.Parc_CompTextBox.Name = "Parc_CompTextBox"
        Me.Parc_CompTextBox.Size = New System.Drawing.Size(98, 20)
        Me.Parc_CompTextBox.TabIndex = 196
        '
        'GratifTextBox
        '
        Me.GratifTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Gratif", True))
        Me.GratifTextBox.Location = New System.Drawing.Point(523, 31)
        Me.GratifTextBox.MaxLength = 30
        Me.GratifTextBox.Name = "GratifTextBox"
        Me.GratifTextBox.Size = New System.Drawing.Size(69, 20)
        Me.GratifTextBox.TabIndex = 203
        '
        'AntiguedadDateTimePicker
        '
        Me.AntiguedadDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UsuariosBindingSource, "Antiguedad", True))
        Me.AntiguedadDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AntiguedadDateTimePicker.Location = New System.Drawing.Point(87, 109)
        Me.AntiguedadDateTimePicker.Name = "AntiguedadDateTimePicker"
        Me.AntiguedadDateTimePicker.Size = New System.Drawing.Size(98, 20)
        Me.AntiguedadDateTimePicker.TabIndex = 197
        '
        'HorasTextBox
        '
        Me.HorasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Horas", True))
        Me.HorasTextBox.Location = New System.Drawing.Point(523, 58)
        Me.HorasTextBox.MaxLength = 30
        Me.HorasTextBox.Name = "HorasTextBox"
        Me.HorasTextBox.Size = New System.Drawing.Size(69, 20)
        Me.HorasTextBox.TabIndex = 202
        '
        'Antiguedad_trienioTextBox
        '
        Me.Antiguedad_trienioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Antiguedad_trienio", True))
        Me.Antiguedad_trienioTextBox.Location = New System.Drawing.Point(87, 83)
        Me.Antiguedad_trienioTextBox.MaxLength = 15
        Me.Antiguedad_trienioTextBox.Name = "Antiguedad_trienioTextBox"
        Me.Antiguedad_trienioTextBox.Size = New System.Drawing.Size(98, 20)
        Me.Antiguedad_trienioTextBox.TabIndex = 198
        '
        'PlusTextBox
        '
        Me.PlusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Plus", True))
        Me.PlusTextBox.Location = New System.Drawing.Point(523, 81)
        Me.PlusTextBox.MaxLength = 30
        Me.PlusTextBox.Name = "PlusTextBox"
        Me.PlusTextBox.Size = New System.Drawing.Size(69, 20)
        Me.PlusTextBox.TabIndex = 201
        '
        'Forma_pagoTextBox
        '
        Me.Forma_pagoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Forma_pago", True))
        Me.Forma_pagoTextBox.Location = New System.Drawing.Point(276, 31)
        Me.Forma_pagoTextBox.MaxLength = 30
        Me.Forma_pagoTextBox.Name = "Forma_pagoTextBox"
        Me.Forma_pagoTextBox.Size = New System.Drawing.Size(174, 20)
        Me.Forma_pagoTextBox.TabIndex = 199
        '
        'Cuenta_bancariaTextBox
        '
        Me.Cuenta_bancariaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Cuenta_bancaria", True))
        Me.Cuenta_bancariaTextBox.Location = New System.Drawing.Point(275, 60)
        Me.Cuenta_bancariaTextBox.MaxLength = 30
        Me.Cuenta_bancariaTextBox.Name = "Cuenta_bancariaTextBox"
        Me.Cuenta_bancariaTextBox.Size = New System.Drawing.Size(174, 20)
        Me.Cuenta_bancariaTextBox.TabIndex = 200
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(NombreLabel)
        Me.GroupBox3.Controls.Add(Me.Id_grupoComboBox)
        Me.GroupBox3.Controls.Add(Id_grupoLabel)
        Me.GroupBox3.Controls.Add(Id_categoriaLabel)
        Me.GroupBox3.Controls.Add(Me.NombreTextBox)
        Me.GroupBox3.Controls.Add(Me.Apellido1TextBox)
        Me.GroupBox3.Controls.Add(Apellido1Label)
        Me.GroupBox3.Controls.Add(Me.Apellido2TextBox)
        Me.GroupBox3.Controls.Add(Apellido2Label)
        Me.GroupBox3.Controls.Add(Me.NIFTextBox)
        Me.GroupBox3.Controls.Add(NIFLabel)
        Me.GroupBox3.Controls.Add(Label1)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.EmpresaTextBox)
        Me.GroupBox3.Controls.Add(EmpresaLabel)
        Me.GroupBox3.Controls.Add(Me.CentroTextBox)
        Me.GroupBox3.Controls.Add(CentroLabel)
        Me.GroupBox3.Controls.Add(Me.AfiliacionTextBox)
        Me.GroupBox3.Controls.Add(AfiliacionLabel)
        Me.GroupBox3.Controls.Add(Me.CodigoTextBox)
        Me.GroupBox3.Controls.Add(CodigoLabel)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 13)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(730, 182)
        Me.GroupBox3.TabIndex = 204
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "TRABAJADOR"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsuariosBindingSource, "id_categoria", True))
        Me.ComboBox2.DataSource = Me.CategoriasBindingSource
        Me.ComboBox2.DisplayMember = "Nombre"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(492, 86)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(131, 21)
        Me.ComboBox2.TabIndex = 190
        Me.ComboBox2.ValueMember = "id"
        '
        'CategoriasBindingSource
        '
        Me.CategoriasBindingSource.DataMember = "Categorias"
        Me.CategoriasBindingSource.DataSource = Me.CH2DataSet
        '
        'Id_grupoComboBox
        '
        Me.Id_grupoComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsuariosBindingSource, "id_grupo", True))
        Me.Id_grupoComboBox.DataSource = Me.GruposBindingSource
        Me.Id_grupoComboBox.DisplayMember = "Nombre"
        Me.Id_grupoComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Id_grupoComboBox.FormattingEnabled = True
        Me.Id_grupoComboBox.Location = New System.Drawing.Point(103, 141)
        Me.Id_grupoComboBox.Name = "Id_grupoComboBox"
        Me.Id_grupoComboBox.Size = New System.Drawing.Size(122, 21)
        Me.Id_grupoComboBox.TabIndex = 147
        Me.Id_grupoComboBox.ValueMember = "id"
        '
        'NombreTextBox
        '
        Me.NombreTextBox.BackColor = System.Drawing.Color.White
        Me.NombreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Nombre", True))
        Me.NombreTextBox.Location = New System.Drawing.Point(103, 29)
        Me.NombreTextBox.MaxLength = 30
        Me.NombreTextBox.Name = "NombreTextBox"
        Me.NombreTextBox.Size = New System.Drawing.Size(121, 20)
        Me.NombreTextBox.TabIndex = 1
        '
        'Apellido1TextBox
        '
        Me.Apellido1TextBox.BackColor = System.Drawing.Color.White
        Me.Apellido1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Apellido1", True))
        Me.Apellido1TextBox.Location = New System.Drawing.Point(295, 29)
        Me.Apellido1TextBox.MaxLength = 30
        Me.Apellido1TextBox.Name = "Apellido1TextBox"
        Me.Apellido1TextBox.Size = New System.Drawing.Size(121, 20)
        Me.Apellido1TextBox.TabIndex = 154
        '
        'Apellido2TextBox
        '
        Me.Apellido2TextBox.BackColor = System.Drawing.Color.White
        Me.Apellido2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Apellido2", True))
        Me.Apellido2TextBox.Location = New System.Drawing.Point(491, 29)
        Me.Apellido2TextBox.MaxLength = 30
        Me.Apellido2TextBox.Name = "Apellido2TextBox"
        Me.Apellido2TextBox.Size = New System.Drawing.Size(129, 20)
        Me.Apellido2TextBox.TabIndex = 156
        '
        'NIFTextBox
        '
        Me.NIFTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "NIF", True))
        Me.NIFTextBox.Location = New System.Drawing.Point(103, 57)
        Me.NIFTextBox.MaxLength = 30
        Me.NIFTextBox.Name = "NIFTextBox"
        Me.NIFTextBox.Size = New System.Drawing.Size(121, 20)
        Me.NIFTextBox.TabIndex = 158
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox2.Location = New System.Drawing.Point(295, 141)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(325, 20)
        Me.TextBox2.TabIndex = 181
        '
        'EmpresaTextBox
        '
        Me.EmpresaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Empresa", True))
        Me.EmpresaTextBox.Location = New System.Drawing.Point(103, 113)
        Me.EmpresaTextBox.MaxLength = 30
        Me.EmpresaTextBox.Name = "EmpresaTextBox"
        Me.EmpresaTextBox.Size = New System.Drawing.Size(121, 20)
        Me.EmpresaTextBox.TabIndex = 185
        '
        'CentroTextBox
        '
        Me.CentroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Centro", True))
        Me.CentroTextBox.Location = New System.Drawing.Point(294, 113)
        Me.CentroTextBox.MaxLength = 30
        Me.CentroTextBox.Name = "CentroTextBox"
        Me.CentroTextBox.Size = New System.Drawing.Size(121, 20)
        Me.CentroTextBox.TabIndex = 186
        '
        'AfiliacionTextBox
        '
        Me.AfiliacionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Afiliacion", True))
        Me.AfiliacionTextBox.Location = New System.Drawing.Point(103, 85)
        Me.AfiliacionTextBox.MaxLength = 30
        Me.AfiliacionTextBox.Name = "AfiliacionTextBox"
        Me.AfiliacionTextBox.Size = New System.Drawing.Size(122, 20)
        Me.AfiliacionTextBox.TabIndex = 187
        '
        'CodigoTextBox
        '
        Me.CodigoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsuariosBindingSource, "Codigo", True))
        Me.CodigoTextBox.Location = New System.Drawing.Point(294, 85)
        Me.CodigoTextBox.MaxLength = 30
        Me.CodigoTextBox.Name = "CodigoTextBox"
        Me.CodigoTextBox.Size = New System.Drawing.Size(121, 20)
        Me.CodigoTextBox.TabIndex = 188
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.ListBox1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(1059, 612)
        Me.SplitContainer2.SplitterDistance = 200
        Me.SplitContainer2.TabIndex = 145
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.UsuariosBindingSource
        Me.ListBox1.DisplayMember = "Nombre_completo"
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(200, 602)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.ValueMember = "id"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Panel4)
        Me.SplitContainer3.Panel1.Controls.Add(Me.UsuariosBindingNavigator)
        Me.SplitContainer3.Panel1MinSize = 230
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer3.Size = New System.Drawing.Size(855, 612)
        Me.SplitContainer3.SplitterDistance = 230
        Me.SplitContainer3.TabIndex = 146
        '
        'IncidenciasTableAdapter
        '
        Me.IncidenciasTableAdapter.ClearBeforeFill = True
        '
        'Usuarios_ContratosTableAdapter
        '
        Me.Usuarios_ContratosTableAdapter.ClearBeforeFill = True
        '
        'CategoriasTableAdapter
        '
        Me.CategoriasTableAdapter.ClearBeforeFill = True
        '
        'F_usuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 612)
        Me.Controls.Add(Me.SplitContainer2)
        Me.DoubleBuffered = True
        Me.MinimizeBox = False
        Me.Name = "F_usuarios"
        Me.Text = "Usuarios"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.UsuariosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UsuariosBindingNavigator.ResumeLayout(False)
        Me.UsuariosBindingNavigator.PerformLayout()
        CType(Me.UsuariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Temp_TarjetasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp_TarjetasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TarjetasDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipodiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempcalendarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipomovimientoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncidenciasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempmarcajesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.IncidenciasBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH2DataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.Temp_resultadosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Temp_resultadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Temp_resultados_detalleDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp_resultados_detalleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.TipodiaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorariosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruposBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Usuarios_ContratosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipocalendarioBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Calendarios_diasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Usuarios_ContratosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.CategoriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
