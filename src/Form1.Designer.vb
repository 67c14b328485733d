Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Nave As System.Windows.Forms.PictureBox
    Friend WithEvents Nave2 As System.Windows.Forms.PictureBox
    Friend WithEvents Disparo As System.Windows.Forms.PictureBox
    Friend WithEvents Disparo2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Puntos As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents SonidoF As AxMCI.AxMMControl
    Friend WithEvents SonidoD1 As AxMCI.AxMMControl
    Friend WithEvents SonidoD2 As AxMCI.AxMMControl
    Friend WithEvents SonidoDD2 As AxMCI.AxMMControl
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Nave = New System.Windows.Forms.PictureBox
        Me.Nave2 = New System.Windows.Forms.PictureBox
        Me.Disparo = New System.Windows.Forms.PictureBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Disparo2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Puntos = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.Label3 = New System.Windows.Forms.Label
        Me.SonidoF = New AxMCI.AxMMControl
        Me.SonidoD1 = New AxMCI.AxMMControl
        Me.SonidoD2 = New AxMCI.AxMMControl
        Me.SonidoDD2 = New AxMCI.AxMMControl
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.SonidoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SonidoD1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SonidoD2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SonidoDD2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 20
        '
        'Nave
        '
        Me.Nave.AccessibleDescription = resources.GetString("Nave.AccessibleDescription")
        Me.Nave.AccessibleName = resources.GetString("Nave.AccessibleName")
        Me.Nave.Anchor = CType(resources.GetObject("Nave.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Nave.BackgroundImage = CType(resources.GetObject("Nave.BackgroundImage"), System.Drawing.Image)
        Me.Nave.Dock = CType(resources.GetObject("Nave.Dock"), System.Windows.Forms.DockStyle)
        Me.Nave.Enabled = CType(resources.GetObject("Nave.Enabled"), Boolean)
        Me.Nave.Font = CType(resources.GetObject("Nave.Font"), System.Drawing.Font)
        Me.Nave.Image = CType(resources.GetObject("Nave.Image"), System.Drawing.Image)
        Me.Nave.ImeMode = CType(resources.GetObject("Nave.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Nave.Location = CType(resources.GetObject("Nave.Location"), System.Drawing.Point)
        Me.Nave.Name = "Nave"
        Me.Nave.RightToLeft = CType(resources.GetObject("Nave.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Nave.Size = CType(resources.GetObject("Nave.Size"), System.Drawing.Size)
        Me.Nave.SizeMode = CType(resources.GetObject("Nave.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.Nave.TabIndex = CType(resources.GetObject("Nave.TabIndex"), Integer)
        Me.Nave.TabStop = False
        Me.Nave.Text = resources.GetString("Nave.Text")
        Me.Nave.Visible = CType(resources.GetObject("Nave.Visible"), Boolean)
        '
        'Nave2
        '
        Me.Nave2.AccessibleDescription = resources.GetString("Nave2.AccessibleDescription")
        Me.Nave2.AccessibleName = resources.GetString("Nave2.AccessibleName")
        Me.Nave2.Anchor = CType(resources.GetObject("Nave2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Nave2.BackColor = System.Drawing.Color.Transparent
        Me.Nave2.BackgroundImage = CType(resources.GetObject("Nave2.BackgroundImage"), System.Drawing.Image)
        Me.Nave2.Dock = CType(resources.GetObject("Nave2.Dock"), System.Windows.Forms.DockStyle)
        Me.Nave2.Enabled = CType(resources.GetObject("Nave2.Enabled"), Boolean)
        Me.Nave2.Font = CType(resources.GetObject("Nave2.Font"), System.Drawing.Font)
        Me.Nave2.Image = CType(resources.GetObject("Nave2.Image"), System.Drawing.Image)
        Me.Nave2.ImeMode = CType(resources.GetObject("Nave2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Nave2.Location = CType(resources.GetObject("Nave2.Location"), System.Drawing.Point)
        Me.Nave2.Name = "Nave2"
        Me.Nave2.RightToLeft = CType(resources.GetObject("Nave2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Nave2.Size = CType(resources.GetObject("Nave2.Size"), System.Drawing.Size)
        Me.Nave2.SizeMode = CType(resources.GetObject("Nave2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.Nave2.TabIndex = CType(resources.GetObject("Nave2.TabIndex"), Integer)
        Me.Nave2.TabStop = False
        Me.Nave2.Text = resources.GetString("Nave2.Text")
        Me.Nave2.Visible = CType(resources.GetObject("Nave2.Visible"), Boolean)
        '
        'Disparo
        '
        Me.Disparo.AccessibleDescription = resources.GetString("Disparo.AccessibleDescription")
        Me.Disparo.AccessibleName = resources.GetString("Disparo.AccessibleName")
        Me.Disparo.Anchor = CType(resources.GetObject("Disparo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Disparo.BackColor = System.Drawing.Color.Transparent
        Me.Disparo.BackgroundImage = CType(resources.GetObject("Disparo.BackgroundImage"), System.Drawing.Image)
        Me.Disparo.Dock = CType(resources.GetObject("Disparo.Dock"), System.Windows.Forms.DockStyle)
        Me.Disparo.Enabled = CType(resources.GetObject("Disparo.Enabled"), Boolean)
        Me.Disparo.Font = CType(resources.GetObject("Disparo.Font"), System.Drawing.Font)
        Me.Disparo.Image = CType(resources.GetObject("Disparo.Image"), System.Drawing.Image)
        Me.Disparo.ImeMode = CType(resources.GetObject("Disparo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Disparo.Location = CType(resources.GetObject("Disparo.Location"), System.Drawing.Point)
        Me.Disparo.Name = "Disparo"
        Me.Disparo.RightToLeft = CType(resources.GetObject("Disparo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Disparo.Size = CType(resources.GetObject("Disparo.Size"), System.Drawing.Size)
        Me.Disparo.SizeMode = CType(resources.GetObject("Disparo.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.Disparo.TabIndex = CType(resources.GetObject("Disparo.TabIndex"), Integer)
        Me.Disparo.TabStop = False
        Me.Disparo.Text = resources.GetString("Disparo.Text")
        Me.Disparo.Visible = CType(resources.GetObject("Disparo.Visible"), Boolean)
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 50
        '
        'Disparo2
        '
        Me.Disparo2.AccessibleDescription = resources.GetString("Disparo2.AccessibleDescription")
        Me.Disparo2.AccessibleName = resources.GetString("Disparo2.AccessibleName")
        Me.Disparo2.Anchor = CType(resources.GetObject("Disparo2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Disparo2.BackColor = System.Drawing.Color.Transparent
        Me.Disparo2.BackgroundImage = CType(resources.GetObject("Disparo2.BackgroundImage"), System.Drawing.Image)
        Me.Disparo2.Dock = CType(resources.GetObject("Disparo2.Dock"), System.Windows.Forms.DockStyle)
        Me.Disparo2.Enabled = CType(resources.GetObject("Disparo2.Enabled"), Boolean)
        Me.Disparo2.Font = CType(resources.GetObject("Disparo2.Font"), System.Drawing.Font)
        Me.Disparo2.Image = CType(resources.GetObject("Disparo2.Image"), System.Drawing.Image)
        Me.Disparo2.ImeMode = CType(resources.GetObject("Disparo2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Disparo2.Location = CType(resources.GetObject("Disparo2.Location"), System.Drawing.Point)
        Me.Disparo2.Name = "Disparo2"
        Me.Disparo2.RightToLeft = CType(resources.GetObject("Disparo2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Disparo2.Size = CType(resources.GetObject("Disparo2.Size"), System.Drawing.Size)
        Me.Disparo2.SizeMode = CType(resources.GetObject("Disparo2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.Disparo2.TabIndex = CType(resources.GetObject("Disparo2.TabIndex"), Integer)
        Me.Disparo2.TabStop = False
        Me.Disparo2.Text = resources.GetString("Disparo2.Text")
        Me.Disparo2.Visible = CType(resources.GetObject("Disparo2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'Puntos
        '
        Me.Puntos.AccessibleDescription = resources.GetString("Puntos.AccessibleDescription")
        Me.Puntos.AccessibleName = resources.GetString("Puntos.AccessibleName")
        Me.Puntos.Anchor = CType(resources.GetObject("Puntos.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Puntos.AutoSize = CType(resources.GetObject("Puntos.AutoSize"), Boolean)
        Me.Puntos.Dock = CType(resources.GetObject("Puntos.Dock"), System.Windows.Forms.DockStyle)
        Me.Puntos.Enabled = CType(resources.GetObject("Puntos.Enabled"), Boolean)
        Me.Puntos.Font = CType(resources.GetObject("Puntos.Font"), System.Drawing.Font)
        Me.Puntos.ForeColor = System.Drawing.Color.PaleGoldenrod
        Me.Puntos.Image = CType(resources.GetObject("Puntos.Image"), System.Drawing.Image)
        Me.Puntos.ImageAlign = CType(resources.GetObject("Puntos.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Puntos.ImageIndex = CType(resources.GetObject("Puntos.ImageIndex"), Integer)
        Me.Puntos.ImeMode = CType(resources.GetObject("Puntos.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Puntos.Location = CType(resources.GetObject("Puntos.Location"), System.Drawing.Point)
        Me.Puntos.Name = "Puntos"
        Me.Puntos.RightToLeft = CType(resources.GetObject("Puntos.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Puntos.Size = CType(resources.GetObject("Puntos.Size"), System.Drawing.Size)
        Me.Puntos.TabIndex = CType(resources.GetObject("Puntos.TabIndex"), Integer)
        Me.Puntos.Text = resources.GetString("Puntos.Text")
        Me.Puntos.TextAlign = CType(resources.GetObject("Puntos.TextAlign"), System.Drawing.ContentAlignment)
        Me.Puntos.Visible = CType(resources.GetObject("Puntos.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem4})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3})
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Shortcut = CType(resources.GetObject("MenuItem4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem4.ShowShortcut = CType(resources.GetObject("MenuItem4.ShowShortcut"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        Me.MenuItem4.Visible = CType(resources.GetObject("MenuItem4.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.ForeColor = System.Drawing.Color.MediumTurquoise
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'SonidoF
        '
        Me.SonidoF.AccessibleDescription = resources.GetString("SonidoF.AccessibleDescription")
        Me.SonidoF.AccessibleName = resources.GetString("SonidoF.AccessibleName")
        Me.SonidoF.Anchor = CType(resources.GetObject("SonidoF.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SonidoF.BackgroundImage = CType(resources.GetObject("SonidoF.BackgroundImage"), System.Drawing.Image)
        Me.SonidoF.Dock = CType(resources.GetObject("SonidoF.Dock"), System.Windows.Forms.DockStyle)
        Me.SonidoF.Enabled = CType(resources.GetObject("SonidoF.Enabled"), Boolean)
        Me.SonidoF.Font = CType(resources.GetObject("SonidoF.Font"), System.Drawing.Font)
        Me.SonidoF.ImeMode = CType(resources.GetObject("SonidoF.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SonidoF.Location = CType(resources.GetObject("SonidoF.Location"), System.Drawing.Point)
        Me.SonidoF.Name = "SonidoF"
        Me.SonidoF.OcxState = CType(resources.GetObject("SonidoF.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SonidoF.RightToLeft = CType(resources.GetObject("SonidoF.RightToLeft"), Boolean)
        Me.SonidoF.Size = CType(resources.GetObject("SonidoF.Size"), System.Drawing.Size)
        Me.SonidoF.TabIndex = CType(resources.GetObject("SonidoF.TabIndex"), Integer)
        Me.SonidoF.Text = resources.GetString("SonidoF.Text")
        Me.SonidoF.Visible = CType(resources.GetObject("SonidoF.Visible"), Boolean)
        '
        'SonidoD1
        '
        Me.SonidoD1.AccessibleDescription = resources.GetString("SonidoD1.AccessibleDescription")
        Me.SonidoD1.AccessibleName = resources.GetString("SonidoD1.AccessibleName")
        Me.SonidoD1.Anchor = CType(resources.GetObject("SonidoD1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SonidoD1.BackgroundImage = CType(resources.GetObject("SonidoD1.BackgroundImage"), System.Drawing.Image)
        Me.SonidoD1.Dock = CType(resources.GetObject("SonidoD1.Dock"), System.Windows.Forms.DockStyle)
        Me.SonidoD1.Enabled = CType(resources.GetObject("SonidoD1.Enabled"), Boolean)
        Me.SonidoD1.Font = CType(resources.GetObject("SonidoD1.Font"), System.Drawing.Font)
        Me.SonidoD1.ImeMode = CType(resources.GetObject("SonidoD1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SonidoD1.Location = CType(resources.GetObject("SonidoD1.Location"), System.Drawing.Point)
        Me.SonidoD1.Name = "SonidoD1"
        Me.SonidoD1.OcxState = CType(resources.GetObject("SonidoD1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SonidoD1.RightToLeft = CType(resources.GetObject("SonidoD1.RightToLeft"), Boolean)
        Me.SonidoD1.Size = CType(resources.GetObject("SonidoD1.Size"), System.Drawing.Size)
        Me.SonidoD1.TabIndex = CType(resources.GetObject("SonidoD1.TabIndex"), Integer)
        Me.SonidoD1.Text = resources.GetString("SonidoD1.Text")
        Me.SonidoD1.Visible = CType(resources.GetObject("SonidoD1.Visible"), Boolean)
        '
        'SonidoD2
        '
        Me.SonidoD2.AccessibleDescription = resources.GetString("SonidoD2.AccessibleDescription")
        Me.SonidoD2.AccessibleName = resources.GetString("SonidoD2.AccessibleName")
        Me.SonidoD2.Anchor = CType(resources.GetObject("SonidoD2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SonidoD2.BackgroundImage = CType(resources.GetObject("SonidoD2.BackgroundImage"), System.Drawing.Image)
        Me.SonidoD2.Dock = CType(resources.GetObject("SonidoD2.Dock"), System.Windows.Forms.DockStyle)
        Me.SonidoD2.Enabled = CType(resources.GetObject("SonidoD2.Enabled"), Boolean)
        Me.SonidoD2.Font = CType(resources.GetObject("SonidoD2.Font"), System.Drawing.Font)
        Me.SonidoD2.ImeMode = CType(resources.GetObject("SonidoD2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SonidoD2.Location = CType(resources.GetObject("SonidoD2.Location"), System.Drawing.Point)
        Me.SonidoD2.Name = "SonidoD2"
        Me.SonidoD2.OcxState = CType(resources.GetObject("SonidoD2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SonidoD2.RightToLeft = CType(resources.GetObject("SonidoD2.RightToLeft"), Boolean)
        Me.SonidoD2.Size = CType(resources.GetObject("SonidoD2.Size"), System.Drawing.Size)
        Me.SonidoD2.TabIndex = CType(resources.GetObject("SonidoD2.TabIndex"), Integer)
        Me.SonidoD2.Text = resources.GetString("SonidoD2.Text")
        Me.SonidoD2.Visible = CType(resources.GetObject("SonidoD2.Visible"), Boolean)
        '
        'SonidoDD2
        '
        Me.SonidoDD2.AccessibleDescription = resources.GetString("SonidoDD2.AccessibleDescription")
        Me.SonidoDD2.AccessibleName = resources.GetString("SonidoDD2.AccessibleName")
        Me.SonidoDD2.Anchor = CType(resources.GetObject("SonidoDD2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SonidoDD2.BackgroundImage = CType(resources.GetObject("SonidoDD2.BackgroundImage"), System.Drawing.Image)
        Me.SonidoDD2.Dock = CType(resources.GetObject("SonidoDD2.Dock"), System.Windows.Forms.DockStyle)
        Me.SonidoDD2.Enabled = CType(resources.GetObject("SonidoDD2.Enabled"), Boolean)
        Me.SonidoDD2.Font = CType(resources.GetObject("SonidoDD2.Font"), System.Drawing.Font)
        Me.SonidoDD2.ImeMode = CType(resources.GetObject("SonidoDD2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SonidoDD2.Location = CType(resources.GetObject("SonidoDD2.Location"), System.Drawing.Point)
        Me.SonidoDD2.Name = "SonidoDD2"
        Me.SonidoDD2.OcxState = CType(resources.GetObject("SonidoDD2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SonidoDD2.RightToLeft = CType(resources.GetObject("SonidoDD2.RightToLeft"), Boolean)
        Me.SonidoDD2.Size = CType(resources.GetObject("SonidoDD2.Size"), System.Drawing.Size)
        Me.SonidoDD2.TabIndex = CType(resources.GetObject("SonidoDD2.TabIndex"), Integer)
        Me.SonidoDD2.Text = resources.GetString("SonidoDD2.Text")
        Me.SonidoDD2.Visible = CType(resources.GetObject("SonidoDD2.Visible"), Boolean)
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 150
        '
        'Form1
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.SonidoDD2)
        Me.Controls.Add(Me.SonidoD2)
        Me.Controls.Add(Me.SonidoD1)
        Me.Controls.Add(Me.SonidoF)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Disparo2)
        Me.Controls.Add(Me.Disparo)
        Me.Controls.Add(Me.Nave2)
        Me.Controls.Add(Me.Nave)
        Me.Controls.Add(Me.Puntos)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Form1"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.SonidoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SonidoD1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SonidoD2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SonidoDD2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
