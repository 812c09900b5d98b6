' Declares the designer-side part of a DevExpress form. The constructor builds every control
' through InitializeComponent, and Dispose releases the designer's component container. The fields
' hold the bar manager and toolbars, the lookup, check box, date and radio-group editors, and a
' background worker paired with a marquee progress bar. The class also keeps private working data:
' a DataTable, two date bounds, a filter string, an error message and two DataSets.
Imports TelviZo.BusinessLogic
Imports TelviZo.BusinessEntities
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPivotGrid


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Rpt_Cheques_Edit
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field stays Nothing
    ''' until it creates and wires the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not on the finalizer path. The
        ' container can be Nothing when the designer needed no components, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's own window resources are freed whether
        ' or not components existed.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; assigning a new instance to a field
    ''' moves its handlers to that instance.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents lbReferencia As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemMarqueeProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar
    Friend WithEvents cmdSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnImprimir As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbProyecto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MarqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so controls such as the progress bar should only be
    ''' touched from ProgressChanged or RunWorkerCompleted.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbProyectoOpcional As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbBancoCuenta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chEmitido As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chCobrado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chEntregado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chFirmado As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rg As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFechaFin As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deFechaInicio As DevExpress.XtraEditors.DateEdit

    ''' <summary>
    ''' A class-level Dim is Private. Field initializers run before the constructor body, so this
    ''' table and both DataSets exist before InitializeComponent.
    ''' </summary>
    Dim TB_Banco_Cuenta As New DataTable
    ''' <summary>
    ''' Both date bounds hold DateTime.MinValue until assigned.
    ''' </summary>
    Private fechaIni As DateTime
    Private fechaFin As DateTime
    ''' <summary>
    ''' Filtro and Msje_Error are Nothing until assigned.
    ''' </summary>
    Private Filtro As String
    Private Msje_Error As String
    ''' <summary>
    ''' DS and DS_R start with no tables.
    ''' </summary>
    Private DS As New DataSet
    Private DS_R As New DataSet

End Class
