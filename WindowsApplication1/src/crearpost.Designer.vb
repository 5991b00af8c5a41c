<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class crearpost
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
        Me.components = New System.ComponentModel.Container
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.NuevoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.AbrirToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CortarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.CopiarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PegarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.caracteres = New System.Windows.Forms.ToolStripStatusLabel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.PictureBox53 = New System.Windows.Forms.PictureBox
        Me.PictureBox54 = New System.Windows.Forms.PictureBox
        Me.PictureBox55 = New System.Windows.Forms.PictureBox
        Me.PictureBox56 = New System.Windows.Forms.PictureBox
        Me.PictureBox57 = New System.Windows.Forms.PictureBox
        Me.PictureBox58 = New System.Windows.Forms.PictureBox
        Me.PictureBox59 = New System.Windows.Forms.PictureBox
        Me.PictureBox60 = New System.Windows.Forms.PictureBox
        Me.PictureBox61 = New System.Windows.Forms.PictureBox
        Me.tamaño = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MiniaturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PequeñoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GrandeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiganteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.color = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RojoOscuroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RojoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NaranjaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MarronToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AmarilloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OlivaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CyanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AzulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AzulOscuroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndigoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VioletaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NegroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.letra = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ArialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CourierNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GeorgiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimesNewRomanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerdanaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrebuchetMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LucidaSansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComicSansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.tamaño.SuspendLayout()
        Me.color.SuspendLayout()
        Me.letra.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 56)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(576, 280)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator6, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.toolStripSeparator7, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton12, Me.toolStripSeparator5, Me.ToolStripButton13, Me.ToolStripButton16, Me.ToolStripButton17})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "B"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "I"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "U"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = Global.WindowsApplication1.My.Resources.Resources.izquierda
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "Izquierda"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = Global.WindowsApplication1.My.Resources.Resources.centrado
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "Centrado"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = Global.WindowsApplication1.My.Resources.Resources.derecha
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "Derecha"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = Global.WindowsApplication1.My.Resources.Resources.imagen
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "Imagen"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = Global.WindowsApplication1.My.Resources.Resources.link
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "Link"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = Global.WindowsApplication1.My.Resources.Resources.swf
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "SWF"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = Global.WindowsApplication1.My.Resources.Resources.youtube
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "YouTube"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = Global.WindowsApplication1.My.Resources.Resources.google
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "Google Video"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = Global.WindowsApplication1.My.Resources.Resources.quote
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "Citar"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = Global.WindowsApplication1.My.Resources.Resources.tamaño
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "Tamaño"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = Global.WindowsApplication1.My.Resources.Resources.color
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "Color"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = Global.WindowsApplication1.My.Resources.Resources.fuente
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "Letra"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoToolStripButton, Me.AbrirToolStripButton, Me.GuardarToolStripButton, Me.toolStripSeparator, Me.CortarToolStripButton, Me.CopiarToolStripButton, Me.PegarToolStripButton})
        Me.ToolStrip2.Name = "ToolStrip2"
        '
        'NuevoToolStripButton
        '
        Me.NuevoToolStripButton.Name = "NuevoToolStripButton"
        Me.NuevoToolStripButton.Text = "&Nuevo"
        '
        'AbrirToolStripButton
        '
        Me.AbrirToolStripButton.Name = "AbrirToolStripButton"
        Me.AbrirToolStripButton.Text = "&Abrir"
        '
        'GuardarToolStripButton
        '
        Me.GuardarToolStripButton.Name = "GuardarToolStripButton"
        Me.GuardarToolStripButton.Text = "&Guardar"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        '
        'CortarToolStripButton
        '
        Me.CortarToolStripButton.Name = "CortarToolStripButton"
        Me.CortarToolStripButton.Text = "Cor&tar"
        '
        'CopiarToolStripButton
        '
        Me.CopiarToolStripButton.Name = "CopiarToolStripButton"
        Me.CopiarToolStripButton.Text = "&Copiar"
        '
        'PegarToolStripButton
        '
        Me.PegarToolStripButton.Name = "PegarToolStripButton"
        Me.PegarToolStripButton.Text = "&Pegar"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.caracteres})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'caracteres
        '
        Me.caracteres.Name = "caracteres"
        Me.caracteres.Text = "Caracteres: 0"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.WindowsApplication1.My.Resources.Resources.icon_biggrin
        Me.PictureBox7.Location = New System.Drawing.Point(12, 344)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox7.Tag = "icon_biggrin"
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = Global.WindowsApplication1.My.Resources.Resources.icon_smile
        Me.PictureBox12.Location = New System.Drawing.Point(38, 344)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox12.Tag = "icon_smile"
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = Global.WindowsApplication1.My.Resources.Resources.icon_wink
        Me.PictureBox29.Location = New System.Drawing.Point(64, 344)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox29.Tag = "icon_wink"
        '
        'PictureBox43
        '
        Me.PictureBox43.Image = Global.WindowsApplication1.My.Resources.Resources.icon_razz
        Me.PictureBox43.Location = New System.Drawing.Point(90, 344)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox43.Tag = "icon_razz"
        '
        'PictureBox44
        '
        Me.PictureBox44.Image = Global.WindowsApplication1.My.Resources.Resources.icon_lol
        Me.PictureBox44.Location = New System.Drawing.Point(116, 344)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox44.Tag = "icon_lol"
        '
        'PictureBox45
        '
        Me.PictureBox45.Image = Global.WindowsApplication1.My.Resources.Resources.icon_cool
        Me.PictureBox45.Location = New System.Drawing.Point(142, 344)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox45.Tag = "icon_cool"
        '
        'PictureBox46
        '
        Me.PictureBox46.Image = Global.WindowsApplication1.My.Resources.Resources.icon_confused
        Me.PictureBox46.Location = New System.Drawing.Point(168, 344)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox46.Tag = "icon_confused"
        '
        'PictureBox47
        '
        Me.PictureBox47.Image = Global.WindowsApplication1.My.Resources.Resources.icon_neutral
        Me.PictureBox47.Location = New System.Drawing.Point(194, 344)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox47.Tag = "icon_neutral"
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = Global.WindowsApplication1.My.Resources.Resources.icon_sad
        Me.PictureBox48.Location = New System.Drawing.Point(220, 344)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox48.Tag = "icon_sad"
        '
        'PictureBox49
        '
        Me.PictureBox49.Image = Global.WindowsApplication1.My.Resources.Resources.icon_cry
        Me.PictureBox49.Location = New System.Drawing.Point(246, 344)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox49.Tag = "icon_cry"
        '
        'PictureBox50
        '
        Me.PictureBox50.Image = Global.WindowsApplication1.My.Resources.Resources.icon_eek
        Me.PictureBox50.Location = New System.Drawing.Point(272, 344)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox50.Tag = "icon_eek"
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = Global.WindowsApplication1.My.Resources.Resources.icon_surprised
        Me.PictureBox51.Location = New System.Drawing.Point(298, 344)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox51.Tag = "icon_surprised"
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = Global.WindowsApplication1.My.Resources.Resources.icon_redface
        Me.PictureBox52.Location = New System.Drawing.Point(324, 344)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox52.Tag = "icon_redface"
        '
        'PictureBox53
        '
        Me.PictureBox53.Image = Global.WindowsApplication1.My.Resources.Resources.icon_rolleyes
        Me.PictureBox53.Location = New System.Drawing.Point(350, 344)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox53.Tag = "icon_rolleyes"
        '
        'PictureBox54
        '
        Me.PictureBox54.Image = Global.WindowsApplication1.My.Resources.Resources.icon_mad
        Me.PictureBox54.Location = New System.Drawing.Point(376, 344)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox54.Tag = "icon_mad"
        '
        'PictureBox55
        '
        Me.PictureBox55.Image = Global.WindowsApplication1.My.Resources.Resources.icon_evil
        Me.PictureBox55.Location = New System.Drawing.Point(402, 344)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox55.Tag = "icon_evil"
        '
        'PictureBox56
        '
        Me.PictureBox56.Image = Global.WindowsApplication1.My.Resources.Resources.icon_mrgreen
        Me.PictureBox56.Location = New System.Drawing.Point(428, 344)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox56.Tag = "icon_mrgreen"
        '
        'PictureBox57
        '
        Me.PictureBox57.Image = Global.WindowsApplication1.My.Resources.Resources.baba
        Me.PictureBox57.Location = New System.Drawing.Point(454, 344)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox57.Tag = "baba"
        '
        'PictureBox58
        '
        Me.PictureBox58.Image = Global.WindowsApplication1.My.Resources.Resources.bang
        Me.PictureBox58.Location = New System.Drawing.Point(480, 344)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox58.Tag = "bang"
        '
        'PictureBox59
        '
        Me.PictureBox59.Image = Global.WindowsApplication1.My.Resources.Resources.ninja
        Me.PictureBox59.Location = New System.Drawing.Point(506, 344)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox59.Tag = "ninja"
        '
        'PictureBox60
        '
        Me.PictureBox60.Image = Global.WindowsApplication1.My.Resources.Resources.pirata
        Me.PictureBox60.Location = New System.Drawing.Point(532, 344)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox60.Tag = "pirata"
        '
        'PictureBox61
        '
        Me.PictureBox61.Image = Global.WindowsApplication1.My.Resources.Resources.nurse
        Me.PictureBox61.Location = New System.Drawing.Point(558, 344)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox61.Tag = "nurse"
        '
        'tamaño
        '
        Me.tamaño.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MiniaturaToolStripMenuItem, Me.PequeñoToolStripMenuItem, Me.NormalToolStripMenuItem, Me.GrandeToolStripMenuItem, Me.GiganteToolStripMenuItem})
        Me.tamaño.Name = "tamaño"
        '
        'MiniaturaToolStripMenuItem
        '
        Me.MiniaturaToolStripMenuItem.Name = "MiniaturaToolStripMenuItem"
        Me.MiniaturaToolStripMenuItem.Text = "Miniatura"
        '
        'PequeñoToolStripMenuItem
        '
        Me.PequeñoToolStripMenuItem.Name = "PequeñoToolStripMenuItem"
        Me.PequeñoToolStripMenuItem.Text = "Pequeño"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Text = "Normal"
        '
        'GrandeToolStripMenuItem
        '
        Me.GrandeToolStripMenuItem.Name = "GrandeToolStripMenuItem"
        Me.GrandeToolStripMenuItem.Text = "Grande"
        '
        'GiganteToolStripMenuItem
        '
        Me.GiganteToolStripMenuItem.Name = "GiganteToolStripMenuItem"
        Me.GiganteToolStripMenuItem.Text = "Gigante"
        '
        'color
        '
        Me.color.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RojoOscuroToolStripMenuItem, Me.RojoToolStripMenuItem, Me.NaranjaToolStripMenuItem, Me.MarronToolStripMenuItem, Me.AmarilloToolStripMenuItem, Me.VerdeToolStripMenuItem, Me.OlivaToolStripMenuItem, Me.CyanToolStripMenuItem, Me.AzulToolStripMenuItem, Me.AzulOscuroToolStripMenuItem, Me.IndigoToolStripMenuItem, Me.VioletaToolStripMenuItem, Me.NegroToolStripMenuItem})
        Me.color.Name = "color"
        '
        'RojoOscuroToolStripMenuItem
        '
        Me.RojoOscuroToolStripMenuItem.Name = "RojoOscuroToolStripMenuItem"
        Me.RojoOscuroToolStripMenuItem.Text = "Rojo oscuro"
        '
        'RojoToolStripMenuItem
        '
        Me.RojoToolStripMenuItem.Name = "RojoToolStripMenuItem"
        Me.RojoToolStripMenuItem.Text = "Rojo"
        '
        'NaranjaToolStripMenuItem
        '
        Me.NaranjaToolStripMenuItem.Name = "NaranjaToolStripMenuItem"
        Me.NaranjaToolStripMenuItem.Text = "Naranja"
        '
        'MarronToolStripMenuItem
        '
        Me.MarronToolStripMenuItem.Name = "MarronToolStripMenuItem"
        Me.MarronToolStripMenuItem.Text = "Marrón"
        '
        'AmarilloToolStripMenuItem
        '
        Me.AmarilloToolStripMenuItem.Name = "AmarilloToolStripMenuItem"
        Me.AmarilloToolStripMenuItem.Text = "Amarillo"
        '
        'VerdeToolStripMenuItem
        '
        Me.VerdeToolStripMenuItem.Name = "VerdeToolStripMenuItem"
        Me.VerdeToolStripMenuItem.Text = "Verde"
        '
        'OlivaToolStripMenuItem
        '
        Me.OlivaToolStripMenuItem.Name = "OlivaToolStripMenuItem"
        Me.OlivaToolStripMenuItem.Text = "Oliva"
        '
        'CyanToolStripMenuItem
        '
        Me.CyanToolStripMenuItem.Name = "CyanToolStripMenuItem"
        Me.CyanToolStripMenuItem.Text = "Cyan"
        '
        'AzulToolStripMenuItem
        '
        Me.AzulToolStripMenuItem.Name = "AzulToolStripMenuItem"
        Me.AzulToolStripMenuItem.Text = "Azul"
        '
        'AzulOscuroToolStripMenuItem
        '
        Me.AzulOscuroToolStripMenuItem.Name = "AzulOscuroToolStripMenuItem"
        Me.AzulOscuroToolStripMenuItem.Text = "Azul oscuro"
        '
        'IndigoToolStripMenuItem
        '
        Me.IndigoToolStripMenuItem.Name = "IndigoToolStripMenuItem"
        Me.IndigoToolStripMenuItem.Text = "Indigo"
        '
        'VioletaToolStripMenuItem
        '
        Me.VioletaToolStripMenuItem.Name = "VioletaToolStripMenuItem"
        Me.VioletaToolStripMenuItem.Text = "Violeta"
        '
        'NegroToolStripMenuItem
        '
        Me.NegroToolStripMenuItem.Name = "NegroToolStripMenuItem"
        Me.NegroToolStripMenuItem.Text = "Negro"
        '
        'letra
        '
        Me.letra.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArialToolStripMenuItem, Me.CourierNewToolStripMenuItem, Me.GeorgiaToolStripMenuItem, Me.TimesNewRomanToolStripMenuItem, Me.VerdanaToolStripMenuItem, Me.TrebuchetMSToolStripMenuItem, Me.LucidaSansToolStripMenuItem, Me.ComicSansToolStripMenuItem})
        Me.letra.Name = "letra"
        '
        'ArialToolStripMenuItem
        '
        Me.ArialToolStripMenuItem.Name = "ArialToolStripMenuItem"
        Me.ArialToolStripMenuItem.Text = "Arial"
        '
        'CourierNewToolStripMenuItem
        '
        Me.CourierNewToolStripMenuItem.Name = "CourierNewToolStripMenuItem"
        Me.CourierNewToolStripMenuItem.Text = "Courier New"
        '
        'GeorgiaToolStripMenuItem
        '
        Me.GeorgiaToolStripMenuItem.Name = "GeorgiaToolStripMenuItem"
        Me.GeorgiaToolStripMenuItem.Text = "Georgia"
        '
        'TimesNewRomanToolStripMenuItem
        '
        Me.TimesNewRomanToolStripMenuItem.Name = "TimesNewRomanToolStripMenuItem"
        Me.TimesNewRomanToolStripMenuItem.Text = "Times New Roman"
        '
        'VerdanaToolStripMenuItem
        '
        Me.VerdanaToolStripMenuItem.Name = "VerdanaToolStripMenuItem"
        Me.VerdanaToolStripMenuItem.Text = "Verdana"
        '
        'TrebuchetMSToolStripMenuItem
        '
        Me.TrebuchetMSToolStripMenuItem.Name = "TrebuchetMSToolStripMenuItem"
        Me.TrebuchetMSToolStripMenuItem.Text = "Trebuchet MS"
        '
        'LucidaSansToolStripMenuItem
        '
        Me.LucidaSansToolStripMenuItem.Name = "LucidaSansToolStripMenuItem"
        Me.LucidaSansToolStripMenuItem.Text = "Lucida Sans"
        '
        'ComicSansToolStripMenuItem
        '
        Me.ComicSansToolStripMenuItem.Name = "ComicSansToolStripMenuItem"
        Me.ComicSansToolStripMenuItem.Text = "Comic Sans MS"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Archivos de texto (*.txt)|*.txt"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Archivos de texto (*.txt)|*.txt"
        '
        'crearpost
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox43)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.PictureBox46)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.PictureBox48)
        Me.Controls.Add(Me.PictureBox49)
        Me.Controls.Add(Me.PictureBox50)
        Me.Controls.Add(Me.PictureBox51)
        Me.Controls.Add(Me.PictureBox52)
        Me.Controls.Add(Me.PictureBox53)
        Me.Controls.Add(Me.PictureBox54)
        Me.Controls.Add(Me.PictureBox55)
        Me.Controls.Add(Me.PictureBox56)
        Me.Controls.Add(Me.PictureBox57)
        Me.Controls.Add(Me.PictureBox58)
        Me.Controls.Add(Me.PictureBox59)
        Me.Controls.Add(Me.PictureBox60)
        Me.Controls.Add(Me.PictureBox61)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Name = "crearpost"
        Me.Text = "Crear post"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.tamaño.ResumeLayout(False)
        Me.color.ResumeLayout(False)
        Me.letra.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tamaño As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MiniaturaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PequeñoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrandeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiganteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents color As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RojoOscuroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RojoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NaranjaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarronToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmarilloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OlivaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CyanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AzulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AzulOscuroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndigoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VioletaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NegroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents letra As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ArialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CourierNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeorgiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimesNewRomanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerdanaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrebuchetMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LucidaSansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComicSansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
