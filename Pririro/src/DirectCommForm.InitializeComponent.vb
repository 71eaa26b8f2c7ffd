Partial Public Class DirectCommForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(DirectCommForm))
        Me._rif = New System.Windows.Forms.TextBox
        Me.Field1Box = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.salir = New System.Windows.Forms.Button
        Me.Field2Box = New System.Windows.Forms.TextBox
        Me.Field3Box = New System.Windows.Forms.TextBox
        Me.Field4Box = New System.Windows.Forms.TextBox
        Me.Field5Box = New System.Windows.Forms.TextBox
        Me.Field6Box = New System.Windows.Forms.TextBox
        Me.Field7Box = New System.Windows.Forms.TextBox
        Me.Field8Box = New System.Windows.Forms.TextBox
        Me.Field9Box = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.tmrTempo = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lmodelo = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Labelhelp = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.l_version = New System.Windows.Forms.Label
        Me.firmware = New System.Windows.Forms.Label
        Me.Field11Box = New System.Windows.Forms.TextBox
        Me.Field10Box = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Tserial = New System.Windows.Forms.Label
        Me.lSerial = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.clave = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TestButton = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Incluido = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.tasa1 = New System.Windows.Forms.TextBox
        Me.tasa2 = New System.Windows.Forms.TextBox
        Me.tasa3 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.ventaunalinea = New System.Windows.Forms.CheckBox
        Me.total = New System.Windows.Forms.RadioButton
        Me.parcial = New System.Windows.Forms.RadioButton
        Me.CheckHora = New System.Windows.Forms.CheckBox
        Me.bitmap = New System.Windows.Forms.CheckBox
        Me.Alinear = New System.Windows.Forms.CheckBox
        Me.separa = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.CierreZ = New System.Windows.Forms.CheckBox
        Me.Validacion = New System.Windows.Forms.CheckBox
        Me.horaz = New System.Windows.Forms.TextBox
        Me.CashRegisterBox = New System.Windows.Forms.TextBox
        Me.tienda = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me._bitLabels = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me._bitLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_rif
        '
        Me._rif.AccessibleDescription = resources.GetString("rif.AccessibleDescription")
        Me._rif.AccessibleName = resources.GetString("rif.AccessibleName")
        Me._rif.Anchor = CType(resources.GetObject("rif.Anchor"), System.Windows.Forms.AnchorStyles)
        Me._rif.AutoSize = CType(resources.GetObject("rif.AutoSize"), Boolean)
        Me._rif.BackgroundImage = CType(resources.GetObject("rif.BackgroundImage"), System.Drawing.Image)
        Me._rif.Dock = CType(resources.GetObject("rif.Dock"), System.Windows.Forms.DockStyle)
        Me._rif.Enabled = CType(resources.GetObject("rif.Enabled"), Boolean)
        Me._rif.Font = CType(resources.GetObject("rif.Font"), System.Drawing.Font)
        Me._rif.ImeMode = CType(resources.GetObject("rif.ImeMode"), System.Windows.Forms.ImeMode)
        Me._rif.Location = CType(resources.GetObject("rif.Location"), System.Drawing.Point)
        Me._rif.MaxLength = CType(resources.GetObject("rif.MaxLength"), Integer)
        Me._rif.Multiline = CType(resources.GetObject("rif.Multiline"), Boolean)
        Me._rif.Name = "rif"
        Me._rif.PasswordChar = CType(resources.GetObject("rif.PasswordChar"), Char)
        Me._rif.RightToLeft = CType(resources.GetObject("rif.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me._rif.ScrollBars = CType(resources.GetObject("rif.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me._rif.Size = CType(resources.GetObject("rif.Size"), System.Drawing.Size)
        Me._rif.TabIndex = CType(resources.GetObject("rif.TabIndex"), Integer)
        Me._rif.Text = resources.GetString("rif.Text")
        Me._rif.TextAlign = CType(resources.GetObject("rif.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me._rif.Visible = CType(resources.GetObject("rif.Visible"), Boolean)
        Me._rif.WordWrap = CType(resources.GetObject("rif.WordWrap"), Boolean)
        '
        'Field1Box
        '
        Me.Field1Box.AccessibleDescription = resources.GetString("d1.AccessibleDescription")
        Me.Field1Box.AccessibleName = resources.GetString("d1.AccessibleName")
        Me.Field1Box.Anchor = CType(resources.GetObject("d1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field1Box.AutoSize = CType(resources.GetObject("d1.AutoSize"), Boolean)
        Me.Field1Box.BackgroundImage = CType(resources.GetObject("d1.BackgroundImage"), System.Drawing.Image)
        Me.Field1Box.Dock = CType(resources.GetObject("d1.Dock"), System.Windows.Forms.DockStyle)
        Me.Field1Box.Enabled = CType(resources.GetObject("d1.Enabled"), Boolean)
        Me.Field1Box.Font = CType(resources.GetObject("d1.Font"), System.Drawing.Font)
        Me.Field1Box.ImeMode = CType(resources.GetObject("d1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field1Box.Location = CType(resources.GetObject("d1.Location"), System.Drawing.Point)
        Me.Field1Box.MaxLength = CType(resources.GetObject("d1.MaxLength"), Integer)
        Me.Field1Box.Multiline = CType(resources.GetObject("d1.Multiline"), Boolean)
        Me.Field1Box.Name = "d1"
        Me.Field1Box.PasswordChar = CType(resources.GetObject("d1.PasswordChar"), Char)
        Me.Field1Box.RightToLeft = CType(resources.GetObject("d1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field1Box.ScrollBars = CType(resources.GetObject("d1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field1Box.Size = CType(resources.GetObject("d1.Size"), System.Drawing.Size)
        Me.Field1Box.TabIndex = CType(resources.GetObject("d1.TabIndex"), Integer)
        Me.Field1Box.Text = resources.GetString("d1.Text")
        Me.Field1Box.TextAlign = CType(resources.GetObject("d1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field1Box.Visible = CType(resources.GetObject("d1.Visible"), Boolean)
        Me.Field1Box.WordWrap = CType(resources.GetObject("d1.WordWrap"), Boolean)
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
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = resources.GetString("Button1.AccessibleDescription")
        Me.Button1.AccessibleName = resources.GetString("Button1.AccessibleName")
        Me.Button1.Anchor = CType(resources.GetObject("Button1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.Dock = CType(resources.GetObject("Button1.Dock"), System.Windows.Forms.DockStyle)
        Me.Button1.Enabled = CType(resources.GetObject("Button1.Enabled"), Boolean)
        Me.Button1.FlatStyle = CType(resources.GetObject("Button1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button1.Font = CType(resources.GetObject("Button1.Font"), System.Drawing.Font)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = CType(resources.GetObject("Button1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button1.ImageIndex = CType(resources.GetObject("Button1.ImageIndex"), Integer)
        Me.Button1.ImeMode = CType(resources.GetObject("Button1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button1.Location = CType(resources.GetObject("Button1.Location"), System.Drawing.Point)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = CType(resources.GetObject("Button1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button1.Size = CType(resources.GetObject("Button1.Size"), System.Drawing.Size)
        Me.Button1.TabIndex = CType(resources.GetObject("Button1.TabIndex"), Integer)
        Me.Button1.Text = resources.GetString("Button1.Text")
        Me.Button1.TextAlign = CType(resources.GetObject("Button1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button1.Visible = CType(resources.GetObject("Button1.Visible"), Boolean)
        '
        'salir
        '
        Me.salir.AccessibleDescription = resources.GetString("salir.AccessibleDescription")
        Me.salir.AccessibleName = resources.GetString("salir.AccessibleName")
        Me.salir.Anchor = CType(resources.GetObject("salir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.salir.BackColor = System.Drawing.SystemColors.Control
        Me.salir.BackgroundImage = CType(resources.GetObject("salir.BackgroundImage"), System.Drawing.Image)
        Me.salir.Dock = CType(resources.GetObject("salir.Dock"), System.Windows.Forms.DockStyle)
        Me.salir.Enabled = CType(resources.GetObject("salir.Enabled"), Boolean)
        Me.salir.FlatStyle = CType(resources.GetObject("salir.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.salir.Font = CType(resources.GetObject("salir.Font"), System.Drawing.Font)
        Me.salir.Image = CType(resources.GetObject("salir.Image"), System.Drawing.Image)
        Me.salir.ImageAlign = CType(resources.GetObject("salir.ImageAlign"), System.Drawing.ContentAlignment)
        Me.salir.ImageIndex = CType(resources.GetObject("salir.ImageIndex"), Integer)
        Me.salir.ImeMode = CType(resources.GetObject("salir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.salir.Location = CType(resources.GetObject("salir.Location"), System.Drawing.Point)
        Me.salir.Name = "salir"
        Me.salir.RightToLeft = CType(resources.GetObject("salir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.salir.Size = CType(resources.GetObject("salir.Size"), System.Drawing.Size)
        Me.salir.TabIndex = CType(resources.GetObject("salir.TabIndex"), Integer)
        Me.salir.Text = resources.GetString("salir.Text")
        Me.salir.TextAlign = CType(resources.GetObject("salir.TextAlign"), System.Drawing.ContentAlignment)
        Me.salir.Visible = CType(resources.GetObject("salir.Visible"), Boolean)
        '
        'Field2Box
        '
        Me.Field2Box.AccessibleDescription = resources.GetString("d2.AccessibleDescription")
        Me.Field2Box.AccessibleName = resources.GetString("d2.AccessibleName")
        Me.Field2Box.Anchor = CType(resources.GetObject("d2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field2Box.AutoSize = CType(resources.GetObject("d2.AutoSize"), Boolean)
        Me.Field2Box.BackgroundImage = CType(resources.GetObject("d2.BackgroundImage"), System.Drawing.Image)
        Me.Field2Box.Dock = CType(resources.GetObject("d2.Dock"), System.Windows.Forms.DockStyle)
        Me.Field2Box.Enabled = CType(resources.GetObject("d2.Enabled"), Boolean)
        Me.Field2Box.Font = CType(resources.GetObject("d2.Font"), System.Drawing.Font)
        Me.Field2Box.ImeMode = CType(resources.GetObject("d2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field2Box.Location = CType(resources.GetObject("d2.Location"), System.Drawing.Point)
        Me.Field2Box.MaxLength = CType(resources.GetObject("d2.MaxLength"), Integer)
        Me.Field2Box.Multiline = CType(resources.GetObject("d2.Multiline"), Boolean)
        Me.Field2Box.Name = "d2"
        Me.Field2Box.PasswordChar = CType(resources.GetObject("d2.PasswordChar"), Char)
        Me.Field2Box.RightToLeft = CType(resources.GetObject("d2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field2Box.ScrollBars = CType(resources.GetObject("d2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field2Box.Size = CType(resources.GetObject("d2.Size"), System.Drawing.Size)
        Me.Field2Box.TabIndex = CType(resources.GetObject("d2.TabIndex"), Integer)
        Me.Field2Box.Text = resources.GetString("d2.Text")
        Me.Field2Box.TextAlign = CType(resources.GetObject("d2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field2Box.Visible = CType(resources.GetObject("d2.Visible"), Boolean)
        Me.Field2Box.WordWrap = CType(resources.GetObject("d2.WordWrap"), Boolean)
        '
        'Field3Box
        '
        Me.Field3Box.AccessibleDescription = resources.GetString("d3.AccessibleDescription")
        Me.Field3Box.AccessibleName = resources.GetString("d3.AccessibleName")
        Me.Field3Box.Anchor = CType(resources.GetObject("d3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field3Box.AutoSize = CType(resources.GetObject("d3.AutoSize"), Boolean)
        Me.Field3Box.BackgroundImage = CType(resources.GetObject("d3.BackgroundImage"), System.Drawing.Image)
        Me.Field3Box.Dock = CType(resources.GetObject("d3.Dock"), System.Windows.Forms.DockStyle)
        Me.Field3Box.Enabled = CType(resources.GetObject("d3.Enabled"), Boolean)
        Me.Field3Box.Font = CType(resources.GetObject("d3.Font"), System.Drawing.Font)
        Me.Field3Box.ImeMode = CType(resources.GetObject("d3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field3Box.Location = CType(resources.GetObject("d3.Location"), System.Drawing.Point)
        Me.Field3Box.MaxLength = CType(resources.GetObject("d3.MaxLength"), Integer)
        Me.Field3Box.Multiline = CType(resources.GetObject("d3.Multiline"), Boolean)
        Me.Field3Box.Name = "d3"
        Me.Field3Box.PasswordChar = CType(resources.GetObject("d3.PasswordChar"), Char)
        Me.Field3Box.RightToLeft = CType(resources.GetObject("d3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field3Box.ScrollBars = CType(resources.GetObject("d3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field3Box.Size = CType(resources.GetObject("d3.Size"), System.Drawing.Size)
        Me.Field3Box.TabIndex = CType(resources.GetObject("d3.TabIndex"), Integer)
        Me.Field3Box.Text = resources.GetString("d3.Text")
        Me.Field3Box.TextAlign = CType(resources.GetObject("d3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field3Box.Visible = CType(resources.GetObject("d3.Visible"), Boolean)
        Me.Field3Box.WordWrap = CType(resources.GetObject("d3.WordWrap"), Boolean)
        '
        'Field4Box
        '
        Me.Field4Box.AccessibleDescription = resources.GetString("d4.AccessibleDescription")
        Me.Field4Box.AccessibleName = resources.GetString("d4.AccessibleName")
        Me.Field4Box.Anchor = CType(resources.GetObject("d4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field4Box.AutoSize = CType(resources.GetObject("d4.AutoSize"), Boolean)
        Me.Field4Box.BackgroundImage = CType(resources.GetObject("d4.BackgroundImage"), System.Drawing.Image)
        Me.Field4Box.Dock = CType(resources.GetObject("d4.Dock"), System.Windows.Forms.DockStyle)
        Me.Field4Box.Enabled = CType(resources.GetObject("d4.Enabled"), Boolean)
        Me.Field4Box.Font = CType(resources.GetObject("d4.Font"), System.Drawing.Font)
        Me.Field4Box.ImeMode = CType(resources.GetObject("d4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field4Box.Location = CType(resources.GetObject("d4.Location"), System.Drawing.Point)
        Me.Field4Box.MaxLength = CType(resources.GetObject("d4.MaxLength"), Integer)
        Me.Field4Box.Multiline = CType(resources.GetObject("d4.Multiline"), Boolean)
        Me.Field4Box.Name = "d4"
        Me.Field4Box.PasswordChar = CType(resources.GetObject("d4.PasswordChar"), Char)
        Me.Field4Box.RightToLeft = CType(resources.GetObject("d4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field4Box.ScrollBars = CType(resources.GetObject("d4.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field4Box.Size = CType(resources.GetObject("d4.Size"), System.Drawing.Size)
        Me.Field4Box.TabIndex = CType(resources.GetObject("d4.TabIndex"), Integer)
        Me.Field4Box.Text = resources.GetString("d4.Text")
        Me.Field4Box.TextAlign = CType(resources.GetObject("d4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field4Box.Visible = CType(resources.GetObject("d4.Visible"), Boolean)
        Me.Field4Box.WordWrap = CType(resources.GetObject("d4.WordWrap"), Boolean)
        '
        'Field5Box
        '
        Me.Field5Box.AccessibleDescription = resources.GetString("d5.AccessibleDescription")
        Me.Field5Box.AccessibleName = resources.GetString("d5.AccessibleName")
        Me.Field5Box.Anchor = CType(resources.GetObject("d5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field5Box.AutoSize = CType(resources.GetObject("d5.AutoSize"), Boolean)
        Me.Field5Box.BackgroundImage = CType(resources.GetObject("d5.BackgroundImage"), System.Drawing.Image)
        Me.Field5Box.Dock = CType(resources.GetObject("d5.Dock"), System.Windows.Forms.DockStyle)
        Me.Field5Box.Enabled = CType(resources.GetObject("d5.Enabled"), Boolean)
        Me.Field5Box.Font = CType(resources.GetObject("d5.Font"), System.Drawing.Font)
        Me.Field5Box.ImeMode = CType(resources.GetObject("d5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field5Box.Location = CType(resources.GetObject("d5.Location"), System.Drawing.Point)
        Me.Field5Box.MaxLength = CType(resources.GetObject("d5.MaxLength"), Integer)
        Me.Field5Box.Multiline = CType(resources.GetObject("d5.Multiline"), Boolean)
        Me.Field5Box.Name = "d5"
        Me.Field5Box.PasswordChar = CType(resources.GetObject("d5.PasswordChar"), Char)
        Me.Field5Box.RightToLeft = CType(resources.GetObject("d5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field5Box.ScrollBars = CType(resources.GetObject("d5.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field5Box.Size = CType(resources.GetObject("d5.Size"), System.Drawing.Size)
        Me.Field5Box.TabIndex = CType(resources.GetObject("d5.TabIndex"), Integer)
        Me.Field5Box.Text = resources.GetString("d5.Text")
        Me.Field5Box.TextAlign = CType(resources.GetObject("d5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field5Box.Visible = CType(resources.GetObject("d5.Visible"), Boolean)
        Me.Field5Box.WordWrap = CType(resources.GetObject("d5.WordWrap"), Boolean)
        '
        'Field6Box
        '
        Me.Field6Box.AccessibleDescription = resources.GetString("d6.AccessibleDescription")
        Me.Field6Box.AccessibleName = resources.GetString("d6.AccessibleName")
        Me.Field6Box.Anchor = CType(resources.GetObject("d6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field6Box.AutoSize = CType(resources.GetObject("d6.AutoSize"), Boolean)
        Me.Field6Box.BackgroundImage = CType(resources.GetObject("d6.BackgroundImage"), System.Drawing.Image)
        Me.Field6Box.Dock = CType(resources.GetObject("d6.Dock"), System.Windows.Forms.DockStyle)
        Me.Field6Box.Enabled = CType(resources.GetObject("d6.Enabled"), Boolean)
        Me.Field6Box.Font = CType(resources.GetObject("d6.Font"), System.Drawing.Font)
        Me.Field6Box.ImeMode = CType(resources.GetObject("d6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field6Box.Location = CType(resources.GetObject("d6.Location"), System.Drawing.Point)
        Me.Field6Box.MaxLength = CType(resources.GetObject("d6.MaxLength"), Integer)
        Me.Field6Box.Multiline = CType(resources.GetObject("d6.Multiline"), Boolean)
        Me.Field6Box.Name = "d6"
        Me.Field6Box.PasswordChar = CType(resources.GetObject("d6.PasswordChar"), Char)
        Me.Field6Box.RightToLeft = CType(resources.GetObject("d6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field6Box.ScrollBars = CType(resources.GetObject("d6.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field6Box.Size = CType(resources.GetObject("d6.Size"), System.Drawing.Size)
        Me.Field6Box.TabIndex = CType(resources.GetObject("d6.TabIndex"), Integer)
        Me.Field6Box.Text = resources.GetString("d6.Text")
        Me.Field6Box.TextAlign = CType(resources.GetObject("d6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field6Box.Visible = CType(resources.GetObject("d6.Visible"), Boolean)
        Me.Field6Box.WordWrap = CType(resources.GetObject("d6.WordWrap"), Boolean)
        '
        'Field7Box
        '
        Me.Field7Box.AccessibleDescription = resources.GetString("d7.AccessibleDescription")
        Me.Field7Box.AccessibleName = resources.GetString("d7.AccessibleName")
        Me.Field7Box.Anchor = CType(resources.GetObject("d7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field7Box.AutoSize = CType(resources.GetObject("d7.AutoSize"), Boolean)
        Me.Field7Box.BackgroundImage = CType(resources.GetObject("d7.BackgroundImage"), System.Drawing.Image)
        Me.Field7Box.Dock = CType(resources.GetObject("d7.Dock"), System.Windows.Forms.DockStyle)
        Me.Field7Box.Enabled = CType(resources.GetObject("d7.Enabled"), Boolean)
        Me.Field7Box.Font = CType(resources.GetObject("d7.Font"), System.Drawing.Font)
        Me.Field7Box.ImeMode = CType(resources.GetObject("d7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field7Box.Location = CType(resources.GetObject("d7.Location"), System.Drawing.Point)
        Me.Field7Box.MaxLength = CType(resources.GetObject("d7.MaxLength"), Integer)
        Me.Field7Box.Multiline = CType(resources.GetObject("d7.Multiline"), Boolean)
        Me.Field7Box.Name = "d7"
        Me.Field7Box.PasswordChar = CType(resources.GetObject("d7.PasswordChar"), Char)
        Me.Field7Box.RightToLeft = CType(resources.GetObject("d7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field7Box.ScrollBars = CType(resources.GetObject("d7.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field7Box.Size = CType(resources.GetObject("d7.Size"), System.Drawing.Size)
        Me.Field7Box.TabIndex = CType(resources.GetObject("d7.TabIndex"), Integer)
        Me.Field7Box.Text = resources.GetString("d7.Text")
        Me.Field7Box.TextAlign = CType(resources.GetObject("d7.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field7Box.Visible = CType(resources.GetObject("d7.Visible"), Boolean)
        Me.Field7Box.WordWrap = CType(resources.GetObject("d7.WordWrap"), Boolean)
        '
        'Field8Box
        '
        Me.Field8Box.AccessibleDescription = resources.GetString("d8.AccessibleDescription")
        Me.Field8Box.AccessibleName = resources.GetString("d8.AccessibleName")
        Me.Field8Box.Anchor = CType(resources.GetObject("d8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field8Box.AutoSize = CType(resources.GetObject("d8.AutoSize"), Boolean)
        Me.Field8Box.BackgroundImage = CType(resources.GetObject("d8.BackgroundImage"), System.Drawing.Image)
        Me.Field8Box.Dock = CType(resources.GetObject("d8.Dock"), System.Windows.Forms.DockStyle)
        Me.Field8Box.Enabled = CType(resources.GetObject("d8.Enabled"), Boolean)
        Me.Field8Box.Font = CType(resources.GetObject("d8.Font"), System.Drawing.Font)
        Me.Field8Box.ImeMode = CType(resources.GetObject("d8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field8Box.Location = CType(resources.GetObject("d8.Location"), System.Drawing.Point)
        Me.Field8Box.MaxLength = CType(resources.GetObject("d8.MaxLength"), Integer)
        Me.Field8Box.Multiline = CType(resources.GetObject("d8.Multiline"), Boolean)
        Me.Field8Box.Name = "d8"
        Me.Field8Box.PasswordChar = CType(resources.GetObject("d8.PasswordChar"), Char)
        Me.Field8Box.RightToLeft = CType(resources.GetObject("d8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field8Box.ScrollBars = CType(resources.GetObject("d8.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field8Box.Size = CType(resources.GetObject("d8.Size"), System.Drawing.Size)
        Me.Field8Box.TabIndex = CType(resources.GetObject("d8.TabIndex"), Integer)
        Me.Field8Box.Text = resources.GetString("d8.Text")
        Me.Field8Box.TextAlign = CType(resources.GetObject("d8.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field8Box.Visible = CType(resources.GetObject("d8.Visible"), Boolean)
        Me.Field8Box.WordWrap = CType(resources.GetObject("d8.WordWrap"), Boolean)
        '
        'Field9Box
        '
        Me.Field9Box.AccessibleDescription = resources.GetString("d9.AccessibleDescription")
        Me.Field9Box.AccessibleName = resources.GetString("d9.AccessibleName")
        Me.Field9Box.Anchor = CType(resources.GetObject("d9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field9Box.AutoSize = CType(resources.GetObject("d9.AutoSize"), Boolean)
        Me.Field9Box.BackgroundImage = CType(resources.GetObject("d9.BackgroundImage"), System.Drawing.Image)
        Me.Field9Box.Dock = CType(resources.GetObject("d9.Dock"), System.Windows.Forms.DockStyle)
        Me.Field9Box.Enabled = CType(resources.GetObject("d9.Enabled"), Boolean)
        Me.Field9Box.Font = CType(resources.GetObject("d9.Font"), System.Drawing.Font)
        Me.Field9Box.ImeMode = CType(resources.GetObject("d9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field9Box.Location = CType(resources.GetObject("d9.Location"), System.Drawing.Point)
        Me.Field9Box.MaxLength = CType(resources.GetObject("d9.MaxLength"), Integer)
        Me.Field9Box.Multiline = CType(resources.GetObject("d9.Multiline"), Boolean)
        Me.Field9Box.Name = "d9"
        Me.Field9Box.PasswordChar = CType(resources.GetObject("d9.PasswordChar"), Char)
        Me.Field9Box.RightToLeft = CType(resources.GetObject("d9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field9Box.ScrollBars = CType(resources.GetObject("d9.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field9Box.Size = CType(resources.GetObject("d9.Size"), System.Drawing.Size)
        Me.Field9Box.TabIndex = CType(resources.GetObject("d9.TabIndex"), Integer)
        Me.Field9Box.Text = resources.GetString("d9.Text")
        Me.Field9Box.TextAlign = CType(resources.GetObject("d9.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field9Box.Visible = CType(resources.GetObject("d9.Visible"), Boolean)
        Me.Field9Box.WordWrap = CType(resources.GetObject("d9.WordWrap"), Boolean)
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleDescription = resources.GetString("PictureBox2.AccessibleDescription")
        Me.PictureBox2.AccessibleName = resources.GetString("PictureBox2.AccessibleName")
        Me.PictureBox2.Anchor = CType(resources.GetObject("PictureBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Dock = CType(resources.GetObject("PictureBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox2.Enabled = CType(resources.GetObject("PictureBox2.Enabled"), Boolean)
        Me.PictureBox2.Font = CType(resources.GetObject("PictureBox2.Font"), System.Drawing.Font)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = CType(resources.GetObject("PictureBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox2.Location = CType(resources.GetObject("PictureBox2.Location"), System.Drawing.Point)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.RightToLeft = CType(resources.GetObject("PictureBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox2.Size = CType(resources.GetObject("PictureBox2.Size"), System.Drawing.Size)
        Me.PictureBox2.SizeMode = CType(resources.GetObject("PictureBox2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox2.TabIndex = CType(resources.GetObject("PictureBox2.TabIndex"), Integer)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Text = resources.GetString("PictureBox2.Text")
        Me.PictureBox2.Visible = CType(resources.GetObject("PictureBox2.Visible"), Boolean)
        '
        'tmrTempo
        '
        Me.tmrTempo.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.lmodelo)
        Me.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Labelhelp)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.l_version)
        Me.Panel1.Controls.Add(Me.firmware)
        Me.Panel1.Controls.Add(Me.Field11Box)
        Me.Panel1.Controls.Add(Me.Field10Box)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Tserial)
        Me.Panel1.Controls.Add(Me.lSerial)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.clave)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.TestButton)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.salir)
        Me.Panel1.Controls.Add(Me.Field2Box)
        Me.Panel1.Controls.Add(Me.Field3Box)
        Me.Panel1.Controls.Add(Me.Field4Box)
        Me.Panel1.Controls.Add(Me.Field5Box)
        Me.Panel1.Controls.Add(Me.Field6Box)
        Me.Panel1.Controls.Add(Me.Field7Box)
        Me.Panel1.Controls.Add(Me.Field8Box)
        Me.Panel1.Controls.Add(Me.Field9Box)
        Me.Panel1.Controls.Add(Me._rif)
        Me.Panel1.Controls.Add(Me.Field1Box)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'lmodelo
        '
        Me.lmodelo.AccessibleDescription = resources.GetString("lmodelo.AccessibleDescription")
        Me.lmodelo.AccessibleName = resources.GetString("lmodelo.AccessibleName")
        Me.lmodelo.Anchor = CType(resources.GetObject("lmodelo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lmodelo.AutoSize = CType(resources.GetObject("lmodelo.AutoSize"), Boolean)
        Me.lmodelo.BackgroundImage = CType(resources.GetObject("lmodelo.BackgroundImage"), System.Drawing.Image)
        Me.lmodelo.Dock = CType(resources.GetObject("lmodelo.Dock"), System.Windows.Forms.DockStyle)
        Me.lmodelo.Enabled = CType(resources.GetObject("lmodelo.Enabled"), Boolean)
        Me.lmodelo.Font = CType(resources.GetObject("lmodelo.Font"), System.Drawing.Font)
        Me.lmodelo.ForeColor = System.Drawing.Color.White
        Me.lmodelo.ImeMode = CType(resources.GetObject("lmodelo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lmodelo.Location = CType(resources.GetObject("lmodelo.Location"), System.Drawing.Point)
        Me.lmodelo.MaxLength = CType(resources.GetObject("lmodelo.MaxLength"), Integer)
        Me.lmodelo.Multiline = CType(resources.GetObject("lmodelo.Multiline"), Boolean)
        Me.lmodelo.Name = "lmodelo"
        Me.lmodelo.PasswordChar = CType(resources.GetObject("lmodelo.PasswordChar"), Char)
        Me.lmodelo.RightToLeft = CType(resources.GetObject("lmodelo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lmodelo.ScrollBars = CType(resources.GetObject("lmodelo.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.lmodelo.Size = CType(resources.GetObject("lmodelo.Size"), System.Drawing.Size)
        Me.lmodelo.TabIndex = CType(resources.GetObject("lmodelo.TabIndex"), Integer)
        Me.lmodelo.Tag = -1
        Me.lmodelo.Text = resources.GetString("lmodelo.Text")
        Me.lmodelo.TextAlign = CType(resources.GetObject("lmodelo.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.lmodelo.Visible = CType(resources.GetObject("lmodelo.Visible"), Boolean)
        Me.lmodelo.WordWrap = CType(resources.GetObject("lmodelo.WordWrap"), Boolean)
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = resources.GetString("Button3.AccessibleDescription")
        Me.Button3.AccessibleName = resources.GetString("Button3.AccessibleName")
        Me.Button3.Anchor = CType(resources.GetObject("Button3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.Dock = CType(resources.GetObject("Button3.Dock"), System.Windows.Forms.DockStyle)
        Me.Button3.Enabled = CType(resources.GetObject("Button3.Enabled"), Boolean)
        Me.Button3.FlatStyle = CType(resources.GetObject("Button3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button3.Font = CType(resources.GetObject("Button3.Font"), System.Drawing.Font)
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = CType(resources.GetObject("Button3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button3.ImageIndex = CType(resources.GetObject("Button3.ImageIndex"), Integer)
        Me.Button3.ImeMode = CType(resources.GetObject("Button3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button3.Location = CType(resources.GetObject("Button3.Location"), System.Drawing.Point)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = CType(resources.GetObject("Button3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button3.Size = CType(resources.GetObject("Button3.Size"), System.Drawing.Size)
        Me.Button3.TabIndex = CType(resources.GetObject("Button3.TabIndex"), Integer)
        Me.Button3.Text = resources.GetString("Button3.Text")
        Me.Button3.TextAlign = CType(resources.GetObject("Button3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button3.Visible = CType(resources.GetObject("Button3.Visible"), Boolean)
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = resources.GetString("Button2.AccessibleDescription")
        Me.Button2.AccessibleName = resources.GetString("Button2.AccessibleName")
        Me.Button2.Anchor = CType(resources.GetObject("Button2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.Dock = CType(resources.GetObject("Button2.Dock"), System.Windows.Forms.DockStyle)
        Me.Button2.Enabled = CType(resources.GetObject("Button2.Enabled"), Boolean)
        Me.Button2.FlatStyle = CType(resources.GetObject("Button2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button2.Font = CType(resources.GetObject("Button2.Font"), System.Drawing.Font)
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = CType(resources.GetObject("Button2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button2.ImageIndex = CType(resources.GetObject("Button2.ImageIndex"), Integer)
        Me.Button2.ImeMode = CType(resources.GetObject("Button2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button2.Location = CType(resources.GetObject("Button2.Location"), System.Drawing.Point)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = CType(resources.GetObject("Button2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button2.Size = CType(resources.GetObject("Button2.Size"), System.Drawing.Size)
        Me.Button2.TabIndex = CType(resources.GetObject("Button2.TabIndex"), Integer)
        Me.Button2.Text = resources.GetString("Button2.Text")
        Me.Button2.TextAlign = CType(resources.GetObject("Button2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button2.Visible = CType(resources.GetObject("Button2.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'Labelhelp
        '
        Me.Labelhelp.AccessibleDescription = resources.GetString("Labelhelp.AccessibleDescription")
        Me.Labelhelp.AccessibleName = resources.GetString("Labelhelp.AccessibleName")
        Me.Labelhelp.Anchor = CType(resources.GetObject("Labelhelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Labelhelp.AutoSize = CType(resources.GetObject("Labelhelp.AutoSize"), Boolean)
        Me.Labelhelp.BackColor = System.Drawing.Color.LightYellow
        Me.Labelhelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labelhelp.Dock = CType(resources.GetObject("Labelhelp.Dock"), System.Windows.Forms.DockStyle)
        Me.Labelhelp.Enabled = CType(resources.GetObject("Labelhelp.Enabled"), Boolean)
        Me.Labelhelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Labelhelp.Font = CType(resources.GetObject("Labelhelp.Font"), System.Drawing.Font)
        Me.Labelhelp.Image = CType(resources.GetObject("Labelhelp.Image"), System.Drawing.Image)
        Me.Labelhelp.ImageAlign = CType(resources.GetObject("Labelhelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Labelhelp.ImageIndex = CType(resources.GetObject("Labelhelp.ImageIndex"), Integer)
        Me.Labelhelp.ImeMode = CType(resources.GetObject("Labelhelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Labelhelp.Location = CType(resources.GetObject("Labelhelp.Location"), System.Drawing.Point)
        Me.Labelhelp.Name = "Labelhelp"
        Me.Labelhelp.RightToLeft = CType(resources.GetObject("Labelhelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Labelhelp.Size = CType(resources.GetObject("Labelhelp.Size"), System.Drawing.Size)
        Me.Labelhelp.TabIndex = CType(resources.GetObject("Labelhelp.TabIndex"), Integer)
        Me.Labelhelp.Text = resources.GetString("Labelhelp.Text")
        Me.Labelhelp.TextAlign = CType(resources.GetObject("Labelhelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.Labelhelp.Visible = CType(resources.GetObject("Labelhelp.Visible"), Boolean)
        '
        'Button6
        '
        Me.Button6.AccessibleDescription = resources.GetString("Button6.AccessibleDescription")
        Me.Button6.AccessibleName = resources.GetString("Button6.AccessibleName")
        Me.Button6.Anchor = CType(resources.GetObject("Button6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.Dock = CType(resources.GetObject("Button6.Dock"), System.Windows.Forms.DockStyle)
        Me.Button6.Enabled = CType(resources.GetObject("Button6.Enabled"), Boolean)
        Me.Button6.FlatStyle = CType(resources.GetObject("Button6.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button6.Font = CType(resources.GetObject("Button6.Font"), System.Drawing.Font)
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = CType(resources.GetObject("Button6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button6.ImageIndex = CType(resources.GetObject("Button6.ImageIndex"), Integer)
        Me.Button6.ImeMode = CType(resources.GetObject("Button6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button6.Location = CType(resources.GetObject("Button6.Location"), System.Drawing.Point)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = CType(resources.GetObject("Button6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button6.Size = CType(resources.GetObject("Button6.Size"), System.Drawing.Size)
        Me.Button6.TabIndex = CType(resources.GetObject("Button6.TabIndex"), Integer)
        Me.Button6.Text = resources.GetString("Button6.Text")
        Me.Button6.TextAlign = CType(resources.GetObject("Button6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button6.Visible = CType(resources.GetObject("Button6.Visible"), Boolean)
        '
        'l_version
        '
        Me.l_version.AccessibleDescription = resources.GetString("l_version.AccessibleDescription")
        Me.l_version.AccessibleName = resources.GetString("l_version.AccessibleName")
        Me.l_version.Anchor = CType(resources.GetObject("l_version.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.l_version.AutoSize = CType(resources.GetObject("l_version.AutoSize"), Boolean)
        Me.l_version.BackColor = System.Drawing.Color.Transparent
        Me.l_version.Dock = CType(resources.GetObject("l_version.Dock"), System.Windows.Forms.DockStyle)
        Me.l_version.Enabled = CType(resources.GetObject("l_version.Enabled"), Boolean)
        Me.l_version.Font = CType(resources.GetObject("l_version.Font"), System.Drawing.Font)
        Me.l_version.Image = CType(resources.GetObject("l_version.Image"), System.Drawing.Image)
        Me.l_version.ImageAlign = CType(resources.GetObject("l_version.ImageAlign"), System.Drawing.ContentAlignment)
        Me.l_version.ImageIndex = CType(resources.GetObject("l_version.ImageIndex"), Integer)
        Me.l_version.ImeMode = CType(resources.GetObject("l_version.ImeMode"), System.Windows.Forms.ImeMode)
        Me.l_version.Location = CType(resources.GetObject("l_version.Location"), System.Drawing.Point)
        Me.l_version.Name = "l_version"
        Me.l_version.RightToLeft = CType(resources.GetObject("l_version.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.l_version.Size = CType(resources.GetObject("l_version.Size"), System.Drawing.Size)
        Me.l_version.TabIndex = CType(resources.GetObject("l_version.TabIndex"), Integer)
        Me.l_version.Text = resources.GetString("l_version.Text")
        Me.l_version.TextAlign = CType(resources.GetObject("l_version.TextAlign"), System.Drawing.ContentAlignment)
        Me.l_version.Visible = CType(resources.GetObject("l_version.Visible"), Boolean)
        '
        'firmware
        '
        Me.firmware.AccessibleDescription = resources.GetString("firmware.AccessibleDescription")
        Me.firmware.AccessibleName = resources.GetString("firmware.AccessibleName")
        Me.firmware.Anchor = CType(resources.GetObject("firmware.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.firmware.AutoSize = CType(resources.GetObject("firmware.AutoSize"), Boolean)
        Me.firmware.Dock = CType(resources.GetObject("firmware.Dock"), System.Windows.Forms.DockStyle)
        Me.firmware.Enabled = CType(resources.GetObject("firmware.Enabled"), Boolean)
        Me.firmware.Font = CType(resources.GetObject("firmware.Font"), System.Drawing.Font)
        Me.firmware.Image = CType(resources.GetObject("firmware.Image"), System.Drawing.Image)
        Me.firmware.ImageAlign = CType(resources.GetObject("firmware.ImageAlign"), System.Drawing.ContentAlignment)
        Me.firmware.ImageIndex = CType(resources.GetObject("firmware.ImageIndex"), Integer)
        Me.firmware.ImeMode = CType(resources.GetObject("firmware.ImeMode"), System.Windows.Forms.ImeMode)
        Me.firmware.Location = CType(resources.GetObject("firmware.Location"), System.Drawing.Point)
        Me.firmware.Name = "firmware"
        Me.firmware.RightToLeft = CType(resources.GetObject("firmware.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.firmware.Size = CType(resources.GetObject("firmware.Size"), System.Drawing.Size)
        Me.firmware.TabIndex = CType(resources.GetObject("firmware.TabIndex"), Integer)
        Me.firmware.Text = resources.GetString("firmware.Text")
        Me.firmware.TextAlign = CType(resources.GetObject("firmware.TextAlign"), System.Drawing.ContentAlignment)
        Me.firmware.Visible = CType(resources.GetObject("firmware.Visible"), Boolean)
        '
        'Field11Box
        '
        Me.Field11Box.AccessibleDescription = resources.GetString("d11.AccessibleDescription")
        Me.Field11Box.AccessibleName = resources.GetString("d11.AccessibleName")
        Me.Field11Box.Anchor = CType(resources.GetObject("d11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field11Box.AutoSize = CType(resources.GetObject("d11.AutoSize"), Boolean)
        Me.Field11Box.BackgroundImage = CType(resources.GetObject("d11.BackgroundImage"), System.Drawing.Image)
        Me.Field11Box.Dock = CType(resources.GetObject("d11.Dock"), System.Windows.Forms.DockStyle)
        Me.Field11Box.Enabled = CType(resources.GetObject("d11.Enabled"), Boolean)
        Me.Field11Box.Font = CType(resources.GetObject("d11.Font"), System.Drawing.Font)
        Me.Field11Box.ImeMode = CType(resources.GetObject("d11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field11Box.Location = CType(resources.GetObject("d11.Location"), System.Drawing.Point)
        Me.Field11Box.MaxLength = CType(resources.GetObject("d11.MaxLength"), Integer)
        Me.Field11Box.Multiline = CType(resources.GetObject("d11.Multiline"), Boolean)
        Me.Field11Box.Name = "d11"
        Me.Field11Box.PasswordChar = CType(resources.GetObject("d11.PasswordChar"), Char)
        Me.Field11Box.RightToLeft = CType(resources.GetObject("d11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field11Box.ScrollBars = CType(resources.GetObject("d11.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field11Box.Size = CType(resources.GetObject("d11.Size"), System.Drawing.Size)
        Me.Field11Box.TabIndex = CType(resources.GetObject("d11.TabIndex"), Integer)
        Me.Field11Box.Text = resources.GetString("d11.Text")
        Me.Field11Box.TextAlign = CType(resources.GetObject("d11.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field11Box.Visible = CType(resources.GetObject("d11.Visible"), Boolean)
        Me.Field11Box.WordWrap = CType(resources.GetObject("d11.WordWrap"), Boolean)
        '
        'Field10Box
        '
        Me.Field10Box.AccessibleDescription = resources.GetString("d10.AccessibleDescription")
        Me.Field10Box.AccessibleName = resources.GetString("d10.AccessibleName")
        Me.Field10Box.Anchor = CType(resources.GetObject("d10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Field10Box.AutoSize = CType(resources.GetObject("d10.AutoSize"), Boolean)
        Me.Field10Box.BackgroundImage = CType(resources.GetObject("d10.BackgroundImage"), System.Drawing.Image)
        Me.Field10Box.Dock = CType(resources.GetObject("d10.Dock"), System.Windows.Forms.DockStyle)
        Me.Field10Box.Enabled = CType(resources.GetObject("d10.Enabled"), Boolean)
        Me.Field10Box.Font = CType(resources.GetObject("d10.Font"), System.Drawing.Font)
        Me.Field10Box.ImeMode = CType(resources.GetObject("d10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Field10Box.Location = CType(resources.GetObject("d10.Location"), System.Drawing.Point)
        Me.Field10Box.MaxLength = CType(resources.GetObject("d10.MaxLength"), Integer)
        Me.Field10Box.Multiline = CType(resources.GetObject("d10.Multiline"), Boolean)
        Me.Field10Box.Name = "d10"
        Me.Field10Box.PasswordChar = CType(resources.GetObject("d10.PasswordChar"), Char)
        Me.Field10Box.RightToLeft = CType(resources.GetObject("d10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Field10Box.ScrollBars = CType(resources.GetObject("d10.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.Field10Box.Size = CType(resources.GetObject("d10.Size"), System.Drawing.Size)
        Me.Field10Box.TabIndex = CType(resources.GetObject("d10.TabIndex"), Integer)
        Me.Field10Box.Text = resources.GetString("d10.Text")
        Me.Field10Box.TextAlign = CType(resources.GetObject("d10.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.Field10Box.Visible = CType(resources.GetObject("d10.Visible"), Boolean)
        Me.Field10Box.WordWrap = CType(resources.GetObject("d10.WordWrap"), Boolean)
        '
        'Button5
        '
        Me.Button5.AccessibleDescription = resources.GetString("Button5.AccessibleDescription")
        Me.Button5.AccessibleName = resources.GetString("Button5.AccessibleName")
        Me.Button5.Anchor = CType(resources.GetObject("Button5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.Dock = CType(resources.GetObject("Button5.Dock"), System.Windows.Forms.DockStyle)
        Me.Button5.Enabled = CType(resources.GetObject("Button5.Enabled"), Boolean)
        Me.Button5.FlatStyle = CType(resources.GetObject("Button5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button5.Font = CType(resources.GetObject("Button5.Font"), System.Drawing.Font)
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = CType(resources.GetObject("Button5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button5.ImageIndex = CType(resources.GetObject("Button5.ImageIndex"), Integer)
        Me.Button5.ImeMode = CType(resources.GetObject("Button5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button5.Location = CType(resources.GetObject("Button5.Location"), System.Drawing.Point)
        Me.Button5.Name = "Button5"
        Me.Button5.RightToLeft = CType(resources.GetObject("Button5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button5.Size = CType(resources.GetObject("Button5.Size"), System.Drawing.Size)
        Me.Button5.TabIndex = CType(resources.GetObject("Button5.TabIndex"), Integer)
        Me.Button5.Text = resources.GetString("Button5.Text")
        Me.Button5.TextAlign = CType(resources.GetObject("Button5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button5.Visible = CType(resources.GetObject("Button5.Visible"), Boolean)
        '
        'Button4
        '
        Me.Button4.AccessibleDescription = resources.GetString("Button4.AccessibleDescription")
        Me.Button4.AccessibleName = resources.GetString("Button4.AccessibleName")
        Me.Button4.Anchor = CType(resources.GetObject("Button4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.BackgroundImage = CType(resources.GetObject("Button4.BackgroundImage"), System.Drawing.Image)
        Me.Button4.Dock = CType(resources.GetObject("Button4.Dock"), System.Windows.Forms.DockStyle)
        Me.Button4.Enabled = CType(resources.GetObject("Button4.Enabled"), Boolean)
        Me.Button4.FlatStyle = CType(resources.GetObject("Button4.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button4.Font = CType(resources.GetObject("Button4.Font"), System.Drawing.Font)
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = CType(resources.GetObject("Button4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button4.ImageIndex = CType(resources.GetObject("Button4.ImageIndex"), Integer)
        Me.Button4.ImeMode = CType(resources.GetObject("Button4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button4.Location = CType(resources.GetObject("Button4.Location"), System.Drawing.Point)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = CType(resources.GetObject("Button4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button4.Size = CType(resources.GetObject("Button4.Size"), System.Drawing.Size)
        Me.Button4.TabIndex = CType(resources.GetObject("Button4.TabIndex"), Integer)
        Me.Button4.Text = resources.GetString("Button4.Text")
        Me.Button4.TextAlign = CType(resources.GetObject("Button4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Button4.Visible = CType(resources.GetObject("Button4.Visible"), Boolean)
        '
        'Tserial
        '
        Me.Tserial.AccessibleDescription = resources.GetString("Tserial.AccessibleDescription")
        Me.Tserial.AccessibleName = resources.GetString("Tserial.AccessibleName")
        Me.Tserial.Anchor = CType(resources.GetObject("Tserial.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Tserial.AutoSize = CType(resources.GetObject("Tserial.AutoSize"), Boolean)
        Me.Tserial.BackColor = System.Drawing.Color.White
        Me.Tserial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tserial.Dock = CType(resources.GetObject("Tserial.Dock"), System.Windows.Forms.DockStyle)
        Me.Tserial.Enabled = CType(resources.GetObject("Tserial.Enabled"), Boolean)
        Me.Tserial.Font = CType(resources.GetObject("Tserial.Font"), System.Drawing.Font)
        Me.Tserial.Image = CType(resources.GetObject("Tserial.Image"), System.Drawing.Image)
        Me.Tserial.ImageAlign = CType(resources.GetObject("Tserial.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Tserial.ImageIndex = CType(resources.GetObject("Tserial.ImageIndex"), Integer)
        Me.Tserial.ImeMode = CType(resources.GetObject("Tserial.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Tserial.Location = CType(resources.GetObject("Tserial.Location"), System.Drawing.Point)
        Me.Tserial.Name = "Tserial"
        Me.Tserial.RightToLeft = CType(resources.GetObject("Tserial.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Tserial.Size = CType(resources.GetObject("Tserial.Size"), System.Drawing.Size)
        Me.Tserial.TabIndex = CType(resources.GetObject("Tserial.TabIndex"), Integer)
        Me.Tserial.Tag = ""
        Me.Tserial.Text = resources.GetString("Tserial.Text")
        Me.Tserial.TextAlign = CType(resources.GetObject("Tserial.TextAlign"), System.Drawing.ContentAlignment)
        Me.Tserial.Visible = CType(resources.GetObject("Tserial.Visible"), Boolean)
        '
        'lSerial
        '
        Me.lSerial.AccessibleDescription = resources.GetString("lSerial.AccessibleDescription")
        Me.lSerial.AccessibleName = resources.GetString("lSerial.AccessibleName")
        Me.lSerial.Anchor = CType(resources.GetObject("lSerial.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lSerial.AutoSize = CType(resources.GetObject("lSerial.AutoSize"), Boolean)
        Me.lSerial.Dock = CType(resources.GetObject("lSerial.Dock"), System.Windows.Forms.DockStyle)
        Me.lSerial.Enabled = CType(resources.GetObject("lSerial.Enabled"), Boolean)
        Me.lSerial.Font = CType(resources.GetObject("lSerial.Font"), System.Drawing.Font)
        Me.lSerial.Image = CType(resources.GetObject("lSerial.Image"), System.Drawing.Image)
        Me.lSerial.ImageAlign = CType(resources.GetObject("lSerial.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lSerial.ImageIndex = CType(resources.GetObject("lSerial.ImageIndex"), Integer)
        Me.lSerial.ImeMode = CType(resources.GetObject("lSerial.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lSerial.Location = CType(resources.GetObject("lSerial.Location"), System.Drawing.Point)
        Me.lSerial.Name = "lSerial"
        Me.lSerial.RightToLeft = CType(resources.GetObject("lSerial.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lSerial.Size = CType(resources.GetObject("lSerial.Size"), System.Drawing.Size)
        Me.lSerial.TabIndex = CType(resources.GetObject("lSerial.TabIndex"), Integer)
        Me.lSerial.Text = resources.GetString("lSerial.Text")
        Me.lSerial.TextAlign = CType(resources.GetObject("lSerial.TextAlign"), System.Drawing.ContentAlignment)
        Me.lSerial.Visible = CType(resources.GetObject("lSerial.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'clave
        '
        Me.clave.AccessibleDescription = resources.GetString("clave.AccessibleDescription")
        Me.clave.AccessibleName = resources.GetString("clave.AccessibleName")
        Me.clave.Anchor = CType(resources.GetObject("clave.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.clave.AutoSize = CType(resources.GetObject("clave.AutoSize"), Boolean)
        Me.clave.BackgroundImage = CType(resources.GetObject("clave.BackgroundImage"), System.Drawing.Image)
        Me.clave.Dock = CType(resources.GetObject("clave.Dock"), System.Windows.Forms.DockStyle)
        Me.clave.Enabled = CType(resources.GetObject("clave.Enabled"), Boolean)
        Me.clave.Font = CType(resources.GetObject("clave.Font"), System.Drawing.Font)
        Me.clave.ImeMode = CType(resources.GetObject("clave.ImeMode"), System.Windows.Forms.ImeMode)
        Me.clave.Location = CType(resources.GetObject("clave.Location"), System.Drawing.Point)
        Me.clave.MaxLength = CType(resources.GetObject("clave.MaxLength"), Integer)
        Me.clave.Multiline = CType(resources.GetObject("clave.Multiline"), Boolean)
        Me.clave.Name = "clave"
        Me.clave.PasswordChar = CType(resources.GetObject("clave.PasswordChar"), Char)
        Me.clave.RightToLeft = CType(resources.GetObject("clave.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.clave.ScrollBars = CType(resources.GetObject("clave.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.clave.Size = CType(resources.GetObject("clave.Size"), System.Drawing.Size)
        Me.clave.TabIndex = CType(resources.GetObject("clave.TabIndex"), Integer)
        Me.clave.Tag = ""
        Me.clave.Text = resources.GetString("clave.Text")
        Me.clave.TextAlign = CType(resources.GetObject("clave.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.clave.Visible = CType(resources.GetObject("clave.Visible"), Boolean)
        Me.clave.WordWrap = CType(resources.GetObject("clave.WordWrap"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'RadioButton2
        '
        Me.RadioButton2.AccessibleDescription = resources.GetString("RadioButton2.AccessibleDescription")
        Me.RadioButton2.AccessibleName = resources.GetString("RadioButton2.AccessibleName")
        Me.RadioButton2.Anchor = CType(resources.GetObject("RadioButton2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton2.Appearance = CType(resources.GetObject("RadioButton2.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton2.BackgroundImage = CType(resources.GetObject("RadioButton2.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton2.CheckAlign = CType(resources.GetObject("RadioButton2.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.Dock = CType(resources.GetObject("RadioButton2.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton2.Enabled = CType(resources.GetObject("RadioButton2.Enabled"), Boolean)
        Me.RadioButton2.FlatStyle = CType(resources.GetObject("RadioButton2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton2.Font = CType(resources.GetObject("RadioButton2.Font"), System.Drawing.Font)
        Me.RadioButton2.Image = CType(resources.GetObject("RadioButton2.Image"), System.Drawing.Image)
        Me.RadioButton2.ImageAlign = CType(resources.GetObject("RadioButton2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.ImageIndex = CType(resources.GetObject("RadioButton2.ImageIndex"), Integer)
        Me.RadioButton2.ImeMode = CType(resources.GetObject("RadioButton2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton2.Location = CType(resources.GetObject("RadioButton2.Location"), System.Drawing.Point)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = CType(resources.GetObject("RadioButton2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton2.Size = CType(resources.GetObject("RadioButton2.Size"), System.Drawing.Size)
        Me.RadioButton2.TabIndex = CType(resources.GetObject("RadioButton2.TabIndex"), Integer)
        Me.RadioButton2.Text = resources.GetString("RadioButton2.Text")
        Me.RadioButton2.TextAlign = CType(resources.GetObject("RadioButton2.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton2.Visible = CType(resources.GetObject("RadioButton2.Visible"), Boolean)
        '
        'RadioButton1
        '
        Me.RadioButton1.AccessibleDescription = resources.GetString("RadioButton1.AccessibleDescription")
        Me.RadioButton1.AccessibleName = resources.GetString("RadioButton1.AccessibleName")
        Me.RadioButton1.Anchor = CType(resources.GetObject("RadioButton1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton1.Appearance = CType(resources.GetObject("RadioButton1.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton1.BackgroundImage = CType(resources.GetObject("RadioButton1.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton1.CheckAlign = CType(resources.GetObject("RadioButton1.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Dock = CType(resources.GetObject("RadioButton1.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton1.Enabled = CType(resources.GetObject("RadioButton1.Enabled"), Boolean)
        Me.RadioButton1.FlatStyle = CType(resources.GetObject("RadioButton1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton1.Font = CType(resources.GetObject("RadioButton1.Font"), System.Drawing.Font)
        Me.RadioButton1.Image = CType(resources.GetObject("RadioButton1.Image"), System.Drawing.Image)
        Me.RadioButton1.ImageAlign = CType(resources.GetObject("RadioButton1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.ImageIndex = CType(resources.GetObject("RadioButton1.ImageIndex"), Integer)
        Me.RadioButton1.ImeMode = CType(resources.GetObject("RadioButton1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton1.Location = CType(resources.GetObject("RadioButton1.Location"), System.Drawing.Point)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = CType(resources.GetObject("RadioButton1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton1.Size = CType(resources.GetObject("RadioButton1.Size"), System.Drawing.Size)
        Me.RadioButton1.TabIndex = CType(resources.GetObject("RadioButton1.TabIndex"), Integer)
        Me.RadioButton1.Text = resources.GetString("RadioButton1.Text")
        Me.RadioButton1.TextAlign = CType(resources.GetObject("RadioButton1.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton1.Visible = CType(resources.GetObject("RadioButton1.Visible"), Boolean)
        '
        'TestButton
        '
        Me.TestButton.AccessibleDescription = resources.GetString("test.AccessibleDescription")
        Me.TestButton.AccessibleName = resources.GetString("test.AccessibleName")
        Me.TestButton.Anchor = CType(resources.GetObject("test.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TestButton.BackColor = System.Drawing.SystemColors.Control
        Me.TestButton.BackgroundImage = CType(resources.GetObject("test.BackgroundImage"), System.Drawing.Image)
        Me.TestButton.Dock = CType(resources.GetObject("test.Dock"), System.Windows.Forms.DockStyle)
        Me.TestButton.Enabled = CType(resources.GetObject("test.Enabled"), Boolean)
        Me.TestButton.FlatStyle = CType(resources.GetObject("test.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.TestButton.Font = CType(resources.GetObject("test.Font"), System.Drawing.Font)
        Me.TestButton.Image = CType(resources.GetObject("test.Image"), System.Drawing.Image)
        Me.TestButton.ImageAlign = CType(resources.GetObject("test.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TestButton.ImageIndex = CType(resources.GetObject("test.ImageIndex"), Integer)
        Me.TestButton.ImeMode = CType(resources.GetObject("test.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TestButton.Location = CType(resources.GetObject("test.Location"), System.Drawing.Point)
        Me.TestButton.Name = "test"
        Me.TestButton.RightToLeft = CType(resources.GetObject("test.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TestButton.Size = CType(resources.GetObject("test.Size"), System.Drawing.Size)
        Me.TestButton.TabIndex = CType(resources.GetObject("test.TabIndex"), Integer)
        Me.TestButton.Text = resources.GetString("test.Text")
        Me.TestButton.TextAlign = CType(resources.GetObject("test.TextAlign"), System.Drawing.ContentAlignment)
        Me.TestButton.Visible = CType(resources.GetObject("test.Visible"), Boolean)
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = resources.GetString("Panel3.AccessibleDescription")
        Me.Panel3.AccessibleName = resources.GetString("Panel3.AccessibleName")
        Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
        Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Incluido)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.tasa1)
        Me.Panel3.Controls.Add(Me.tasa2)
        Me.Panel3.Controls.Add(Me.tasa3)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
        Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'Incluido
        '
        Me.Incluido.AccessibleDescription = resources.GetString("Incluido.AccessibleDescription")
        Me.Incluido.AccessibleName = resources.GetString("Incluido.AccessibleName")
        Me.Incluido.Anchor = CType(resources.GetObject("Incluido.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Incluido.Appearance = CType(resources.GetObject("Incluido.Appearance"), System.Windows.Forms.Appearance)
        Me.Incluido.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Incluido.BackgroundImage = CType(resources.GetObject("Incluido.BackgroundImage"), System.Drawing.Image)
        Me.Incluido.CheckAlign = CType(resources.GetObject("Incluido.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Incluido.Dock = CType(resources.GetObject("Incluido.Dock"), System.Windows.Forms.DockStyle)
        Me.Incluido.Enabled = CType(resources.GetObject("Incluido.Enabled"), Boolean)
        Me.Incluido.FlatStyle = CType(resources.GetObject("Incluido.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Incluido.Font = CType(resources.GetObject("Incluido.Font"), System.Drawing.Font)
        Me.Incluido.Image = CType(resources.GetObject("Incluido.Image"), System.Drawing.Image)
        Me.Incluido.ImageAlign = CType(resources.GetObject("Incluido.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Incluido.ImageIndex = CType(resources.GetObject("Incluido.ImageIndex"), Integer)
        Me.Incluido.ImeMode = CType(resources.GetObject("Incluido.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Incluido.Location = CType(resources.GetObject("Incluido.Location"), System.Drawing.Point)
        Me.Incluido.Name = "Incluido"
        Me.Incluido.RightToLeft = CType(resources.GetObject("Incluido.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Incluido.Size = CType(resources.GetObject("Incluido.Size"), System.Drawing.Size)
        Me.Incluido.TabIndex = CType(resources.GetObject("Incluido.TabIndex"), Integer)
        Me.Incluido.Text = resources.GetString("Incluido.Text")
        Me.Incluido.TextAlign = CType(resources.GetObject("Incluido.TextAlign"), System.Drawing.ContentAlignment)
        Me.Incluido.Visible = CType(resources.GetObject("Incluido.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'tasa1
        '
        Me.tasa1.AccessibleDescription = resources.GetString("tasa1.AccessibleDescription")
        Me.tasa1.AccessibleName = resources.GetString("tasa1.AccessibleName")
        Me.tasa1.Anchor = CType(resources.GetObject("tasa1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tasa1.AutoSize = CType(resources.GetObject("tasa1.AutoSize"), Boolean)
        Me.tasa1.BackgroundImage = CType(resources.GetObject("tasa1.BackgroundImage"), System.Drawing.Image)
        Me.tasa1.Dock = CType(resources.GetObject("tasa1.Dock"), System.Windows.Forms.DockStyle)
        Me.tasa1.Enabled = CType(resources.GetObject("tasa1.Enabled"), Boolean)
        Me.tasa1.Font = CType(resources.GetObject("tasa1.Font"), System.Drawing.Font)
        Me.tasa1.ImeMode = CType(resources.GetObject("tasa1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tasa1.Location = CType(resources.GetObject("tasa1.Location"), System.Drawing.Point)
        Me.tasa1.MaxLength = CType(resources.GetObject("tasa1.MaxLength"), Integer)
        Me.tasa1.Multiline = CType(resources.GetObject("tasa1.Multiline"), Boolean)
        Me.tasa1.Name = "tasa1"
        Me.tasa1.PasswordChar = CType(resources.GetObject("tasa1.PasswordChar"), Char)
        Me.tasa1.RightToLeft = CType(resources.GetObject("tasa1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tasa1.ScrollBars = CType(resources.GetObject("tasa1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tasa1.Size = CType(resources.GetObject("tasa1.Size"), System.Drawing.Size)
        Me.tasa1.TabIndex = CType(resources.GetObject("tasa1.TabIndex"), Integer)
        Me.tasa1.Text = resources.GetString("tasa1.Text")
        Me.tasa1.TextAlign = CType(resources.GetObject("tasa1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tasa1.Visible = CType(resources.GetObject("tasa1.Visible"), Boolean)
        Me.tasa1.WordWrap = CType(resources.GetObject("tasa1.WordWrap"), Boolean)
        '
        'tasa2
        '
        Me.tasa2.AccessibleDescription = resources.GetString("tasa2.AccessibleDescription")
        Me.tasa2.AccessibleName = resources.GetString("tasa2.AccessibleName")
        Me.tasa2.Anchor = CType(resources.GetObject("tasa2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tasa2.AutoSize = CType(resources.GetObject("tasa2.AutoSize"), Boolean)
        Me.tasa2.BackgroundImage = CType(resources.GetObject("tasa2.BackgroundImage"), System.Drawing.Image)
        Me.tasa2.Dock = CType(resources.GetObject("tasa2.Dock"), System.Windows.Forms.DockStyle)
        Me.tasa2.Enabled = CType(resources.GetObject("tasa2.Enabled"), Boolean)
        Me.tasa2.Font = CType(resources.GetObject("tasa2.Font"), System.Drawing.Font)
        Me.tasa2.ImeMode = CType(resources.GetObject("tasa2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tasa2.Location = CType(resources.GetObject("tasa2.Location"), System.Drawing.Point)
        Me.tasa2.MaxLength = CType(resources.GetObject("tasa2.MaxLength"), Integer)
        Me.tasa2.Multiline = CType(resources.GetObject("tasa2.Multiline"), Boolean)
        Me.tasa2.Name = "tasa2"
        Me.tasa2.PasswordChar = CType(resources.GetObject("tasa2.PasswordChar"), Char)
        Me.tasa2.RightToLeft = CType(resources.GetObject("tasa2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tasa2.ScrollBars = CType(resources.GetObject("tasa2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tasa2.Size = CType(resources.GetObject("tasa2.Size"), System.Drawing.Size)
        Me.tasa2.TabIndex = CType(resources.GetObject("tasa2.TabIndex"), Integer)
        Me.tasa2.Text = resources.GetString("tasa2.Text")
        Me.tasa2.TextAlign = CType(resources.GetObject("tasa2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tasa2.Visible = CType(resources.GetObject("tasa2.Visible"), Boolean)
        Me.tasa2.WordWrap = CType(resources.GetObject("tasa2.WordWrap"), Boolean)
        '
        'tasa3
        '
        Me.tasa3.AccessibleDescription = resources.GetString("tasa3.AccessibleDescription")
        Me.tasa3.AccessibleName = resources.GetString("tasa3.AccessibleName")
        Me.tasa3.Anchor = CType(resources.GetObject("tasa3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tasa3.AutoSize = CType(resources.GetObject("tasa3.AutoSize"), Boolean)
        Me.tasa3.BackgroundImage = CType(resources.GetObject("tasa3.BackgroundImage"), System.Drawing.Image)
        Me.tasa3.Dock = CType(resources.GetObject("tasa3.Dock"), System.Windows.Forms.DockStyle)
        Me.tasa3.Enabled = CType(resources.GetObject("tasa3.Enabled"), Boolean)
        Me.tasa3.Font = CType(resources.GetObject("tasa3.Font"), System.Drawing.Font)
        Me.tasa3.ImeMode = CType(resources.GetObject("tasa3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tasa3.Location = CType(resources.GetObject("tasa3.Location"), System.Drawing.Point)
        Me.tasa3.MaxLength = CType(resources.GetObject("tasa3.MaxLength"), Integer)
        Me.tasa3.Multiline = CType(resources.GetObject("tasa3.Multiline"), Boolean)
        Me.tasa3.Name = "tasa3"
        Me.tasa3.PasswordChar = CType(resources.GetObject("tasa3.PasswordChar"), Char)
        Me.tasa3.RightToLeft = CType(resources.GetObject("tasa3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tasa3.ScrollBars = CType(resources.GetObject("tasa3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tasa3.Size = CType(resources.GetObject("tasa3.Size"), System.Drawing.Size)
        Me.tasa3.TabIndex = CType(resources.GetObject("tasa3.TabIndex"), Integer)
        Me.tasa3.Text = resources.GetString("tasa3.Text")
        Me.tasa3.TextAlign = CType(resources.GetObject("tasa3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tasa3.Visible = CType(resources.GetObject("tasa3.Visible"), Boolean)
        Me.tasa3.WordWrap = CType(resources.GetObject("tasa3.WordWrap"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Panel4
        '
        Me.Panel4.AccessibleDescription = resources.GetString("Panel4.AccessibleDescription")
        Me.Panel4.AccessibleName = resources.GetString("Panel4.AccessibleName")
        Me.Panel4.Anchor = CType(resources.GetObject("Panel4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel4.AutoScroll = CType(resources.GetObject("Panel4.AutoScroll"), Boolean)
        Me.Panel4.AutoScrollMargin = CType(resources.GetObject("Panel4.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel4.AutoScrollMinSize = CType(resources.GetObject("Panel4.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.ventaunalinea)
        Me.Panel4.Controls.Add(Me.total)
        Me.Panel4.Controls.Add(Me.parcial)
        Me.Panel4.Controls.Add(Me.CheckHora)
        Me.Panel4.Controls.Add(Me.bitmap)
        Me.Panel4.Controls.Add(Me.Alinear)
        Me.Panel4.Controls.Add(Me.separa)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.CierreZ)
        Me.Panel4.Controls.Add(Me.Validacion)
        Me.Panel4.Controls.Add(Me.horaz)
        Me.Panel4.Controls.Add(Me.CashRegisterBox)
        Me.Panel4.Controls.Add(Me.tienda)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Dock = CType(resources.GetObject("Panel4.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel4.Enabled = CType(resources.GetObject("Panel4.Enabled"), Boolean)
        Me.Panel4.Font = CType(resources.GetObject("Panel4.Font"), System.Drawing.Font)
        Me.Panel4.ImeMode = CType(resources.GetObject("Panel4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel4.Location = CType(resources.GetObject("Panel4.Location"), System.Drawing.Point)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.RightToLeft = CType(resources.GetObject("Panel4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel4.Size = CType(resources.GetObject("Panel4.Size"), System.Drawing.Size)
        Me.Panel4.TabIndex = CType(resources.GetObject("Panel4.TabIndex"), Integer)
        Me.Panel4.Text = resources.GetString("Panel4.Text")
        Me.Panel4.Visible = CType(resources.GetObject("Panel4.Visible"), Boolean)
        '
        'ventaunalinea
        '
        Me.ventaunalinea.AccessibleDescription = resources.GetString("ventaunalinea.AccessibleDescription")
        Me.ventaunalinea.AccessibleName = resources.GetString("ventaunalinea.AccessibleName")
        Me.ventaunalinea.Anchor = CType(resources.GetObject("ventaunalinea.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ventaunalinea.Appearance = CType(resources.GetObject("ventaunalinea.Appearance"), System.Windows.Forms.Appearance)
        Me.ventaunalinea.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ventaunalinea.BackgroundImage = CType(resources.GetObject("ventaunalinea.BackgroundImage"), System.Drawing.Image)
        Me.ventaunalinea.CheckAlign = CType(resources.GetObject("ventaunalinea.CheckAlign"), System.Drawing.ContentAlignment)
        Me.ventaunalinea.Checked = True
        Me.ventaunalinea.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ventaunalinea.Dock = CType(resources.GetObject("ventaunalinea.Dock"), System.Windows.Forms.DockStyle)
        Me.ventaunalinea.Enabled = CType(resources.GetObject("ventaunalinea.Enabled"), Boolean)
        Me.ventaunalinea.FlatStyle = CType(resources.GetObject("ventaunalinea.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ventaunalinea.Font = CType(resources.GetObject("ventaunalinea.Font"), System.Drawing.Font)
        Me.ventaunalinea.Image = CType(resources.GetObject("ventaunalinea.Image"), System.Drawing.Image)
        Me.ventaunalinea.ImageAlign = CType(resources.GetObject("ventaunalinea.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ventaunalinea.ImageIndex = CType(resources.GetObject("ventaunalinea.ImageIndex"), Integer)
        Me.ventaunalinea.ImeMode = CType(resources.GetObject("ventaunalinea.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ventaunalinea.Location = CType(resources.GetObject("ventaunalinea.Location"), System.Drawing.Point)
        Me.ventaunalinea.Name = "ventaunalinea"
        Me.ventaunalinea.RightToLeft = CType(resources.GetObject("ventaunalinea.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ventaunalinea.Size = CType(resources.GetObject("ventaunalinea.Size"), System.Drawing.Size)
        Me.ventaunalinea.TabIndex = CType(resources.GetObject("ventaunalinea.TabIndex"), Integer)
        Me.ventaunalinea.Text = resources.GetString("ventaunalinea.Text")
        Me.ventaunalinea.TextAlign = CType(resources.GetObject("ventaunalinea.TextAlign"), System.Drawing.ContentAlignment)
        Me.ventaunalinea.Visible = CType(resources.GetObject("ventaunalinea.Visible"), Boolean)
        '
        'total
        '
        Me.total.AccessibleDescription = resources.GetString("total.AccessibleDescription")
        Me.total.AccessibleName = resources.GetString("total.AccessibleName")
        Me.total.Anchor = CType(resources.GetObject("total.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.total.Appearance = CType(resources.GetObject("total.Appearance"), System.Windows.Forms.Appearance)
        Me.total.BackgroundImage = CType(resources.GetObject("total.BackgroundImage"), System.Drawing.Image)
        Me.total.CheckAlign = CType(resources.GetObject("total.CheckAlign"), System.Drawing.ContentAlignment)
        Me.total.Dock = CType(resources.GetObject("total.Dock"), System.Windows.Forms.DockStyle)
        Me.total.Enabled = CType(resources.GetObject("total.Enabled"), Boolean)
        Me.total.FlatStyle = CType(resources.GetObject("total.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.total.Font = CType(resources.GetObject("total.Font"), System.Drawing.Font)
        Me.total.Image = CType(resources.GetObject("total.Image"), System.Drawing.Image)
        Me.total.ImageAlign = CType(resources.GetObject("total.ImageAlign"), System.Drawing.ContentAlignment)
        Me.total.ImageIndex = CType(resources.GetObject("total.ImageIndex"), Integer)
        Me.total.ImeMode = CType(resources.GetObject("total.ImeMode"), System.Windows.Forms.ImeMode)
        Me.total.Location = CType(resources.GetObject("total.Location"), System.Drawing.Point)
        Me.total.Name = "total"
        Me.total.RightToLeft = CType(resources.GetObject("total.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.total.Size = CType(resources.GetObject("total.Size"), System.Drawing.Size)
        Me.total.TabIndex = CType(resources.GetObject("total.TabIndex"), Integer)
        Me.total.Text = resources.GetString("total.Text")
        Me.total.TextAlign = CType(resources.GetObject("total.TextAlign"), System.Drawing.ContentAlignment)
        Me.total.Visible = CType(resources.GetObject("total.Visible"), Boolean)
        '
        'parcial
        '
        Me.parcial.AccessibleDescription = resources.GetString("parcial.AccessibleDescription")
        Me.parcial.AccessibleName = resources.GetString("parcial.AccessibleName")
        Me.parcial.Anchor = CType(resources.GetObject("parcial.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.parcial.Appearance = CType(resources.GetObject("parcial.Appearance"), System.Windows.Forms.Appearance)
        Me.parcial.BackgroundImage = CType(resources.GetObject("parcial.BackgroundImage"), System.Drawing.Image)
        Me.parcial.CheckAlign = CType(resources.GetObject("parcial.CheckAlign"), System.Drawing.ContentAlignment)
        Me.parcial.Checked = True
        Me.parcial.Dock = CType(resources.GetObject("parcial.Dock"), System.Windows.Forms.DockStyle)
        Me.parcial.Enabled = CType(resources.GetObject("parcial.Enabled"), Boolean)
        Me.parcial.FlatStyle = CType(resources.GetObject("parcial.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.parcial.Font = CType(resources.GetObject("parcial.Font"), System.Drawing.Font)
        Me.parcial.Image = CType(resources.GetObject("parcial.Image"), System.Drawing.Image)
        Me.parcial.ImageAlign = CType(resources.GetObject("parcial.ImageAlign"), System.Drawing.ContentAlignment)
        Me.parcial.ImageIndex = CType(resources.GetObject("parcial.ImageIndex"), Integer)
        Me.parcial.ImeMode = CType(resources.GetObject("parcial.ImeMode"), System.Windows.Forms.ImeMode)
        Me.parcial.Location = CType(resources.GetObject("parcial.Location"), System.Drawing.Point)
        Me.parcial.Name = "parcial"
        Me.parcial.RightToLeft = CType(resources.GetObject("parcial.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.parcial.Size = CType(resources.GetObject("parcial.Size"), System.Drawing.Size)
        Me.parcial.TabIndex = CType(resources.GetObject("parcial.TabIndex"), Integer)
        Me.parcial.TabStop = True
        Me.parcial.Text = resources.GetString("parcial.Text")
        Me.parcial.TextAlign = CType(resources.GetObject("parcial.TextAlign"), System.Drawing.ContentAlignment)
        Me.parcial.Visible = CType(resources.GetObject("parcial.Visible"), Boolean)
        '
        'CheckHora
        '
        Me.CheckHora.AccessibleDescription = resources.GetString("CheckHora.AccessibleDescription")
        Me.CheckHora.AccessibleName = resources.GetString("CheckHora.AccessibleName")
        Me.CheckHora.Anchor = CType(resources.GetObject("CheckHora.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckHora.Appearance = CType(resources.GetObject("CheckHora.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckHora.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CheckHora.BackgroundImage = CType(resources.GetObject("CheckHora.BackgroundImage"), System.Drawing.Image)
        Me.CheckHora.CheckAlign = CType(resources.GetObject("CheckHora.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckHora.Checked = True
        Me.CheckHora.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckHora.Dock = CType(resources.GetObject("CheckHora.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckHora.Enabled = CType(resources.GetObject("CheckHora.Enabled"), Boolean)
        Me.CheckHora.FlatStyle = CType(resources.GetObject("CheckHora.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckHora.Font = CType(resources.GetObject("CheckHora.Font"), System.Drawing.Font)
        Me.CheckHora.Image = CType(resources.GetObject("CheckHora.Image"), System.Drawing.Image)
        Me.CheckHora.ImageAlign = CType(resources.GetObject("CheckHora.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckHora.ImageIndex = CType(resources.GetObject("CheckHora.ImageIndex"), Integer)
        Me.CheckHora.ImeMode = CType(resources.GetObject("CheckHora.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckHora.Location = CType(resources.GetObject("CheckHora.Location"), System.Drawing.Point)
        Me.CheckHora.Name = "CheckHora"
        Me.CheckHora.RightToLeft = CType(resources.GetObject("CheckHora.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckHora.Size = CType(resources.GetObject("CheckHora.Size"), System.Drawing.Size)
        Me.CheckHora.TabIndex = CType(resources.GetObject("CheckHora.TabIndex"), Integer)
        Me.CheckHora.Text = resources.GetString("CheckHora.Text")
        Me.CheckHora.TextAlign = CType(resources.GetObject("CheckHora.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckHora.Visible = CType(resources.GetObject("CheckHora.Visible"), Boolean)
        '
        'bitmap
        '
        Me.bitmap.AccessibleDescription = resources.GetString("bitmap.AccessibleDescription")
        Me.bitmap.AccessibleName = resources.GetString("bitmap.AccessibleName")
        Me.bitmap.Anchor = CType(resources.GetObject("bitmap.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.bitmap.Appearance = CType(resources.GetObject("bitmap.Appearance"), System.Windows.Forms.Appearance)
        Me.bitmap.BackColor = System.Drawing.Color.LightSteelBlue
        Me.bitmap.BackgroundImage = CType(resources.GetObject("bitmap.BackgroundImage"), System.Drawing.Image)
        Me.bitmap.CheckAlign = CType(resources.GetObject("bitmap.CheckAlign"), System.Drawing.ContentAlignment)
        Me.bitmap.Checked = True
        Me.bitmap.CheckState = System.Windows.Forms.CheckState.Checked
        Me.bitmap.Dock = CType(resources.GetObject("bitmap.Dock"), System.Windows.Forms.DockStyle)
        Me.bitmap.Enabled = CType(resources.GetObject("bitmap.Enabled"), Boolean)
        Me.bitmap.FlatStyle = CType(resources.GetObject("bitmap.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.bitmap.Font = CType(resources.GetObject("bitmap.Font"), System.Drawing.Font)
        Me.bitmap.Image = CType(resources.GetObject("bitmap.Image"), System.Drawing.Image)
        Me.bitmap.ImageAlign = CType(resources.GetObject("bitmap.ImageAlign"), System.Drawing.ContentAlignment)
        Me.bitmap.ImageIndex = CType(resources.GetObject("bitmap.ImageIndex"), Integer)
        Me.bitmap.ImeMode = CType(resources.GetObject("bitmap.ImeMode"), System.Windows.Forms.ImeMode)
        Me.bitmap.Location = CType(resources.GetObject("bitmap.Location"), System.Drawing.Point)
        Me.bitmap.Name = "bitmap"
        Me.bitmap.RightToLeft = CType(resources.GetObject("bitmap.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.bitmap.Size = CType(resources.GetObject("bitmap.Size"), System.Drawing.Size)
        Me.bitmap.TabIndex = CType(resources.GetObject("bitmap.TabIndex"), Integer)
        Me.bitmap.Text = resources.GetString("bitmap.Text")
        Me.bitmap.TextAlign = CType(resources.GetObject("bitmap.TextAlign"), System.Drawing.ContentAlignment)
        Me.bitmap.Visible = CType(resources.GetObject("bitmap.Visible"), Boolean)
        '
        'Alinear
        '
        Me.Alinear.AccessibleDescription = resources.GetString("Alinear.AccessibleDescription")
        Me.Alinear.AccessibleName = resources.GetString("Alinear.AccessibleName")
        Me.Alinear.Anchor = CType(resources.GetObject("Alinear.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Alinear.Appearance = CType(resources.GetObject("Alinear.Appearance"), System.Windows.Forms.Appearance)
        Me.Alinear.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Alinear.BackgroundImage = CType(resources.GetObject("Alinear.BackgroundImage"), System.Drawing.Image)
        Me.Alinear.CheckAlign = CType(resources.GetObject("Alinear.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Alinear.Checked = True
        Me.Alinear.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Alinear.Dock = CType(resources.GetObject("Alinear.Dock"), System.Windows.Forms.DockStyle)
        Me.Alinear.Enabled = CType(resources.GetObject("Alinear.Enabled"), Boolean)
        Me.Alinear.FlatStyle = CType(resources.GetObject("Alinear.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Alinear.Font = CType(resources.GetObject("Alinear.Font"), System.Drawing.Font)
        Me.Alinear.Image = CType(resources.GetObject("Alinear.Image"), System.Drawing.Image)
        Me.Alinear.ImageAlign = CType(resources.GetObject("Alinear.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Alinear.ImageIndex = CType(resources.GetObject("Alinear.ImageIndex"), Integer)
        Me.Alinear.ImeMode = CType(resources.GetObject("Alinear.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Alinear.Location = CType(resources.GetObject("Alinear.Location"), System.Drawing.Point)
        Me.Alinear.Name = "Alinear"
        Me.Alinear.RightToLeft = CType(resources.GetObject("Alinear.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Alinear.Size = CType(resources.GetObject("Alinear.Size"), System.Drawing.Size)
        Me.Alinear.TabIndex = CType(resources.GetObject("Alinear.TabIndex"), Integer)
        Me.Alinear.Text = resources.GetString("Alinear.Text")
        Me.Alinear.TextAlign = CType(resources.GetObject("Alinear.TextAlign"), System.Drawing.ContentAlignment)
        Me.Alinear.Visible = CType(resources.GetObject("Alinear.Visible"), Boolean)
        '
        'separa
        '
        Me.separa.AccessibleDescription = resources.GetString("separa.AccessibleDescription")
        Me.separa.AccessibleName = resources.GetString("separa.AccessibleName")
        Me.separa.Anchor = CType(resources.GetObject("separa.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.separa.AutoSize = CType(resources.GetObject("separa.AutoSize"), Boolean)
        Me.separa.BackgroundImage = CType(resources.GetObject("separa.BackgroundImage"), System.Drawing.Image)
        Me.separa.Dock = CType(resources.GetObject("separa.Dock"), System.Windows.Forms.DockStyle)
        Me.separa.Enabled = CType(resources.GetObject("separa.Enabled"), Boolean)
        Me.separa.Font = CType(resources.GetObject("separa.Font"), System.Drawing.Font)
        Me.separa.ImeMode = CType(resources.GetObject("separa.ImeMode"), System.Windows.Forms.ImeMode)
        Me.separa.Location = CType(resources.GetObject("separa.Location"), System.Drawing.Point)
        Me.separa.MaxLength = CType(resources.GetObject("separa.MaxLength"), Integer)
        Me.separa.Multiline = CType(resources.GetObject("separa.Multiline"), Boolean)
        Me.separa.Name = "separa"
        Me.separa.PasswordChar = CType(resources.GetObject("separa.PasswordChar"), Char)
        Me.separa.RightToLeft = CType(resources.GetObject("separa.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.separa.ScrollBars = CType(resources.GetObject("separa.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.separa.Size = CType(resources.GetObject("separa.Size"), System.Drawing.Size)
        Me.separa.TabIndex = CType(resources.GetObject("separa.TabIndex"), Integer)
        Me.separa.Text = resources.GetString("separa.Text")
        Me.separa.TextAlign = CType(resources.GetObject("separa.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.separa.Visible = CType(resources.GetObject("separa.Visible"), Boolean)
        Me.separa.WordWrap = CType(resources.GetObject("separa.WordWrap"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'CierreZ
        '
        Me.CierreZ.AccessibleDescription = resources.GetString("CierreZ.AccessibleDescription")
        Me.CierreZ.AccessibleName = resources.GetString("CierreZ.AccessibleName")
        Me.CierreZ.Anchor = CType(resources.GetObject("CierreZ.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CierreZ.Appearance = CType(resources.GetObject("CierreZ.Appearance"), System.Windows.Forms.Appearance)
        Me.CierreZ.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CierreZ.BackgroundImage = CType(resources.GetObject("CierreZ.BackgroundImage"), System.Drawing.Image)
        Me.CierreZ.CheckAlign = CType(resources.GetObject("CierreZ.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CierreZ.Checked = True
        Me.CierreZ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CierreZ.Dock = CType(resources.GetObject("CierreZ.Dock"), System.Windows.Forms.DockStyle)
        Me.CierreZ.Enabled = CType(resources.GetObject("CierreZ.Enabled"), Boolean)
        Me.CierreZ.FlatStyle = CType(resources.GetObject("CierreZ.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CierreZ.Font = CType(resources.GetObject("CierreZ.Font"), System.Drawing.Font)
        Me.CierreZ.Image = CType(resources.GetObject("CierreZ.Image"), System.Drawing.Image)
        Me.CierreZ.ImageAlign = CType(resources.GetObject("CierreZ.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CierreZ.ImageIndex = CType(resources.GetObject("CierreZ.ImageIndex"), Integer)
        Me.CierreZ.ImeMode = CType(resources.GetObject("CierreZ.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CierreZ.Location = CType(resources.GetObject("CierreZ.Location"), System.Drawing.Point)
        Me.CierreZ.Name = "CierreZ"
        Me.CierreZ.RightToLeft = CType(resources.GetObject("CierreZ.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CierreZ.Size = CType(resources.GetObject("CierreZ.Size"), System.Drawing.Size)
        Me.CierreZ.TabIndex = CType(resources.GetObject("CierreZ.TabIndex"), Integer)
        Me.CierreZ.Text = resources.GetString("CierreZ.Text")
        Me.CierreZ.TextAlign = CType(resources.GetObject("CierreZ.TextAlign"), System.Drawing.ContentAlignment)
        Me.CierreZ.Visible = CType(resources.GetObject("CierreZ.Visible"), Boolean)
        '
        'Validacion
        '
        Me.Validacion.AccessibleDescription = resources.GetString("Validacion.AccessibleDescription")
        Me.Validacion.AccessibleName = resources.GetString("Validacion.AccessibleName")
        Me.Validacion.Anchor = CType(resources.GetObject("Validacion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Validacion.Appearance = CType(resources.GetObject("Validacion.Appearance"), System.Windows.Forms.Appearance)
        Me.Validacion.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Validacion.BackgroundImage = CType(resources.GetObject("Validacion.BackgroundImage"), System.Drawing.Image)
        Me.Validacion.CheckAlign = CType(resources.GetObject("Validacion.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Validacion.Dock = CType(resources.GetObject("Validacion.Dock"), System.Windows.Forms.DockStyle)
        Me.Validacion.Enabled = CType(resources.GetObject("Validacion.Enabled"), Boolean)
        Me.Validacion.FlatStyle = CType(resources.GetObject("Validacion.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Validacion.Font = CType(resources.GetObject("Validacion.Font"), System.Drawing.Font)
        Me.Validacion.Image = CType(resources.GetObject("Validacion.Image"), System.Drawing.Image)
        Me.Validacion.ImageAlign = CType(resources.GetObject("Validacion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Validacion.ImageIndex = CType(resources.GetObject("Validacion.ImageIndex"), Integer)
        Me.Validacion.ImeMode = CType(resources.GetObject("Validacion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Validacion.Location = CType(resources.GetObject("Validacion.Location"), System.Drawing.Point)
        Me.Validacion.Name = "Validacion"
        Me.Validacion.RightToLeft = CType(resources.GetObject("Validacion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Validacion.Size = CType(resources.GetObject("Validacion.Size"), System.Drawing.Size)
        Me.Validacion.TabIndex = CType(resources.GetObject("Validacion.TabIndex"), Integer)
        Me.Validacion.Text = resources.GetString("Validacion.Text")
        Me.Validacion.TextAlign = CType(resources.GetObject("Validacion.TextAlign"), System.Drawing.ContentAlignment)
        Me.Validacion.Visible = CType(resources.GetObject("Validacion.Visible"), Boolean)
        '
        'horaz
        '
        Me.horaz.AccessibleDescription = resources.GetString("horaz.AccessibleDescription")
        Me.horaz.AccessibleName = resources.GetString("horaz.AccessibleName")
        Me.horaz.Anchor = CType(resources.GetObject("horaz.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.horaz.AutoSize = CType(resources.GetObject("horaz.AutoSize"), Boolean)
        Me.horaz.BackgroundImage = CType(resources.GetObject("horaz.BackgroundImage"), System.Drawing.Image)
        Me.horaz.Dock = CType(resources.GetObject("horaz.Dock"), System.Windows.Forms.DockStyle)
        Me.horaz.Enabled = CType(resources.GetObject("horaz.Enabled"), Boolean)
        Me.horaz.Font = CType(resources.GetObject("horaz.Font"), System.Drawing.Font)
        Me.horaz.ImeMode = CType(resources.GetObject("horaz.ImeMode"), System.Windows.Forms.ImeMode)
        Me.horaz.Location = CType(resources.GetObject("horaz.Location"), System.Drawing.Point)
        Me.horaz.MaxLength = CType(resources.GetObject("horaz.MaxLength"), Integer)
        Me.horaz.Multiline = CType(resources.GetObject("horaz.Multiline"), Boolean)
        Me.horaz.Name = "horaz"
        Me.horaz.PasswordChar = CType(resources.GetObject("horaz.PasswordChar"), Char)
        Me.horaz.RightToLeft = CType(resources.GetObject("horaz.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.horaz.ScrollBars = CType(resources.GetObject("horaz.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.horaz.Size = CType(resources.GetObject("horaz.Size"), System.Drawing.Size)
        Me.horaz.TabIndex = CType(resources.GetObject("horaz.TabIndex"), Integer)
        Me.horaz.Text = resources.GetString("horaz.Text")
        Me.horaz.TextAlign = CType(resources.GetObject("horaz.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.horaz.Visible = CType(resources.GetObject("horaz.Visible"), Boolean)
        Me.horaz.WordWrap = CType(resources.GetObject("horaz.WordWrap"), Boolean)
        '
        'CashRegisterBox
        '
        Me.CashRegisterBox.AccessibleDescription = resources.GetString("caja.AccessibleDescription")
        Me.CashRegisterBox.AccessibleName = resources.GetString("caja.AccessibleName")
        Me.CashRegisterBox.Anchor = CType(resources.GetObject("caja.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CashRegisterBox.AutoSize = CType(resources.GetObject("caja.AutoSize"), Boolean)
        Me.CashRegisterBox.BackgroundImage = CType(resources.GetObject("caja.BackgroundImage"), System.Drawing.Image)
        Me.CashRegisterBox.Dock = CType(resources.GetObject("caja.Dock"), System.Windows.Forms.DockStyle)
        Me.CashRegisterBox.Enabled = CType(resources.GetObject("caja.Enabled"), Boolean)
        Me.CashRegisterBox.Font = CType(resources.GetObject("caja.Font"), System.Drawing.Font)
        Me.CashRegisterBox.ImeMode = CType(resources.GetObject("caja.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CashRegisterBox.Location = CType(resources.GetObject("caja.Location"), System.Drawing.Point)
        Me.CashRegisterBox.MaxLength = CType(resources.GetObject("caja.MaxLength"), Integer)
        Me.CashRegisterBox.Multiline = CType(resources.GetObject("caja.Multiline"), Boolean)
        Me.CashRegisterBox.Name = "caja"
        Me.CashRegisterBox.PasswordChar = CType(resources.GetObject("caja.PasswordChar"), Char)
        Me.CashRegisterBox.RightToLeft = CType(resources.GetObject("caja.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CashRegisterBox.ScrollBars = CType(resources.GetObject("caja.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.CashRegisterBox.Size = CType(resources.GetObject("caja.Size"), System.Drawing.Size)
        Me.CashRegisterBox.TabIndex = CType(resources.GetObject("caja.TabIndex"), Integer)
        Me.CashRegisterBox.Text = resources.GetString("caja.Text")
        Me.CashRegisterBox.TextAlign = CType(resources.GetObject("caja.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.CashRegisterBox.Visible = CType(resources.GetObject("caja.Visible"), Boolean)
        Me.CashRegisterBox.WordWrap = CType(resources.GetObject("caja.WordWrap"), Boolean)
        '
        'tienda
        '
        Me.tienda.AccessibleDescription = resources.GetString("tienda.AccessibleDescription")
        Me.tienda.AccessibleName = resources.GetString("tienda.AccessibleName")
        Me.tienda.Anchor = CType(resources.GetObject("tienda.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tienda.AutoSize = CType(resources.GetObject("tienda.AutoSize"), Boolean)
        Me.tienda.BackgroundImage = CType(resources.GetObject("tienda.BackgroundImage"), System.Drawing.Image)
        Me.tienda.Dock = CType(resources.GetObject("tienda.Dock"), System.Windows.Forms.DockStyle)
        Me.tienda.Enabled = CType(resources.GetObject("tienda.Enabled"), Boolean)
        Me.tienda.Font = CType(resources.GetObject("tienda.Font"), System.Drawing.Font)
        Me.tienda.ImeMode = CType(resources.GetObject("tienda.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tienda.Location = CType(resources.GetObject("tienda.Location"), System.Drawing.Point)
        Me.tienda.MaxLength = CType(resources.GetObject("tienda.MaxLength"), Integer)
        Me.tienda.Multiline = CType(resources.GetObject("tienda.Multiline"), Boolean)
        Me.tienda.Name = "tienda"
        Me.tienda.PasswordChar = CType(resources.GetObject("tienda.PasswordChar"), Char)
        Me.tienda.RightToLeft = CType(resources.GetObject("tienda.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tienda.ScrollBars = CType(resources.GetObject("tienda.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tienda.Size = CType(resources.GetObject("tienda.Size"), System.Drawing.Size)
        Me.tienda.TabIndex = CType(resources.GetObject("tienda.TabIndex"), Integer)
        Me.tienda.Text = resources.GetString("tienda.Text")
        Me.tienda.TextAlign = CType(resources.GetObject("tienda.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tienda.Visible = CType(resources.GetObject("tienda.Visible"), Boolean)
        Me.tienda.WordWrap = CType(resources.GetObject("tienda.WordWrap"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.ForeColor = System.Drawing.SystemColors.HotTrack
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
        'frmComunicacaoDireta
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmComunicacaoDireta"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me._bitLabels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
