' Declares the controls and shared state for a Windows Forms form: combo editors, text editors,
' labels and one check editor for three groups of fields suffixed Encargado, Madre and Padre, plus
' a SQL connection. The constructor runs InitializeComponent first, and Dispose releases the
' designer component container before the base form.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFamilasAddShort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent assigns them, so it
    ''' must run before any other code touches the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form still disposes its handle and child controls
        ' even if disposing the container throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched. The Nothing check covers a form whose container was
            ' never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each group has a field for civil status and profession, and text editors with labels for
    ''' home phone, company address and DPI.
    ''' </summary>
    Friend WithEvents ListaEstadosCivilesEncargado As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ListaProfesionesEncargado As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ListaEstadosCivilesMadre As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ListaProfesionesMadre As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txtTelefonoCasaEncargado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTelefonoCasaEncargado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmpresaDireccionEncargado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmpresaDireccionEncargado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmpresaDireccionMadre As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmpresaDireccionMadre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTelefonoCasaMadre As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTelefonoCasaMadre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTelefonoCasaPadre As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblTelefonoCasaPadre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmpresaDireccionPadre As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmpresaDireccionPadre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDPIEncargado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDPIEncargado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDPIMadre As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDPIMadre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDPIPadre As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblDPIPadre As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents checkNoMostrarNotas As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    ''' <summary>
    ''' The connection is built from the garsazaCS setting when the form is constructed, but
    ''' creating a SqlConnection does not open it.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(My.Settings.garsazaCS)
End Class
