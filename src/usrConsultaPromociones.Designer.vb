<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrConsultaPromociones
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
        Me.chkMerma = New System.Windows.Forms.CheckBox()
        Me.lblDesde = New System.Windows.Forms.Label()
        Me.dtpDesde = New System.Windows.Forms.DateTimePicker()
        Me.dtpHasta = New System.Windows.Forms.DateTimePicker()
        Me.lblTipo = New System.Windows.Forms.Label()
        Me.cboTipo = New System.Windows.Forms.ComboBox()
        Me.cmdImprimir = New System.Windows.Forms.Button()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.dgvPromociones = New System.Windows.Forms.DataGridView()
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblZona, Me.cboZona, Me.lblAlmacen, Me.cboAlmacen, Me.chkMerma, Me.lblDesde, Me.dtpDesde, Me.dtpHasta, Me.lblTipo, Me.cboTipo, Me.cmdImprimir, Me.lblTotal})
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
        Me.cboAlmacen.Size = New System.Drawing.Size(220, 21)
        Me.cboAlmacen.TabIndex = 1
        '
        'chkMerma
        '
        Me.chkMerma.Location = New System.Drawing.Point(510, 7)
        Me.chkMerma.Name = "chkMerma"
        Me.chkMerma.Size = New System.Drawing.Size(80, 20)
        Me.chkMerma.TabIndex = 2
        Me.chkMerma.Text = "Merma"
        '
        'lblDesde
        '
        Me.lblDesde.Location = New System.Drawing.Point(10, 40)
        Me.lblDesde.Name = "lblDesde"
        Me.lblDesde.Size = New System.Drawing.Size(55, 20)
        Me.lblDesde.Text = "Fechas"
        '
        'dtpDesde
        '
        Me.dtpDesde.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDesde.Location = New System.Drawing.Point(65, 37)
        Me.dtpDesde.Name = "dtpDesde"
        Me.dtpDesde.Size = New System.Drawing.Size(95, 20)
        Me.dtpDesde.TabIndex = 3
        '
        'dtpHasta
        '
        Me.dtpHasta.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpHasta.Location = New System.Drawing.Point(165, 37)
        Me.dtpHasta.Name = "dtpHasta"
        Me.dtpHasta.Size = New System.Drawing.Size(95, 20)
        Me.dtpHasta.TabIndex = 4
        '
        'lblTipo
        '
        Me.lblTipo.Location = New System.Drawing.Point(270, 40)
        Me.lblTipo.Name = "lblTipo"
        Me.lblTipo.Size = New System.Drawing.Size(35, 20)
        Me.lblTipo.Text = "Tipo"
        '
        'cboTipo
        '
        Me.cboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipo.Location = New System.Drawing.Point(305, 37)
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.Size = New System.Drawing.Size(135, 21)
        Me.cboTipo.TabIndex = 5
        '
        'cmdImprimir
        '
        Me.cmdImprimir.Location = New System.Drawing.Point(450, 35)
        Me.cmdImprimir.Name = "cmdImprimir"
        Me.cmdImprimir.Size = New System.Drawing.Size(90, 25)
        Me.cmdImprimir.TabIndex = 6
        Me.cmdImprimir.Text = "Imprimir"
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(550, 40)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(110, 20)
        '
        'dgvPromociones
        '
        Me.dgvPromociones.AllowUserToAddRows = False
        Me.dgvPromociones.AllowUserToDeleteRows = False
        Me.dgvPromociones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPromociones.MultiSelect = False
        Me.dgvPromociones.Name = "dgvPromociones"
        Me.dgvPromociones.ReadOnly = True
        Me.dgvPromociones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPromociones.TabIndex = 7
        '
        'usrConsultaPromociones
        '
        Me.Controls.Add(Me.dgvPromociones)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Name = "usrConsultaPromociones"
        Me.Size = New System.Drawing.Size(700, 500)

    End Sub
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents lblZona As System.Windows.Forms.Label
    Friend WithEvents cboZona As System.Windows.Forms.ComboBox
    Friend WithEvents lblAlmacen As System.Windows.Forms.Label
    Friend WithEvents cboAlmacen As System.Windows.Forms.ComboBox
    Friend WithEvents chkMerma As System.Windows.Forms.CheckBox
    Friend WithEvents lblDesde As System.Windows.Forms.Label
    Friend WithEvents dtpDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTipo As System.Windows.Forms.Label
    Friend WithEvents cboTipo As System.Windows.Forms.ComboBox
    Friend WithEvents cmdImprimir As System.Windows.Forms.Button
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents dgvPromociones As System.Windows.Forms.DataGridView
End Class
