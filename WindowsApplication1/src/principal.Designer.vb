<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class principal
    Inherits System.Windows.Forms.Form

    Friend WithEvents ChatBelvovikSuiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChatBelvovikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MiCuentaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiGaleriaDeImagenesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MensajesPrivadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonitorDeUsuarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistorialDeModeracionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditarPerfilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditarCuentaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NuevoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecibidosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnviadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComoSoyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InteresesYPreferenciasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgregarImagenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificarAvatarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CambiarEstadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menusuariouser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerfilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents usuarioagregar As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.estado = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ArgentumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CaminanteNocturnoRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ChatBelvovikSuiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChatBelvovikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.menusuariouser = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MiCuentaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarPerfilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditarCuentaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComoSoyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InteresesYPreferenciasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificarAvatarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiarEstadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiGaleriaDeImagenesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgregarImagenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MensajesPrivadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuevoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecibidosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnviadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FavoritosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonitorDeUsuarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistorialDeModeracionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PerfilToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.buscar = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.usuario = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.orden = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.categoria = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.usuarioagregar = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.postagregar = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tituloagregar = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.menusys = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MostrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrearPostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.PauseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.estado, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripDropDownButton1, Me.ToolStripSeparator2, Me.ToolStripDropDownButton2, Me.ToolStripSeparator3, Me.ToolStripDropDownButton3})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'estado
        '
        Me.estado.Name = "estado"
        Me.estado.Text = "Estado:"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = Global.WindowsApplication1.My.Resources.Resources.control_pause
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Pausar"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArgentumToolStripMenuItem, Me.CaminanteNocturnoRadioToolStripMenuItem})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Text = "Radio"
        '
        'ArgentumToolStripMenuItem
        '
        Me.ArgentumToolStripMenuItem.Name = "ArgentumToolStripMenuItem"
        Me.ArgentumToolStripMenuItem.Text = "Argentum"
        '
        'CaminanteNocturnoRadioToolStripMenuItem
        '
        Me.CaminanteNocturnoRadioToolStripMenuItem.Name = "CaminanteNocturnoRadioToolStripMenuItem"
        Me.CaminanteNocturnoRadioToolStripMenuItem.Text = "Caminante Nocturno Radio"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChatBelvovikSuiteToolStripMenuItem, Me.ChatBelvovikToolStripMenuItem})
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Text = "Chat"
        '
        'ChatBelvovikSuiteToolStripMenuItem
        '
        Me.ChatBelvovikSuiteToolStripMenuItem.Name = "ChatBelvovikSuiteToolStripMenuItem"
        Me.ChatBelvovikSuiteToolStripMenuItem.Text = "Chat Belvovik Suite"
        '
        'ChatBelvovikToolStripMenuItem
        '
        Me.ChatBelvovikToolStripMenuItem.Name = "ChatBelvovikToolStripMenuItem"
        Me.ChatBelvovikToolStripMenuItem.Text = "Chat Belvovik"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menusuariouser, Me.ToolStripSeparator6, Me.MiCuentaToolStripMenuItem, Me.MiGaleriaDeImagenesToolStripMenuItem, Me.MensajesPrivadosToolStripMenuItem, Me.FavoritosToolStripMenuItem, Me.MonitorDeUsuarioToolStripMenuItem, Me.HistorialDeModeracionToolStripMenuItem, Me.ToolStripSeparator7, Me.PerfilToolStripMenuItem})
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Text = "Panel de usuario"
        '
        'menusuariouser
        '
        Me.menusuariouser.Name = "menusuariouser"
        Me.menusuariouser.Text = "Ingresar"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'MiCuentaToolStripMenuItem
        '
        Me.MiCuentaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditarPerfilToolStripMenuItem, Me.EditarCuentaToolStripMenuItem, Me.ComoSoyToolStripMenuItem, Me.InteresesYPreferenciasToolStripMenuItem, Me.ModificarAvatarToolStripMenuItem, Me.CambiarEstadoToolStripMenuItem})
        Me.MiCuentaToolStripMenuItem.Enabled = False
        Me.MiCuentaToolStripMenuItem.Name = "MiCuentaToolStripMenuItem"
        Me.MiCuentaToolStripMenuItem.Text = "Mi cuenta"
        '
        'EditarPerfilToolStripMenuItem
        '
        Me.EditarPerfilToolStripMenuItem.Name = "EditarPerfilToolStripMenuItem"
        Me.EditarPerfilToolStripMenuItem.Text = "Editar perfil"
        '
        'EditarCuentaToolStripMenuItem
        '
        Me.EditarCuentaToolStripMenuItem.Name = "EditarCuentaToolStripMenuItem"
        Me.EditarCuentaToolStripMenuItem.Text = "Editar cuenta"
        '
        'ComoSoyToolStripMenuItem
        '
        Me.ComoSoyToolStripMenuItem.Name = "ComoSoyToolStripMenuItem"
        Me.ComoSoyToolStripMenuItem.Text = "Cómo soy"
        '
        'InteresesYPreferenciasToolStripMenuItem
        '
        Me.InteresesYPreferenciasToolStripMenuItem.Name = "InteresesYPreferenciasToolStripMenuItem"
        Me.InteresesYPreferenciasToolStripMenuItem.Text = "Intereses y preferencias"
        '
        'ModificarAvatarToolStripMenuItem
        '
        Me.ModificarAvatarToolStripMenuItem.Name = "ModificarAvatarToolStripMenuItem"
        Me.ModificarAvatarToolStripMenuItem.Text = "Modificar avatar"
        '
        'CambiarEstadoToolStripMenuItem
        '
        Me.CambiarEstadoToolStripMenuItem.Name = "CambiarEstadoToolStripMenuItem"
        Me.CambiarEstadoToolStripMenuItem.Text = "Cambiar estado"
        '
        'MiGaleriaDeImagenesToolStripMenuItem
        '
        Me.MiGaleriaDeImagenesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AgregarImagenToolStripMenuItem})
        Me.MiGaleriaDeImagenesToolStripMenuItem.Enabled = False
        Me.MiGaleriaDeImagenesToolStripMenuItem.Name = "MiGaleriaDeImagenesToolStripMenuItem"
        Me.MiGaleriaDeImagenesToolStripMenuItem.Text = "Mi galería de imágenes"
        '
        'AgregarImagenToolStripMenuItem
        '
        Me.AgregarImagenToolStripMenuItem.Name = "AgregarImagenToolStripMenuItem"
        Me.AgregarImagenToolStripMenuItem.Text = "Agregar imagen"
        '
        'MensajesPrivadosToolStripMenuItem
        '
        Me.MensajesPrivadosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoToolStripMenuItem, Me.RecibidosToolStripMenuItem, Me.EnviadosToolStripMenuItem})
        Me.MensajesPrivadosToolStripMenuItem.Enabled = False
        Me.MensajesPrivadosToolStripMenuItem.Name = "MensajesPrivadosToolStripMenuItem"
        Me.MensajesPrivadosToolStripMenuItem.Text = "Mensajes privados"
        '
        'NuevoToolStripMenuItem
        '
        Me.NuevoToolStripMenuItem.Name = "NuevoToolStripMenuItem"
        Me.NuevoToolStripMenuItem.Text = "Nuevo"
        '
        'RecibidosToolStripMenuItem
        '
        Me.RecibidosToolStripMenuItem.Name = "RecibidosToolStripMenuItem"
        Me.RecibidosToolStripMenuItem.Text = "Recibidos"
        '
        'EnviadosToolStripMenuItem
        '
        Me.EnviadosToolStripMenuItem.Name = "EnviadosToolStripMenuItem"
        Me.EnviadosToolStripMenuItem.Text = "Enviados"
        '
        'FavoritosToolStripMenuItem
        '
        Me.FavoritosToolStripMenuItem.Enabled = False
        Me.FavoritosToolStripMenuItem.Name = "FavoritosToolStripMenuItem"
        Me.FavoritosToolStripMenuItem.Text = "Favoritos"
        '
        'MonitorDeUsuarioToolStripMenuItem
        '
        Me.MonitorDeUsuarioToolStripMenuItem.Enabled = False
        Me.MonitorDeUsuarioToolStripMenuItem.Name = "MonitorDeUsuarioToolStripMenuItem"
        Me.MonitorDeUsuarioToolStripMenuItem.Text = "Monitor de usuario"
        '
        'HistorialDeModeracionToolStripMenuItem
        '
        Me.HistorialDeModeracionToolStripMenuItem.Enabled = False
        Me.HistorialDeModeracionToolStripMenuItem.Name = "HistorialDeModeracionToolStripMenuItem"
        Me.HistorialDeModeracionToolStripMenuItem.Text = "Historial de moderación"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'PerfilToolStripMenuItem
        '
        Me.PerfilToolStripMenuItem.Enabled = False
        Me.PerfilToolStripMenuItem.Name = "PerfilToolStripMenuItem"
        Me.PerfilToolStripMenuItem.Text = "Perfil"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(4, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(632, 400)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.AxShockwaveFlash1, Me.AxWindowsMediaPlayer1})
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Chat"
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(6, 6)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(612, 330)
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.URL = "http://radio.example:8000"
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(6, 342)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(612, 24)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox5})
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Buscar"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.buscar, Me.Label2, Me.usuario, Me.Label3, Me.orden, Me.Label4, Me.categoria, Me.Button7})
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(420, 170)
        Me.GroupBox5.Text = "Buscar posts"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Buscar:"
        '
        'buscar
        '
        Me.buscar.Location = New System.Drawing.Point(90, 22)
        Me.buscar.Name = "buscar"
        Me.buscar.Size = New System.Drawing.Size(310, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Usuario:"
        '
        'usuario
        '
        Me.usuario.Location = New System.Drawing.Point(90, 52)
        Me.usuario.Name = "usuario"
        Me.usuario.Size = New System.Drawing.Size(310, 20)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Orden:"
        '
        'orden
        '
        Me.orden.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.orden.Items.AddRange(New Object() {"Relevancia", "Más recientes", "Más antiguos"})
        Me.orden.Location = New System.Drawing.Point(90, 82)
        Me.orden.Name = "orden"
        Me.orden.Size = New System.Drawing.Size(200, 21)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Categoría:"
        '
        'categoria
        '
        Me.categoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.categoria.Items.AddRange(New Object() {"Animaciones", "Apuntes", "Arte", "Autos", "Celulares", "Comics", "Deportes", "Descargas", "Ebooks", "Hazlo tú mismo", "Humor", "Imágenes", "Juegos", "Linux", "Mac", "Música", "Noticias", "Off-topic", "Programación", "Software", "Videos", "Todas"})
        Me.categoria.Location = New System.Drawing.Point(90, 112)
        Me.categoria.Name = "categoria"
        Me.categoria.Size = New System.Drawing.Size(200, 21)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(320, 130)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 26)
        Me.Button7.Text = "Buscar"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox7, Me.GroupBox8, Me.GroupBox9})
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Amigos"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label5, Me.PictureBox1, Me.PictureBox2, Me.PictureBox3, Me.Label6, Me.PictureBox4, Me.PictureBox5, Me.PictureBox6, Me.Label7, Me.PictureBox7, Me.PictureBox8, Me.PictureBox9, Me.Label8, Me.PictureBox10, Me.PictureBox11, Me.PictureBox12, Me.Label9, Me.PictureBox13, Me.PictureBox14, Me.PictureBox15})
        Me.GroupBox7.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(300, 180)
        Me.GroupBox7.Text = "Miembros"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "miembro_tres"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox1.Location = New System.Drawing.Point(180, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox2.Location = New System.Drawing.Point(210, 22)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox3.Location = New System.Drawing.Point(240, 22)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "miembro_dos"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox4.Location = New System.Drawing.Point(180, 52)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox5.Location = New System.Drawing.Point(210, 52)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox6.Location = New System.Drawing.Point(240, 52)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "miembro_uno"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox7.Location = New System.Drawing.Point(180, 82)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox8.Location = New System.Drawing.Point(210, 82)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox9.Location = New System.Drawing.Point(240, 82)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "miembro_cuatro"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox10.Location = New System.Drawing.Point(180, 112)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox11.Location = New System.Drawing.Point(210, 112)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox12.Location = New System.Drawing.Point(240, 112)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "miembro_cinco"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox13.Location = New System.Drawing.Point(180, 142)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox14.Location = New System.Drawing.Point(210, 142)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox15.Location = New System.Drawing.Point(240, 142)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.PictureBox16, Me.PictureBox17, Me.PictureBox18, Me.Label11, Me.PictureBox19, Me.PictureBox20, Me.PictureBox21, Me.Label12, Me.PictureBox22, Me.PictureBox23, Me.PictureBox24, Me.Label13, Me.PictureBox25, Me.PictureBox26, Me.PictureBox27, Me.Label14, Me.PictureBox28, Me.PictureBox29, Me.PictureBox30})
        Me.GroupBox8.Location = New System.Drawing.Point(312, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(300, 180)
        Me.GroupBox8.Text = "Miembros"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "miembro_seis"
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox16.Location = New System.Drawing.Point(180, 22)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox17.Location = New System.Drawing.Point(210, 22)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox18.Location = New System.Drawing.Point(240, 22)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "miembro_siete"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox19.Location = New System.Drawing.Point(180, 52)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox20.Location = New System.Drawing.Point(210, 52)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox21.Location = New System.Drawing.Point(240, 52)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "miembro_ocho"
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox22.Location = New System.Drawing.Point(180, 82)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox23.Location = New System.Drawing.Point(210, 82)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox24.Location = New System.Drawing.Point(240, 82)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(16, 16)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "miembro_nueve"
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox25.Location = New System.Drawing.Point(180, 112)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox26.Location = New System.Drawing.Point(210, 112)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox27.Location = New System.Drawing.Point(240, 112)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(16, 16)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "miembro_diez"
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox28.Location = New System.Drawing.Point(180, 142)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox29.Location = New System.Drawing.Point(210, 142)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox30.Location = New System.Drawing.Point(240, 142)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(16, 16)
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.AddRange(New System.Windows.Forms.Control() {Me.ListBox1, Me.usuarioagregar, Me.Button8, Me.PictureBox31, Me.PictureBox32, Me.PictureBox33, Me.PictureBox34})
        Me.GroupBox9.Location = New System.Drawing.Point(6, 192)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(606, 170)
        Me.GroupBox9.Text = "Mis amigos"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(10, 20)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(200, 134)
        '
        'usuarioagregar
        '
        Me.usuarioagregar.Location = New System.Drawing.Point(220, 20)
        Me.usuarioagregar.Name = "usuarioagregar"
        Me.usuarioagregar.Size = New System.Drawing.Size(150, 20)
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(380, 17)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 26)
        Me.Button8.Text = "Agregar"
        '
        'PictureBox31
        '
        Me.ToolTip1.SetToolTip(Me.PictureBox31, "Perfil")
        Me.PictureBox31.Image = Global.WindowsApplication1.My.Resources.Resources.posts
        Me.PictureBox31.Location = New System.Drawing.Point(220, 54)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox32
        '
        Me.ToolTip1.SetToolTip(Me.PictureBox32, "Imágenes")
        Me.PictureBox32.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.PictureBox32.Location = New System.Drawing.Point(250, 54)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox33
        '
        Me.ToolTip1.SetToolTip(Me.PictureBox33, "Mensaje privado")
        Me.PictureBox33.Image = Global.WindowsApplication1.My.Resources.Resources.mensaje
        Me.PictureBox33.Location = New System.Drawing.Point(280, 54)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        '
        'PictureBox34
        '
        Me.ToolTip1.SetToolTip(Me.PictureBox34, "Quitar")
        Me.PictureBox34.Image = Global.WindowsApplication1.My.Resources.Resources.cross
        Me.PictureBox34.Location = New System.Drawing.Point(310, 54)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(16, 16)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.TreeView1, Me.PictureBox35, Me.GroupBox10, Me.GroupBox11})
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Posts seguidos"
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(6, 6)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(350, 360)
        '
        'PictureBox35
        '
        Me.PictureBox35.Enabled = False
        Me.PictureBox35.Image = Global.WindowsApplication1.My.Resources.Resources.reload
        Me.PictureBox35.Location = New System.Drawing.Point(362, 6)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(16, 16)
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label15, Me.postagregar, Me.Label16, Me.tituloagregar, Me.Button9})
        Me.GroupBox10.Location = New System.Drawing.Point(362, 30)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(250, 150)
        Me.GroupBox10.Text = "Seguir post"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Dirección del post:"
        '
        'postagregar
        '
        Me.postagregar.Location = New System.Drawing.Point(10, 40)
        Me.postagregar.Name = "postagregar"
        Me.postagregar.Size = New System.Drawing.Size(230, 20)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Título:"
        '
        'tituloagregar
        '
        Me.tituloagregar.Location = New System.Drawing.Point(10, 84)
        Me.tituloagregar.Name = "tituloagregar"
        Me.tituloagregar.Size = New System.Drawing.Size(230, 20)
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(160, 114)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 26)
        Me.Button9.Text = "Agregar"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.AddRange(New System.Windows.Forms.Control() {Me.ComboBox1, Me.TextBox1, Me.Button10})
        Me.GroupBox11.Location = New System.Drawing.Point(362, 186)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(250, 112)
        Me.GroupBox11.Text = "Buscar miembro"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Perfil", "Imágenes", "Mensaje privado"})
        Me.ComboBox1.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(230, 21)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 50)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(230, 20)
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(160, 78)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 26)
        Me.Button10.Text = "Ir"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(4, 434)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.Text = "Crear post"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = Global.WindowsApplication1.My.Resources.Resources.Sin_título_1
        Me.NotifyIcon1.Text = "Foro"
        '
        'menusys
        '
        Me.menusys.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MostrarToolStripMenuItem, Me.CrearPostToolStripMenuItem, Me.ToolStripSeparator4, Me.PauseToolStripMenuItem, Me.ToolStripSeparator5, Me.SalirToolStripMenuItem})
        Me.menusys.Name = "menusys"
        Me.menusys.Size = New System.Drawing.Size(130, 104)
        '
        'MostrarToolStripMenuItem
        '
        Me.MostrarToolStripMenuItem.Name = "MostrarToolStripMenuItem"
        Me.MostrarToolStripMenuItem.Text = "Mostrar"
        '
        'CrearPostToolStripMenuItem
        '
        Me.CrearPostToolStripMenuItem.Name = "CrearPostToolStripMenuItem"
        Me.CrearPostToolStripMenuItem.Text = "Crear post"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'PauseToolStripMenuItem
        '
        Me.PauseToolStripMenuItem.Name = "PauseToolStripMenuItem"
        Me.PauseToolStripMenuItem.Text = "Pausar"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300000
        '
        'principal
        '
        Me.ClientSize = New System.Drawing.Size(640, 470)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = Global.WindowsApplication1.My.Resources.Resources.Sin_título_1
        Me.Name = "principal"
        Me.Text = "Foro"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
