<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_prog_multiple_usr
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Combo_TipoDia = New System.Windows.Forms.ComboBox
        Me.TipodiaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CH2DataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CH2DataSet = New ControlHorarioNet.CH2DataSet
        Me.Numeric_NoAplicar = New System.Windows.Forms.NumericUpDown
        Me.Numeric_Aplicar = New System.Windows.Forms.NumericUpDown
        Me.Button4 = New System.Windows.Forms.Button
        Me.Combo_Horario = New System.Windows.Forms.ComboBox
        Me.HorariosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Fecha_Desde = New System.Windows.Forms.DateTimePicker
        Me.Fecha_Hasta = New System.Windows.Forms.DateTimePicker
        Me.Tipo_diaTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.tipo_diaTableAdapter
        Me.HorariosTableAdapter = New ControlHorarioNet.CH2DataSetTableAdapters.HorariosTableAdapter
        CType(Me.TipodiaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH2DataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_NoAplicar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_Aplicar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HorariosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(379, 63)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 38
        Me.Button1.Text = "Cerrar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(37, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Fecha hasta:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(34, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Fecha desde:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(48, 164)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "No aplicar:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(64, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Aplicar:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(62, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Horario:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(56, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Tipo día:"
        '
        'Combo_TipoDia
        '
        Me.Combo_TipoDia.DataSource = Me.TipodiaBindingSource
        Me.Combo_TipoDia.DisplayMember = "Descripcion"
        Me.Combo_TipoDia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_TipoDia.FormattingEnabled = True
        Me.Combo_TipoDia.Location = New System.Drawing.Point(117, 82)
        Me.Combo_TipoDia.Name = "Combo_TipoDia"
        Me.Combo_TipoDia.Size = New System.Drawing.Size(79, 21)
        Me.Combo_TipoDia.TabIndex = 31
        Me.Combo_TipoDia.ValueMember = "id"
        '
        'TipodiaBindingSource
        '
        Me.TipodiaBindingSource.DataMember = "tipo_dia"
        Me.TipodiaBindingSource.DataSource = Me.CH2DataSet
        '
        'CH2DataSetBindingSource
        '
        Me.CH2DataSetBindingSource.DataSource = Me.CH2DataSet
        Me.CH2DataSetBindingSource.Position = 0
        '
        'CH2DataSet
        '
        Me.CH2DataSet.DataSetName = "CH2DataSet"
        Me.CH2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Numeric_NoAplicar
        '
        Me.Numeric_NoAplicar.Location = New System.Drawing.Point(117, 162)
        Me.Numeric_NoAplicar.Name = "Numeric_NoAplicar"
        Me.Numeric_NoAplicar.Size = New System.Drawing.Size(40, 20)
        Me.Numeric_NoAplicar.TabIndex = 30
        '
        'Numeric_Aplicar
        '
        Me.Numeric_Aplicar.Location = New System.Drawing.Point(117, 136)
        Me.Numeric_Aplicar.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numeric_Aplicar.Name = "Numeric_Aplicar"
        Me.Numeric_Aplicar.Size = New System.Drawing.Size(39, 20)
        Me.Numeric_Aplicar.TabIndex = 29
        Me.Numeric_Aplicar.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(379, 26)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "Aplicar"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Combo_Horario
        '
        Me.Combo_Horario.DataSource = Me.HorariosBindingSource
        Me.Combo_Horario.DisplayMember = "Nombre"
        Me.Combo_Horario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Horario.FormattingEnabled = True
        Me.Combo_Horario.Location = New System.Drawing.Point(117, 109)
        Me.Combo_Horario.Name = "Combo_Horario"
        Me.Combo_Horario.Size = New System.Drawing.Size(205, 21)
        Me.Combo_Horario.TabIndex = 27
        Me.Combo_Horario.ValueMember = "id"
        '
        'HorariosBindingSource
        '
        Me.HorariosBindingSource.DataMember = "Horarios"
        Me.HorariosBindingSource.DataSource = Me.CH2DataSet
        '
        'Fecha_Desde
        '
        Me.Fecha_Desde.CustomFormat = "dd/MM/yyyy"
        Me.Fecha_Desde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Fecha_Desde.Location = New System.Drawing.Point(115, 26)
        Me.Fecha_Desde.Name = "Fecha_Desde"
        Me.Fecha_Desde.Size = New System.Drawing.Size(93, 20)
        Me.Fecha_Desde.TabIndex = 25
        Me.Fecha_Desde.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Fecha_Hasta
        '
        Me.Fecha_Hasta.CustomFormat = "dd/MM/yyyy"
        Me.Fecha_Hasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Fecha_Hasta.Location = New System.Drawing.Point(115, 52)
        Me.Fecha_Hasta.Name = "Fecha_Hasta"
        Me.Fecha_Hasta.Size = New System.Drawing.Size(93, 20)
        Me.Fecha_Hasta.TabIndex = 26
        Me.Fecha_Hasta.Value = New Date(2006, 3, 23, 0, 0, 0, 0)
        '
        'Tipo_diaTableAdapter
        '
        Me.Tipo_diaTableAdapter.ClearBeforeFill = True
        '
        'HorariosTableAdapter
        '
        Me.HorariosTableAdapter.ClearBeforeFill = True
        '
        'F_prog_multiple_usr
        '
        Me.AcceptButton = Me.Button4
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(468, 225)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Combo_TipoDia)
        Me.Controls.Add(Me.Numeric_NoAplicar)
        Me.Controls.Add(Me.Numeric_Aplicar)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Combo_Horario)
        Me.Controls.Add(Me.Fecha_Desde)
        Me.Controls.Add(Me.Fecha_Hasta)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_prog_multiple_usr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Programación múltiple al usuario..."
        CType(Me.TipodiaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH2DataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_NoAplicar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_Aplicar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HorariosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Combo_TipoDia As System.Windows.Forms.ComboBox
    Friend WithEvents Numeric_NoAplicar As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numeric_Aplicar As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Combo_Horario As System.Windows.Forms.ComboBox
    Friend WithEvents Fecha_Desde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Fecha_Hasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents CH2DataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CH2DataSet As ControlHorarioNet.CH2DataSet
    Friend WithEvents TipodiaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tipo_diaTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.tipo_diaTableAdapter
    Friend WithEvents HorariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HorariosTableAdapter As ControlHorarioNet.CH2DataSetTableAdapters.HorariosTableAdapter
End Class
