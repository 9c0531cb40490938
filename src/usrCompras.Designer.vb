<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrCompras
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
        Me.pnlFiltros = New System.Windows.Forms.Panel()
        Me.lblZona = New System.Windows.Forms.Label()
        Me.cboZona = New System.Windows.Forms.ComboBox()
        Me.lblAlmacen = New System.Windows.Forms.Label()
        Me.cboAlmacen = New System.Windows.Forms.ComboBox()
        Me.lblProveedor = New System.Windows.Forms.Label()
        Me.txtProveedor = New System.Windows.Forms.TextBox()
        Me.cmdProveedor = New System.Windows.Forms.Button()
        Me.lblDe = New System.Windows.Forms.Label()
        Me.dtpDe = New System.Windows.Forms.DateTimePicker()
        Me.lblA = New System.Windows.Forms.Label()
        Me.dtpA = New System.Windows.Forms.DateTimePicker()
        Me.cmdImprimir = New System.Windows.Forms.Button()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.dgvCompras = New System.Windows.Forms.DataGridView()
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblZona, Me.cboZona, Me.lblAlmacen, Me.cboAlmacen, Me.lblProveedor, Me.txtProveedor, Me.cmdProveedor, Me.lblDe, Me.dtpDe, Me.lblA, Me.dtpA, Me.cmdImprimir, Me.lblTotal})
        Me.pnlFiltros.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(700, 66)
        '
        'lblZona
        '
        Me.lblZona.Location = New System.Drawing.Point(10, 10)
        Me.lblZona.Name = "lblZona"
        Me.lblZona.Size = New System.Drawing.Size(55, 20)
        Me.lblZona.Text = "Zona"
        '
        'cboZona
        '
        Me.cboZona.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZona.Location = New System.Drawing.Point(65, 7)
        Me.cboZona.Name = "cboZona"
        Me.cboZona.Size = New System.Drawing.Size(150, 21)
        Me.cboZona.TabIndex = 0
        '
        'lblAlmacen
        '
        Me.lblAlmacen.Location = New System.Drawing.Point(225, 10)
        Me.lblAlmacen.Name = "lblAlmacen"
        Me.lblAlmacen.Size = New System.Drawing.Size(55, 20)
        Me.lblAlmacen.Text = "Almacen"
        '
        'cboAlmacen
        '
        Me.cboAlmacen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAlmacen.Location = New System.Drawing.Point(280, 7)
        Me.cboAlmacen.Name = "cboAlmacen"
        Me.cboAlmacen.Size = New System.Drawing.Size(200, 21)
        Me.cboAlmacen.TabIndex = 1
        '
        'lblProveedor
        '
        Me.lblProveedor.Location = New System.Drawing.Point(490, 10)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(60, 20)
        Me.lblProveedor.Text = "Proveedor"
        '
        'txtProveedor
        '
        Me.txtProveedor.Location = New System.Drawing.Point(550, 7)
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Size = New System.Drawing.Size(60, 20)
        Me.txtProveedor.TabIndex = 2
        '
        'cmdProveedor
        '
        Me.cmdProveedor.Location = New System.Drawing.Point(615, 5)
        Me.cmdProveedor.Name = "cmdProveedor"
        Me.cmdProveedor.Size = New System.Drawing.Size(30, 25)
        Me.cmdProveedor.TabIndex = 3
        Me.cmdProveedor.Text = "..."
        '
        'lblDe
        '
        Me.lblDe.Location = New System.Drawing.Point(10, 40)
        Me.lblDe.Name = "lblDe"
        Me.lblDe.Size = New System.Drawing.Size(55, 20)
        Me.lblDe.Text = "De"
        '
        'dtpDe
        '
        Me.dtpDe.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDe.Location = New System.Drawing.Point(65, 37)
        Me.dtpDe.Name = "dtpDe"
        Me.dtpDe.Size = New System.Drawing.Size(95, 20)
        Me.dtpDe.TabIndex = 4
        '
        'lblA
        '
        Me.lblA.Location = New System.Drawing.Point(170, 40)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(15, 20)
        Me.lblA.Text = "A"
        '
        'dtpA
        '
        Me.dtpA.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpA.Location = New System.Drawing.Point(185, 37)
        Me.dtpA.Name = "dtpA"
        Me.dtpA.Size = New System.Drawing.Size(95, 20)
        Me.dtpA.TabIndex = 5
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Location = New System.Drawing.Point(290, 35)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(110, 25)
        Me.cmdImprimir.TabIndex = 6
        Me.cmdImprimir.Text = "Imprimir"
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(490, 40)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(160, 20)
        '
        'dgvCompras
        '
        Me.dgvCompras.AllowUserToAddRows = False
        Me.dgvCompras.AllowUserToDeleteRows = False
        Me.dgvCompras.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCompras.MultiSelect = False
        Me.dgvCompras.Name = "dgvCompras"
        Me.dgvCompras.ReadOnly = True
        Me.dgvCompras.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCompras.TabIndex = 7
        '
        'usrCompras
        '
        Me.Controls.Add(Me.dgvCompras)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Name = "usrCompras"
        Me.Size = New System.Drawing.Size(700, 500)

    End Sub
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents lblZona As System.Windows.Forms.Label
    Friend WithEvents cboZona As System.Windows.Forms.ComboBox
    Friend WithEvents lblAlmacen As System.Windows.Forms.Label
    Friend WithEvents cboAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents lblProveedor As System.Windows.Forms.Label
    Friend WithEvents txtProveedor As System.Windows.Forms.TextBox
    Friend WithEvents cmdProveedor As System.Windows.Forms.Button
    Friend WithEvents lblDe As System.Windows.Forms.Label
    Friend WithEvents dtpDe As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents dtpA As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdImprimir As System.Windows.Forms.Button
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents dgvCompras As System.Windows.Forms.DataGridView
End Class
