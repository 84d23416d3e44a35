' Declares the designer-side half of a Windows Forms form: a constructor that runs
' InitializeComponent, a Dispose override, and the control fields the rest of the partial class
' works with. The fields cover Infragistics labels, numeric and text editors, check editors,
' calendar combos, group boxes, a grid combo, and a typed dataset with its binding source and
' table adapter. Being WithEvents, each field rewires any Handles-based handlers in the class
' whenever it is reassigned. A SqlConnection created from the garsazaCS setting is kept as a
' private field for the class's own use.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAdmisionesAddShort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run here before any other code touches the controls, since every
    ''' WithEvents field below is Nothing until something assigns it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing flag is False when the call comes from the finalizer; then managed
            ' objects such as the component container are left alone and only the base class runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base Dispose still runs when components.Dispose throws, so
            ' the form's own handle and resources are released either way.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly read these controls directly, and WithEvents
    ''' lets methods declared with Handles on them receive their events.
    ''' </summary>
    Friend WithEvents lblNumeroRecibo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMonto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtNoRecibo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblFechaExamenAdmision As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNotasPaso2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNotasPaso2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNotasPaso3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblObservacionesPaso3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cPanelPapeleriaRecibida As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents checkInformeConductaColegioAnterior As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkFotografiaReciente As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkSolvenciaColegioAnterior As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkInformeCalificaciones As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkCertificadoMedico As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkCertificadoNac As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkDPIEncargado As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkDPIMadre As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkDPIPadre As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents txtResultadosPruebas As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblResultadosPruebas As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNotasPaso4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblNotasPaso4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cPanelResultados As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtPersonaAtendera As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblPersonaAtendera As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFechaEntrevista As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents checkAceptado As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents txtFechaExamenAdmision As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtFechaPago As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtFechaCertificadoNac As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtFechaHojaSolicitudLlena As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtFechaHojaSolicitudIngreso As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtFechaCuotas As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtFechaEntrevista As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents ListaMedios As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' The typed dataset, the binding source and the table adapter form the data path for the
    ''' ListaMedios grid combo above them.
    ''' </summary>
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents MediosPublicitariosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Medios_PublicitariosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.Medios_PublicitariosTableAdapter
    Friend WithEvents checkHermanos As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents checkCartaAceptacion As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    ''' <summary>
    ''' A class-level Dim is Private, and this initializer runs as each instance is built; creating
    ''' the SqlConnection does not open it.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
End Class
