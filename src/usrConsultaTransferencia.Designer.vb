<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class usrConsultaTransferencia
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
        Me.lblDe = New System.Windows.Forms.Label()
        Me.cboDe = New System.Windows.Forms.ComboBox()
        Me.lblA = New System.Windows.Forms.Label()
        Me.cboA = New System.Windows.Forms.ComboBox()
        Me.lblDesde = New System.Windows.Forms.Label()
        Me.dtpDesde = New System.Windows.Forms.DateTimePicker()
        Me.dtpHasta = New System.Windows.Forms.DateTimePicker()
        Me.lblEstatus = New System.Windows.Forms.Label()
        Me.cboEstatus = New System.Windows.Forms.ComboBox()
        Me.cmdImprimir = New System.Windows.Forms.Button()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.dgvTraspasos = New System.Windows.Forms.DataGridView()
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblZona, Me.cboZona, Me.lblDe, Me.cboDe, Me.lblA, Me.cboA, Me.lblDesde, Me.dtpDesde, Me.dtpHasta, Me.lblEstatus, Me.cboEstatus, Me.cmdImprimir, Me.lblTotal})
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
        'lblDe
        '
        Me.lblDe.Location = New System.Drawing.Point(225, 10)
        Me.lblDe.Name = "lblDe"
        Me.lblDe.Size = New System.Drawing.Size(25, 20)
        Me.lblDe.Text = "De"
        '
        'cboDe
        '
        Me.cboDe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDe.Location = New System.Drawing.Point(250, 7)
        Me.cboDe.Name = "cboDe"
        Me.cboDe.Size = New System.Drawing.Size(190, 21)
        Me.cboDe.TabIndex = 1
        '
        'lblA
        '
        Me.lblA.Location = New System.Drawing.Point(450, 10)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(15, 20)
        Me.lblA.Text = "A"
        '
        'cboA
        '
        Me.cboA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboA.Location = New System.Drawing.Point(465, 7)
        Me.cboA.Name = "cboA"
        Me.cboA.Size = New System.Drawing.Size(190, 21)
        Me.cboA.TabIndex = 2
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
        'lblEstatus
        '
        Me.lblEstatus.Location = New System.Drawing.Point(270, 40)
        Me.lblEstatus.Name = "lblEstatus"
        Me.lblEstatus.Size = New System.Drawing.Size(50, 20)
        Me.lblEstatus.Text = "Estatus"
        '
        'cboEstatus
        '
        Me.cboEstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstatus.Location = New System.Drawing.Point(320, 37)
        Me.cboEstatus.Name = "cboEstatus"
        Me.cboEstatus.Size = New System.Drawing.Size(120, 21)
        Me.cboEstatus.TabIndex = 5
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
        'dgvTraspasos
        '
        Me.dgvTraspasos.AllowUserToAddRows = False
        Me.dgvTraspasos.AllowUserToDeleteRows = False
        Me.dgvTraspasos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTraspasos.MultiSelect = False
        Me.dgvTraspasos.Name = "dgvTraspasos"
        Me.dgvTraspasos.ReadOnly = True
        Me.dgvTraspasos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTraspasos.TabIndex = 7
        '
        'usrConsultaTransferencia
        '
        Me.Controls.Add(Me.dgvTraspasos)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Name = "usrConsultaTransferencia"
        Me.Size = New System.Drawing.Size(700, 500)

    End Sub
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents lblZona As System.Windows.Forms.Label
    Friend WithEvents cboZona As System.Windows.Forms.ComboBox
    Friend WithEvents lblDe As System.Windows.Forms.Label
    Friend WithEvents cboDe As System.Windows.Forms.ComboBox
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents cboA As System.Windows.Forms.ComboBox
    Friend WithEvents lblDesde As System.Windows.Forms.Label
    Friend WithEvents dtpDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblEstatus As System.Windows.Forms.Label
    Friend WithEvents cboEstatus As System.Windows.Forms.ComboBox
    Friend WithEvents cmdImprimir As System.Windows.Forms.Button
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents dgvTraspasos As System.Windows.Forms.DataGridView
End Class
