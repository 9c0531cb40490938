<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrNuevoCanje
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
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.lblZona = New System.Windows.Forms.Label()
        Me.cboZona = New System.Windows.Forms.ComboBox()
        Me.lblAlmacen = New System.Windows.Forms.Label()
        Me.cboAlmacen = New System.Windows.Forms.ComboBox()
        Me.lblProducto = New System.Windows.Forms.Label()
        Me.cboProducto = New System.Windows.Forms.ComboBox()
        Me.lblTipoCanje = New System.Windows.Forms.Label()
        Me.cboTipoCanje = New System.Windows.Forms.ComboBox()
        Me.lblCantidad = New System.Windows.Forms.Label()
        Me.nudCantidad = New System.Windows.Forms.NumericUpDown()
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
        Me.txtTarjeta.Location = New System.Drawing.Point(100, 15)
        Me.txtTarjeta.Name = "txtTarjeta"
        Me.txtTarjeta.Size = New System.Drawing.Size(150, 21)
        Me.txtTarjeta.TabIndex = 0
        '
        'lblCliente
        '
        Me.lblCliente.Location = New System.Drawing.Point(260, 18)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(400, 20)
        '
        'lblZona
        '
        Me.lblZona.Location = New System.Drawing.Point(15, 48)
        Me.lblZona.Name = "lblZona"
        Me.lblZona.Size = New System.Drawing.Size(80, 20)
        Me.lblZona.Text = "Zona"
        '
        'cboZona
        '
        Me.cboZona.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZona.Location = New System.Drawing.Point(100, 45)
        Me.cboZona.Name = "cboZona"
        Me.cboZona.Size = New System.Drawing.Size(200, 21)
        Me.cboZona.TabIndex = 1
        '
        'lblAlmacen
        '
        Me.lblAlmacen.Location = New System.Drawing.Point(15, 78)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(80, 20)
        Me.lblAlmacen.Text = "Almacen"
        '
        'cboAlmacen
        '
        Me.cboAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAlmacen.Location = New System.Drawing.Point(100, 75)
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Size = New System.Drawing.Size(200, 21)
        Me.cboAlmacen.TabIndex = 2
        '
        'lblProducto
        '
        Me.lblProducto.Location = New System.Drawing.Point(15, 108)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(80, 20)
        Me.lblProducto.Text = "Producto"
        '
        'cboProducto
        '
        Me.cboProducto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProducto.Location = New System.Drawing.Point(100, 105)
        Me.cboProducto.Name = "cboProducto"
        Me.cboProducto.Size = New System.Drawing.Size(250, 21)
        Me.cboProducto.TabIndex = 3
        '
        'lblTipoCanje
        '
        Me.lblTipoCanje.Location = New System.Drawing.Point(15, 138)
        Me.lblTipoCanje.Name = "lblTipoCanje"
        Me.lblTipoCanje.Size = New System.Drawing.Size(80, 20)
        Me.lblTipoCanje.Text = "Canje"
        '
        'cboTipoCanje
        '
        Me.cboTipoCanje.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoCanje.Location = New System.Drawing.Point(100, 135)
        Me.cboTipoCanje.Name = "cboTipoCanje"
        Me.cboTipoCanje.Size = New System.Drawing.Size(200, 21)
        Me.cboTipoCanje.TabIndex = 4
        '
        'lblCantidad
        '
        Me.lblCantidad.Location = New System.Drawing.Point(15, 168)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(80, 20)
        Me.lblCantidad.Text = "Cantidad"
        '
        'nudCantidad
        '
        Me.nudCantidad.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCantidad.Location = New System.Drawing.Point(100, 165)
        Me.nudCantidad.Name = "nudCantidad"
        Me.nudCantidad.Size = New System.Drawing.Size(70, 21)
        Me.nudCantidad.TabIndex = 5
        '
        'usrNuevoCanje
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTarjeta, Me.txtTarjeta, Me.lblCliente, Me.lblZona, Me.cboZona, Me.lblAlmacen, Me.cboAlmacen, Me.lblProducto, Me.cboProducto, Me.lblTipoCanje, Me.cboTipoCanje, Me.lblCantidad, Me.nudCantidad})
        Me.Name = "usrNuevoCanje"
        Me.Size = New System.Drawing.Size(700, 500)

    End Sub
    Friend WithEvents lblTarjeta As System.Windows.Forms.Label
    Friend WithEvents txtTarjeta As System.Windows.Forms.TextBox
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents lblZona As System.Windows.Forms.Label
    Friend WithEvents cboZona As System.Windows.Forms.ComboBox
    Friend WithEvents lblAlmacen As System.Windows.Forms.Label
    Friend WithEvents cboAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents cboProducto As System.Windows.Forms.ComboBox
    Friend WithEvents lblTipoCanje As System.Windows.Forms.Label
    Friend WithEvents cboTipoCanje As System.Windows.Forms.ComboBox
    Friend WithEvents lblCantidad As System.Windows.Forms.Label
    Friend WithEvents nudCantidad As System.Windows.Forms.NumericUpDown
End Class
