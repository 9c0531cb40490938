<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrEditaCliente
    Inherits System.Windows.Forms.UserControl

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
        Me.lblTarjeta = New System.Windows.Forms.Label()
        Me.txtTarjeta = New System.Windows.Forms.TextBox()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.lblRFC = New System.Windows.Forms.Label()
        Me.txtRFC = New System.Windows.Forms.TextBox()
        Me.lblCalle = New System.Windows.Forms.Label()
        Me.txtCalle = New System.Windows.Forms.TextBox()
        Me.lblColonia = New System.Windows.Forms.Label()
        Me.txtColonia = New System.Windows.Forms.TextBox()
        Me.lblEstado = New System.Windows.Forms.Label()
        Me.cboEstado = New System.Windows.Forms.ComboBox()
        Me.lblCiudad = New System.Windows.Forms.Label()
        Me.cboCiudad = New System.Windows.Forms.ComboBox()
        Me.lblCodigoPostal = New System.Windows.Forms.Label()
        Me.txtCodigoPostal = New System.Windows.Forms.TextBox()
        Me.lblTelefono1 = New System.Windows.Forms.Label()
        Me.txtTelefono1 = New System.Windows.Forms.TextBox()
        Me.lblTelefono2 = New System.Windows.Forms.Label()
        Me.txtTelefono2 = New System.Windows.Forms.TextBox()
        Me.lblCorreo = New System.Windows.Forms.Label()
        Me.txtCorreo = New System.Windows.Forms.TextBox()
        Me.chkActiva = New System.Windows.Forms.CheckBox()
        Me.chkEnviaCorreo = New System.Windows.Forms.CheckBox()
        '
        'lblTarjeta
        '
        Me.lblTarjeta.Location = New System.Drawing.Point(15, 18)
        Me.lblTarjeta.Name = "lblTarjeta"
        Me.lblTarjeta.Size = New System.Drawing.Size(80, 20)
        Me.lblTarjeta.Text = "Tarjeta"
        '
        'txtTarjeta
        '
        Me.txtTarjeta.ReadOnly = True
        Me.txtTarjeta.Location = New System.Drawing.Point(100, 15)
        Me.txtTarjeta.Name = "txtTarjeta"
        Me.txtTarjeta.Size = New System.Drawing.Size(120, 21)
        Me.txtTarjeta.TabIndex = 0
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(15, 46)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(80, 20)
        Me.lblNombre.Text = "Nombre"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(100, 43)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(350, 21)
        Me.txtNombre.TabIndex = 1
        '
        'lblRFC
        '
        Me.lblRFC.Location = New System.Drawing.Point(15, 74)
        Me.lblRFC.Name = "lblRFC"
        Me.lblRFC.Size = New System.Drawing.Size(80, 20)
        Me.lblRFC.Text = "RFC"
        '
        'txtRFC
        '
        Me.txtRFC.Location = New System.Drawing.Point(100, 71)
        Me.txtRFC.Name = "txtRFC"
        Me.txtRFC.Size = New System.Drawing.Size(150, 21)
        Me.txtRFC.TabIndex = 2
        '
        'lblCalle
        '
        Me.lblCalle.Location = New System.Drawing.Point(15, 102)
        Me.lblCalle.Name = "lblCalle"
        Me.lblCalle.Size = New System.Drawing.Size(80, 20)
        Me.lblCalle.Text = "Calle"
        '
        'txtCalle
        '
        Me.txtCalle.Location = New System.Drawing.Point(100, 99)
        Me.txtCalle.Name = "txtCalle"
        Me.txtCalle.Size = New System.Drawing.Size(350, 21)
        Me.txtCalle.TabIndex = 3
        '
        'lblColonia
        '
        Me.lblColonia.Location = New System.Drawing.Point(15, 130)
        Me.lblColonia.Name = "lblColonia"
        Me.lblColonia.Size = New System.Drawing.Size(80, 20)
        Me.lblColonia.Text = "Colonia"
        '
        'txtColonia
        '
        Me.txtColonia.Location = New System.Drawing.Point(100, 127)
        Me.txtColonia.Name = "txtColonia"
        Me.txtColonia.Size = New System.Drawing.Size(250, 21)
        Me.txtColonia.TabIndex = 4
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(15, 158)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(80, 20)
        Me.lblEstado.Text = "Estado"
        '
        'cboEstado
        '
        Me.cboEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstado.Location = New System.Drawing.Point(100, 155)
        Me.cboEstado.Name = "cboEstado"
        Me.cboEstado.Size = New System.Drawing.Size(200, 21)
        Me.cboEstado.TabIndex = 5
        '
        'lblCiudad
        '
        Me.lblCiudad.Location = New System.Drawing.Point(15, 186)
        Me.lblCiudad.Name = "lblCiudad"
        Me.lblCiudad.Size = New System.Drawing.Size(80, 20)
        Me.lblCiudad.Text = "Ciudad"
        '
        'cboCiudad
        '
        Me.cboCiudad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCiudad.Location = New System.Drawing.Point(100, 183)
        Me.cboCiudad.Name = "cboCiudad"
        Me.cboCiudad.Size = New System.Drawing.Size(200, 21)
        Me.cboCiudad.TabIndex = 6
        '
        'lblCodigoPostal
        '
        Me.lblCodigoPostal.Location = New System.Drawing.Point(15, 214)
        Me.lblCodigoPostal.Name = "lblCodigoPostal"
        Me.lblCodigoPostal.Size = New System.Drawing.Size(80, 20)
        Me.lblCodigoPostal.Text = "C.P."
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Location = New System.Drawing.Point(100, 211)
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(80, 21)
        Me.txtCodigoPostal.TabIndex = 7
        '
        'lblTelefono1
        '
        Me.lblTelefono1.Location = New System.Drawing.Point(15, 242)
        Me.lblTelefono1.Name = "lblTelefono1"
        Me.lblTelefono1.Size = New System.Drawing.Size(80, 20)
        Me.lblTelefono1.Text = "Telefono 1"
        '
        'txtTelefono1
        '
        Me.txtTelefono1.Location = New System.Drawing.Point(100, 239)
        Me.txtTelefono1.Name = "txtTelefono1"
        Me.txtTelefono1.Size = New System.Drawing.Size(150, 21)
        Me.txtTelefono1.TabIndex = 8
        '
        'lblTelefono2
        '
        Me.lblTelefono2.Location = New System.Drawing.Point(15, 270)
        Me.lblTelefono2.Name = "lblTelefono2"
        Me.lblTelefono2.Size = New System.Drawing.Size(80, 20)
        Me.lblTelefono2.Text = "Telefono 2"
        '
        'txtTelefono2
        '
        Me.txtTelefono2.Location = New System.Drawing.Point(100, 267)
        Me.txtTelefono2.Name = "txtTelefono2"
        Me.txtTelefono2.Size = New System.Drawing.Size(150, 21)
        Me.txtTelefono2.TabIndex = 9
        '
        'lblCorreo
        '
        Me.lblCorreo.Location = New System.Drawing.Point(15, 298)
        Me.lblCorreo.Name = "lblCorreo"
        Me.lblCorreo.Size = New System.Drawing.Size(80, 20)
        Me.lblCorreo.Text = "Correo"
        '
        'txtCorreo
        '
        Me.txtCorreo.Location = New System.Drawing.Point(100, 295)
        Me.txtCorreo.Name = "txtCorreo"
        Me.txtCorreo.Size = New System.Drawing.Size(250, 21)
        Me.txtCorreo.TabIndex = 10
        '
        'chkActiva
        '
        Me.chkActiva.Location = New System.Drawing.Point(100, 323)
        Me.chkActiva.Name = "chkActiva"
        Me.chkActiva.Size = New System.Drawing.Size(150, 20)
        Me.chkActiva.TabIndex = 11
        Me.chkActiva.Text = "Activa"
        '
        'chkEnviaCorreo
        '
        Me.chkEnviaCorreo.Location = New System.Drawing.Point(100, 351)
        Me.chkEnviaCorreo.Name = "chkEnviaCorreo"
        Me.chkEnviaCorreo.Size = New System.Drawing.Size(150, 20)
        Me.chkEnviaCorreo.TabIndex = 12
        Me.chkEnviaCorreo.Text = "Envia correo"
        '
        'usrEditaCliente
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTarjeta, Me.txtTarjeta, Me.lblNombre, Me.txtNombre, Me.lblRFC, Me.txtRFC, Me.lblCalle, Me.txtCalle, Me.lblColonia, Me.txtColonia, Me.lblEstado, Me.cboEstado, Me.lblCiudad, Me.cboCiudad, Me.lblCodigoPostal, Me.txtCodigoPostal, Me.lblTelefono1, Me.txtTelefono1, Me.lblTelefono2, Me.txtTelefono2, Me.lblCorreo, Me.txtCorreo, Me.chkActiva, Me.chkEnviaCorreo})
        Me.Name = "usrEditaCliente"
        Me.Size = New System.Drawing.Size(700, 500)

    End Sub
    Friend WithEvents lblTarjeta As System.Windows.Forms.Label
    Friend WithEvents txtTarjeta As System.Windows.Forms.TextBox
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents lblRFC As System.Windows.Forms.Label
    Friend WithEvents txtRFC As System.Windows.Forms.TextBox
    Friend WithEvents lblCalle As System.Windows.Forms.Label
    Friend WithEvents txtCalle As System.Windows.Forms.TextBox
    Friend WithEvents lblColonia As System.Windows.Forms.Label
    Friend WithEvents txtColonia As System.Windows.Forms.TextBox
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents cboEstado As System.Windows.Forms.ComboBox
    Friend WithEvents lblCiudad As System.Windows.Forms.Label
    Friend WithEvents cboCiudad As System.Windows.Forms.ComboBox
    Friend WithEvents lblCodigoPostal As System.Windows.Forms.Label
    Friend WithEvents txtCodigoPostal As System.Windows.Forms.TextBox
    Friend WithEvents lblTelefono1 As System.Windows.Forms.Label
    Friend WithEvents txtTelefono1 As System.Windows.Forms.TextBox
    Friend WithEvents lblTelefono2 As System.Windows.Forms.Label
    Friend WithEvents txtTelefono2 As System.Windows.Forms.TextBox
    Friend WithEvents lblCorreo As System.Windows.Forms.Label
    Friend WithEvents txtCorreo As System.Windows.Forms.TextBox
    Friend WithEvents chkActiva As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnviaCorreo As System.Windows.Forms.CheckBox
End Class
