Imports System.Drawing.Printing

Public Class Form1

    ''' <summary>
    ''' One saved report: the title shown in the Listados menu and the full path of its .lsp file.
    ''' </summary>
    Public Structure Listado_
        Public Titulo As String
        Public FileName As String
    End Structure

    Dim Conexion As String
    Dim Comando1 As OleDb.OleDbDataAdapter
    Dim Mydataset As New DataSet
    Dim MyTabla As DataTable


    Public Usuario
    Public Privilegio

    Public pageSettings As New PageSettings
    Public printerSettings As New PrinterSettings
    Public InicioServicio As Boolean = False
    Public ListadoSeleccionado As Integer = 0
    Public Listados() As Listado_
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Antes de iniciar verificaremos que el programa está validado con la clave de la configuración.
        Dim validado = M_proteccion.ValidarSHA(My.MySettings.Default.Key)

        ' Any result from ValidarSHA other than "OK" keeps the limited mode of 20 users, and that
        ' notice is added to the window title and Label8.
        If validado <> "OK" Then
            'la versión no está validada para un número ilimitado de usuarios.
            M_variables.MAX_USUARIOS = 20
            M_variables.MSG_INICIO = "(versión limitada a 20 usuarios)"
            M_variables.MAX_periodo = "31/12/2110"
        Else
            M_variables.MAX_USUARIOS = 1000
            M_variables.MSG_INICIO = ""
            M_variables.MAX_periodo = "31/12/2110"
        End If

        If My.MySettings.Default.Pagina = True Then
            pageSettings.Landscape = True
        End If

        Me.Text = "Control Horario.Net  ver 1.2.1 " & M_variables.MSG_INICIO
        Label8.Text = "Control Horario.Net  ver 1.2.1 " & M_variables.MSG_INICIO
        ' The form is shown before the remaining checks, so it is already on screen when the login
        ' dialog or the expiry message appears.
        Me.Show()

        'Antes de iniciar la aplicación validar el periodo de limitación de la versión
        If CDate(M_variables.MAX_periodo) >= Now Then

            ' An empty data folder setting is replaced by a "datos" folder next to the executable
            ' and saved, so this only happens on the first run.
            If My.MySettings.Default.Carpeta_Datos.ToString = "" Then

                My.MySettings.Default.Carpeta_Datos = My.Application.Info.DirectoryPath & "\datos"
                My.MySettings.Default.Save()
            End If

            ' If the provider does not start, no login is asked, and the menus and shortcut labels
            ' stay disabled.
            If Provider.IniciarProveedor = True Then

                'Leer lista de listados y cargarlos en el menú
                LeerListados()

                If My.MySettings.Default.Autentificarse = True Then
                    F_password.ShowDialog()
                Else
                    Usuario = "Admin"
                    Privilegio = 1
                End If

                ' With authentication on, Usuario and Privilegio are expected to be set by
                ' F_password. If either comes back empty, the program ends.
                If Usuario.ToString > "" And Privilegio.ToString > "" Then
                    ' Privilegio 0 shows "Restringido" and 1 shows "Administrador". Any other
                    ' value leaves the status text unchanged.
                    Select Case Privilegio
                        Case 0
                            StatusStrip1.Items(1).Text = "Restringido"
                        Case 1
                            StatusStrip1.Items(1).Text = "Administrador"
                    End Select
                    ArchivoToolStripMenuItem.Enabled = True
                    AcercaDeToolStripMenuItem.Enabled = True
                    ListadosToolStripMenuItem.Enabled = True
                Else
                    End
                End If

            Else
                ArchivoToolStripMenuItem.Enabled = False
                AcercaDeToolStripMenuItem.Enabled = False
                ListadosToolStripMenuItem.Enabled = False
                Label1.Enabled = False
                Label3.Enabled = False
                Label9.Enabled = False
            End If

        Else ' Fin de la verificación del periodo de limitación.
            MsgBox("El periodo de pruebas ha finalizado, limitación hasta el " & M_variables.MAX_periodo & ", si desea renovar o adquirir una versión ilimitada contácte con el proveedor, gracias.", MsgBoxStyle.Exclamation)
            End
        End If

    End Sub

    Public Sub LeerListados()
        ' If the data folder does not exist, Listados and the submenu are left as they were.
        If (Not System.IO.Directory.Exists(My.MySettings.Default.Carpeta_Datos)) Then
            Exit Sub
        End If
        'Leemos la carpeta de datos en búsqueda de listados
        Dim MainMenu As New ToolStripMenuItem("Listados")
        Dim temp As String
        ' Only files directly in the data folder are read, not subfolders. A three-letter
        ' extension pattern also matches longer extensions that start with ".lsp".
        Dim Soloejecutables() As String = System.IO.Directory.GetFiles(My.MySettings.Default.Carpeta_Datos, "*.lsp")
        Dim listado As Boolean = False
        Dim Titulo = ""
        ' Listados is cleared here, so each call rebuilds the list from the files on disk.
        Listados = Nothing

        For Each temp In Soloejecutables
            'Por cada fichero del listado realizaremos una llamada d su función idónea que no es otra
            'que determinar si has sido guardado como listado
            Dim tt = temp.Trim
            Dim UBND
            ' D_Listado fills listado and Titulo through its arguments. A file is added only when
            ' the call returns True and listado is also True.
            If D_Listado(tt, listado, Titulo) = True Then
                If listado = False Then Continue For
                '       Si el retorno es verdadero ensancharemos el array en uno, si no esta instanciado, y lo cargaremos con el Titulo y el FileName
                If IsNothing(Listados) Then
                    UBND = 0
                Else
                    ' For an array that already has two entries, UBound is 1, so the new entry
                    ' goes to index 2.
                    UBND = UBound(Listados) + 1
                End If
                ReDim Preserve Listados(UBND)
                Listados(UBND).Titulo = Titulo
                Listados(UBND).FileName = temp
            End If
        Next
        '//****************************************************
        '//Vaciar el menú Listados
        ListadosGeneradosToolStripMenuItem1.DropDownItems.Clear()

        'Generar la nueva lista
        If Not IsNothing(Listados) Then
            ' The submenu was emptied above, so calling LeerListados again does not duplicate
            ' entries.
            Dim MI As ToolStripMenuItem
            For cont As Object = 0 To UBound(Listados)
                MI = New ToolStripMenuItem(Listados(cont).Titulo, Nothing)
                ' Tag holds the index into Listados. The click handler reads it back, so menu
                ' order and array order must match.
                MI.Tag = cont
                ListadosGeneradosToolStripMenuItem1.DropDownItems.Add(MI)
            Next
        End If
        '//******************************************************
    End Sub

#Region "Botones del MENÚ de la ventana"
    Private Sub UsuariosDelSistemaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuariosDelSistemaToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        F_usuarios_sistema.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub UsuariosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsuariosToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' Show returns at once, so the wait cursor only lasts while the form is being created.
        ' ShowDialog keeps it until the dialog closes.
        F_usuarios.Show(Me)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub GruposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GruposToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        F_Grupos.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FórmulasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FórmulasToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' Already open from its label (Show), it is brought to the front.
        If F_formulas.Visible Then F_formulas.Activate() Else F_formulas.ShowDialog(Me)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CalendariosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalendariosToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        ' Already open from its label (Show), it is brought to the front.
        If F_calendarios.Visible Then F_calendarios.Activate() Else F_calendarios.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub HorariosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorariosToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        F_horarios.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub
   
    Private Sub ListadosGeneradosToolStripMenuItem1_DropDownItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ListadosGeneradosToolStripMenuItem1.DropDownItemClicked
        Me.Cursor = Cursors.WaitCursor
        ' ListadoSeleccionado must be set before F_listados is shown so that it opens the chosen
        ' report.
        ListadoSeleccionado = e.ClickedItem.Tag
        F_listados.Show(Me)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ConfigurarImpresoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurarImpresoraToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim PageSetupDialog1 As New PageSetupDialog
        PageSetupDialog1.PageSettings = Me.pageSettings
        PageSetupDialog1.PrinterSettings = Me.printerSettings
        PageSetupDialog1.EnableMetric = True
        Dim result As DialogResult = PageSetupDialog1.ShowDialog()

        If (result = Windows.Forms.DialogResult.OK) Then
            ' Only the landscape flag goes into the settings. Paper and margins stay in
            ' pageSettings for this session only.
            My.MySettings.Default.Pagina = PageSetupDialog1.PageSettings.Landscape
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub EditarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditarToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        F_editar_listados.ShowDialog()
        Me.Cursor = Cursors.Default

    End Sub
#End Region

    Private Sub ni_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ni.MouseDoubleClick

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' While InicioServicio is True, a user close hides the window and shows the tray icon
        ' instead of exiting. Other close reasons pass through.
        If e.CloseReason = CloseReason.UserClosing And InicioServicio Then
            e.Cancel = True
            ' Only forms opened with Show(Me) are owned by this window, so those are the ones
            ' closed here. Dialogs opened with ShowDialog are not in this list.
            For Each FORMULARIO As Form In Me.OwnedForms
                FORMULARIO.Close()
            Next
            Me.Visible = False
            ni.Visible = True
        End If

    End Sub
   
    Private Sub IncidenciasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncidenciasToolStripMenuItem.Click
        F_incidencias_ch.ShowDialog()
    End Sub

    Private Sub DatosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatosToolStripMenuItem.Click
        F_configuracion.ShowDialog()
    End Sub

    Private Sub ControlDeTarjetasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlDeTarjetasToolStripMenuItem.Click
        F_tarjetas.ShowDialog()
    End Sub

    Private Sub SalirToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        ' Closing the main form ends the program through its shutdown, which saves the settings.
        Me.Close()
    End Sub

    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        F_acercade.ShowDialog()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Me.Cursor = Cursors.WaitCursor
        F_usuarios.Show(Me)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Label1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        Label1.ForeColor = Color.Blue
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = Color.Navy
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Me.Cursor = Cursors.WaitCursor
        F_formulas.Show(Me)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Me.Cursor = Cursors.WaitCursor
        F_calendarios.Show(Me)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.ForeColor = Color.Blue
    End Sub

    Private Sub Label9_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.MouseEnter
        Label9.ForeColor = Color.Blue
    End Sub

    Private Sub Label9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.MouseLeave
        Label9.ForeColor = Color.Navy
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.ForeColor = Color.Navy
    End Sub

    Private Sub CategoríasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoríasToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        F_categorias.Show(Me)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ParámetrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParámetrosToolStripMenuItem.Click
        F_parametros.ShowDialog()
    End Sub
End Class
