Partial Class Logo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AxLogo As AxLogo_UpdateLib.AxLogo_Update
    ' NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    ' Puede modificarse utilizando el Diseñador de Windows Forms. 
    ' No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Logo))
        Me.AxLogo = New AxLogo_UpdateLib.AxLogo_Update()
        CType(Me.AxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxLogo
        '
        Me.AxLogo.AccessibleDescription = resources.GetString("AxLogo.AccessibleDescription")
        Me.AxLogo.AccessibleName = resources.GetString("AxLogo.AccessibleName")
        Me.AxLogo.Anchor = CType(resources.GetObject("AxLogo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AxLogo.BackgroundImage = CType(resources.GetObject("AxLogo.BackgroundImage"), System.Drawing.Image)
        Me.AxLogo.Dock = CType(resources.GetObject("AxLogo.Dock"), System.Windows.Forms.DockStyle)
        Me.AxLogo.Enabled = CType(resources.GetObject("AxLogo.Enabled"), Boolean)
        Me.AxLogo.Font = CType(resources.GetObject("AxLogo.Font"), System.Drawing.Font)
        Me.AxLogo.ImeMode = CType(resources.GetObject("AxLogo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AxLogo.Location = CType(resources.GetObject("AxLogo.Location"), System.Drawing.Point)
        Me.AxLogo.Name = "AxLogo"
        Me.AxLogo.OcxState = CType(resources.GetObject("AxLogo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxLogo.RightToLeft = CType(resources.GetObject("AxLogo.RightToLeft"), Boolean)
        Me.AxLogo.Size = CType(resources.GetObject("AxLogo.Size"), System.Drawing.Size)
        Me.AxLogo.TabIndex = CType(resources.GetObject("AxLogo.TabIndex"), Integer)
        Me.AxLogo.Text = resources.GetString("AxLogo.Text")
        Me.AxLogo.Visible = CType(resources.GetObject("AxLogo.Visible"), Boolean)
        '
        'Logo
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.AxLogo)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "Logo"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.AxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
