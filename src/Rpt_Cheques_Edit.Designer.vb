Partial Public Class Rpt_Cheques_Edit

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnImprimir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.btnSalir = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.lbReferencia = New DevExpress.XtraBars.BarStaticItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMarqueeProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DigitalBackgroundLayerComponent1 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbBancoCuenta = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.lbProyecto = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.lbProyectoOpcional = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.chEmitido = New DevExpress.XtraEditors.CheckEdit()
        Me.chFirmado = New DevExpress.XtraEditors.CheckEdit()
        Me.chEntregado = New DevExpress.XtraEditors.CheckEdit()
        Me.chCobrado = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.rg = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaInicio = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.deFechaFin = New DevExpress.XtraEditors.DateEdit()
        Me.MarqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.btnMin = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSalir = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cbBancoCuenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.barDockControlTop.SuspendLayout()
        Me.barDockControlBottom.SuspendLayout()
        Me.GroupControl10.SuspendLayout()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar3})
        Me.BarManager1.Controller = Me.BarAndDockingController1
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRichTextEdit1, Me.RepositoryItemMarqueeProgressBar1})
        '
        'Bar1
        '
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnImprimir, Me.btnSalir})
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Text = "Herramientas"
        '
        'btnImprimir
        '
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Text = "Imprimir"
        '
        'btnSalir
        '
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Text = "Salir"
        '
        'Bar3
        '
        Me.Bar3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Bar3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Bar3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lbReferencia})
        Me.Bar3.Name = "Bar3"
        Me.Bar3.Text = "Barra de estado"
        '
        'lbReferencia
        '
        Me.lbReferencia.Name = "lbReferencia"
        Me.lbReferencia.Text = "Seleccione los filtros y pulse Imprimir"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Controls.Add(Me.Bar1)
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Name = "barDockControlTop"
        Me.barDockControlTop.Size = New System.Drawing.Size(480, 44)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Controls.Add(Me.Bar3)
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 338)
        Me.barDockControlBottom.Name = "barDockControlBottom"
        Me.barDockControlBottom.Size = New System.Drawing.Size(480, 26)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 44)
        Me.barDockControlLeft.Name = "barDockControlLeft"
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 294)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(480, 44)
        Me.barDockControlRight.Name = "barDockControlRight"
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 294)
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Location = New System.Drawing.Point(12, 50)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(300, 20)
        Me.LabelControl41.TabIndex = 0
        Me.LabelControl41.Text = "Reporte de Cheques"
        '
        'LabelControl42
        '
        Me.LabelControl42.Location = New System.Drawing.Point(12, 73)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(456, 14)
        Me.LabelControl42.TabIndex = 1
        Me.LabelControl42.Text = "Filtre los cheques por cuenta bancaria, por estado o por fechas, y pulse Imprimir."
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.LabelControl1)
        Me.GroupControl10.Controls.Add(Me.cbBancoCuenta)
        Me.GroupControl10.Controls.Add(Me.LabelControl43)
        Me.GroupControl10.Controls.Add(Me.LabelControl44)
        Me.GroupControl10.Controls.Add(Me.lbProyecto)
        Me.GroupControl10.Controls.Add(Me.TextEdit1)
        Me.GroupControl10.Controls.Add(Me.TextEdit2)
        Me.GroupControl10.Controls.Add(Me.lbProyectoOpcional)
        Me.GroupControl10.Location = New System.Drawing.Point(12, 92)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(456, 104)
        Me.GroupControl10.TabIndex = 2
        Me.GroupControl10.Text = "Cuenta y proyecto"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 29)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Banco / Cuenta :"
        '
        'cbBancoCuenta
        '
        Me.cbBancoCuenta.Location = New System.Drawing.Point(110, 25)
        Me.cbBancoCuenta.Name = "cbBancoCuenta"
        Me.cbBancoCuenta.Properties.DisplayMember = "descripcion"
        Me.cbBancoCuenta.Properties.ValueMember = "indice"
        Me.cbBancoCuenta.Size = New System.Drawing.Size(334, 21)
        Me.cbBancoCuenta.TabIndex = 1
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(110, 53)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(80, 14)
        Me.LabelControl43.TabIndex = 2
        Me.LabelControl43.Text = "Código"
        '
        'LabelControl44
        '
        Me.LabelControl44.Location = New System.Drawing.Point(196, 53)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(170, 14)
        Me.LabelControl44.TabIndex = 3
        Me.LabelControl44.Text = "Descripción"
        '
        'lbProyecto
        '
        Me.lbProyecto.Location = New System.Drawing.Point(10, 73)
        Me.lbProyecto.Name = "lbProyecto"
        Me.lbProyecto.Size = New System.Drawing.Size(96, 14)
        Me.lbProyecto.TabIndex = 4
        Me.lbProyecto.Text = "Proyecto :"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(110, 69)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(80, 20)
        Me.TextEdit1.TabIndex = 5
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(196, 69)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Size = New System.Drawing.Size(170, 20)
        Me.TextEdit2.TabIndex = 6
        '
        'lbProyectoOpcional
        '
        Me.lbProyectoOpcional.Location = New System.Drawing.Point(372, 73)
        Me.lbProyectoOpcional.Name = "lbProyectoOpcional"
        Me.lbProyectoOpcional.Size = New System.Drawing.Size(72, 14)
        Me.lbProyectoOpcional.TabIndex = 7
        Me.lbProyectoOpcional.Text = "(Opcional)"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Controls.Add(Me.XtraTabPage1)
        Me.XtraTabControl1.Controls.Add(Me.XtraTabPage2)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 202)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedIndex = 0
        Me.XtraTabControl1.Size = New System.Drawing.Size(456, 96)
        Me.XtraTabControl1.TabIndex = 3
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.chEmitido)
        Me.XtraTabPage1.Controls.Add(Me.chFirmado)
        Me.XtraTabPage1.Controls.Add(Me.chEntregado)
        Me.XtraTabPage1.Controls.Add(Me.chCobrado)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(448, 70)
        Me.XtraTabPage1.Text = "Por estado"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(8, 6)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(200, 14)
        Me.LabelControl12.TabIndex = 0
        Me.LabelControl12.Text = "Estado del cheque :"
        '
        'chEmitido
        '
        Me.chEmitido.Location = New System.Drawing.Point(8, 24)
        Me.chEmitido.Name = "chEmitido"
        Me.chEmitido.Size = New System.Drawing.Size(100, 19)
        Me.chEmitido.TabIndex = 1
        Me.chEmitido.Text = "Emitido"
        '
        'chFirmado
        '
        Me.chFirmado.Location = New System.Drawing.Point(116, 24)
        Me.chFirmado.Name = "chFirmado"
        Me.chFirmado.Size = New System.Drawing.Size(100, 19)
        Me.chFirmado.TabIndex = 2
        Me.chFirmado.Text = "Firmado"
        '
        'chEntregado
        '
        Me.chEntregado.Location = New System.Drawing.Point(224, 24)
        Me.chEntregado.Name = "chEntregado"
        Me.chEntregado.Size = New System.Drawing.Size(100, 19)
        Me.chEntregado.TabIndex = 3
        Me.chEntregado.Text = "Entregado"
        '
        'chCobrado
        '
        Me.chCobrado.Location = New System.Drawing.Point(332, 24)
        Me.chCobrado.Name = "chCobrado"
        Me.chCobrado.Size = New System.Drawing.Size(100, 19)
        Me.chCobrado.TabIndex = 4
        Me.chCobrado.Text = "Cobrado"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(8, 48)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(430, 14)
        Me.LabelControl13.TabIndex = 5
        Me.LabelControl13.Text = "Sin ninguna marca se listan los cheques de todos los estados."
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage2.Controls.Add(Me.rg)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage2.Controls.Add(Me.deFechaInicio)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage2.Controls.Add(Me.deFechaFin)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(448, 70)
        Me.XtraTabPage2.Text = "Por fechas"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(8, 11)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(96, 14)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Fecha del estado :"
        '
        'rg
        '
        Me.rg.EditValue = "04"
        Me.rg.Location = New System.Drawing.Point(106, 4)
        Me.rg.Name = "rg"
        Me.rg.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("04", "Emitido"), New DevExpress.XtraEditors.Controls.RadioGroupItem("27", "Firmado"), New DevExpress.XtraEditors.Controls.RadioGroupItem("23", "Entregado"), New DevExpress.XtraEditors.Controls.RadioGroupItem("28", "Cobrado")})
        Me.rg.Size = New System.Drawing.Size(336, 28)
        Me.rg.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(8, 43)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Desde :"
        '
        'deFechaInicio
        '
        Me.deFechaInicio.Location = New System.Drawing.Point(56, 39)
        Me.deFechaInicio.Name = "deFechaInicio"
        Me.deFechaInicio.Size = New System.Drawing.Size(120, 20)
        Me.deFechaInicio.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(200, 43)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Hasta :"
        '
        'deFechaFin
        '
        Me.deFechaFin.Location = New System.Drawing.Point(248, 39)
        Me.deFechaFin.Name = "deFechaFin"
        Me.deFechaFin.Size = New System.Drawing.Size(120, 20)
        Me.deFechaFin.TabIndex = 5
        '
        'MarqueeProgressBarControl1
        '
        Me.MarqueeProgressBarControl1.Location = New System.Drawing.Point(12, 307)
        Me.MarqueeProgressBarControl1.Name = "MarqueeProgressBarControl1"
        Me.MarqueeProgressBarControl1.Size = New System.Drawing.Size(260, 18)
        Me.MarqueeProgressBarControl1.TabIndex = 4
        Me.MarqueeProgressBarControl1.Visible = False
        '
        'btnMin
        '
        Me.btnMin.Location = New System.Drawing.Point(296, 304)
        Me.btnMin.Name = "btnMin"
        Me.btnMin.Size = New System.Drawing.Size(82, 25)
        Me.btnMin.TabIndex = 5
        Me.btnMin.Text = "Minimizar"
        '
        'cmdSalir
        '
        Me.cmdSalir.Location = New System.Drawing.Point(386, 304)
        Me.cmdSalir.Name = "cmdSalir"
        Me.cmdSalir.Size = New System.Drawing.Size(82, 25)
        Me.cmdSalir.TabIndex = 6
        Me.cmdSalir.Text = "Salir"
        '
        'Rpt_Cheques_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 364)
        Me.Controls.Add(Me.LabelControl41)
        Me.Controls.Add(Me.LabelControl42)
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.MarqueeProgressBarControl1)
        Me.Controls.Add(Me.btnMin)
        Me.Controls.Add(Me.cmdSalir)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Rpt_Cheques_Edit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reporte de Cheques"
        CType(Me.cbBancoCuenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.barDockControlTop.ResumeLayout(False)
        Me.barDockControlTop.PerformLayout()
        Me.barDockControlBottom.ResumeLayout(False)
        Me.barDockControlBottom.PerformLayout()
        Me.GroupControl10.ResumeLayout(False)
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
