<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturasRecibosAddShort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every WithEvents field stays Nothing until InitializeComponent assigns it. Any code that
    ''' touches a control must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the designer components
        ' throws.
        Try
            ' When disposing is False the call comes from the finalizer, so the managed components
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ListaFormaPago2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtSaldo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblSaldo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTotalPagado As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtTotalaPagar As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblTotalPagado As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblTotalAPagar As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnImprimirEC As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblAlumnoFamilia As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFecha As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Despite the txt prefix, this is a calendar combo, not a text editor.
    ''' </summary>
    Friend WithEvents txtFechaInicio As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents btnEliminarDetalle As Infragistics.Win.Misc.UltraButton
    Friend WithEvents FacturasRecibosCxCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Facturas_Recibos_CxCTableAdapter As garsaza.cobrosDSTableAdapters.Facturas_Recibos_CxCTableAdapter
    Friend WithEvents checkCobrarTercero As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ConfiguracionGeneralDS As garsaza.configuracionGeneralDS
    Friend WithEvents ConceptosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ConceptosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ConceptosTableAdapter
    Friend WithEvents ListaConceptos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblConcepto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMonto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lblPct1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmail As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblEmailDocumento As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Dim at class level makes this a private field. It is built when the form is constructed,
    ''' before the body of New runs InitializeComponent. Building it does not open it, but a
    ''' malformed garsazaCS setting throws here and the form is never created. It is not held in
    ''' components, so the Dispose override below does not close or release it.
    ''' </summary>
    Dim sqlConnection1 As New System.Data.SqlClient.SqlConnection(My.Settings.garsazaCS)
End Class
