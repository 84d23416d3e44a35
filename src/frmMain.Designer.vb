<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim RibbonTab1 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("tabGenereales")
        Dim RibbonGroup1 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("grupoGenerales")
        Dim ButtonTool1 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesDocumentos")
        Dim ButtonTool2 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesEmpresas")
        Dim ButtonTool3 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesColegios")
        Dim ButtonTool4 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesCiclosEscolares")
        Dim ButtonTool5 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesGrupos")
        Dim ButtonTool6 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesRegiones")
        Dim ButtonTool7 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesNacionalidades")
        Dim ButtonTool8 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesProfesiones")
        Dim ButtonTool9 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesReligiones")
        Dim ButtonTool10 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesIdiomas")
        Dim ButtonTool11 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesMediosPublicitarios")
        Dim ButtonTool12 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesMateriales")
        Dim ButtonTool13 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesMensajes")
        Dim RibbonTab2 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("tabControlAlumnos")
        Dim RibbonGroup2 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("grupoControlAlumnos")
        Dim ButtonTool14 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosFamilias")
        Dim ButtonTool15 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosAlumnos")
        Dim ButtonTool16 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosInscripciones")
        Dim ButtonTool17 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosCambiosdeGrupo")
        Dim ButtonTool18 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosRetirosyBajas")
        Dim ButtonTool19 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosAdmisiones")
        Dim RibbonTab3 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("tabPagosCobros")
        Dim RibbonGroup3 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("grupoPagosYCobros")
        Dim ButtonTool20 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosConceptos")
        Dim ButtonTool21 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosPlanesdePago")
        Dim ButtonTool22 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosCuentaPorCobrar")
        Dim ButtonTool23 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosDocumentosValidos")
        Dim ButtonTool24 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosFacturasYRecibos")
        Dim ButtonTool25 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpNotasdeCredito")
        Dim RibbonTab4 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("tabControlAcademico")
        Dim RibbonGroup4 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("grupoControlAcademico")
        Dim ButtonTool26 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoMaterias")
        Dim ButtonTool27 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoAspectos")
        Dim ButtonTool28 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoObservaciones")
        Dim ButtonTool29 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoGruposMaterias")
        Dim ButtonTool30 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoMateriasMaestros")
        Dim ButtonTool31 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoMateriasAspectos")
        Dim ButtonTool32 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoNotas")
        Dim ButtonTool33 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoBoletas")
        Dim ButtonTool34 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoSolicitudesdeMaterial")
        Dim RibbonTab5 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("tabCoordinacion")
        Dim RibbonGroup5 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("grpCoordinacion")
        Dim ButtonTool35 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaMaestros")
        Dim ButtonTool36 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaNotas")
        Dim ButtonTool37 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaNotasAvance")
        Dim ButtonTool38 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionNotas")
        Dim ButtonTool39 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaNotasAlumno")
        Dim ButtonTool40 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaTareas")
        Dim ButtonTool41 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionTareasEntregadas")
        Dim RibbonTab6 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("tabEnfermeria")
        Dim RibbonGroup6 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("grpEnfermeria")
        Dim ButtonTool42 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpEnfermeriaCentrosMedicos")
        Dim ButtonTool43 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpEnfermeriaEnfermedades")
        Dim ButtonTool44 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpEnfermeriaMedicamentos")
        Dim ButtonTool45 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpEnfermeriaServiciosdeEmergencias")
        Dim RibbonTab7 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("tabTransporte")
        Dim RibbonGroup7 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("grpTransporte")
        Dim ButtonTool46 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpTransporteTiposdeTransporte")
        Dim ButtonTool47 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpTransporteHorarios")
        Dim ButtonTool48 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpTransporteBuses")
        Dim ButtonTool49 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpTransporteAsignacion")
        Dim RibbonTab8 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("tabGastos")
        Dim RibbonGroup8 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("grpGastos")
        Dim ButtonTool50 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosCuentasContables")
        Dim ButtonTool51 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosBancos")
        Dim ButtonTool52 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosCuentasBancarias")
        Dim ButtonTool53 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosTerceros")
        Dim ButtonTool54 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosCheques")
        Dim RibbonTab9 As Infragistics.Win.UltraWinToolbars.RibbonTab = New Infragistics.Win.UltraWinToolbars.RibbonTab("tabSeguridad")
        Dim RibbonGroup9 As Infragistics.Win.UltraWinToolbars.RibbonGroup = New Infragistics.Win.UltraWinToolbars.RibbonGroup("grupoSeguridad")
        Dim ButtonTool55 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpSeguridadPerfiles")
        Dim ButtonTool56 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpSeguridadUsuarios")
        Dim ButtonTool57 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesEmpresas")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool58 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesDocumentos")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool59 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesColegios")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool60 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesCiclosEscolares")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool61 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesGrupos")
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool62 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoMaterias")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool63 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosPlanesdePago")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool64 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosConceptos")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool65 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesRegiones")
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool66 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesNacionalidades")
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool67 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesProfesiones")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool68 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesReligiones")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool69 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesIdiomas")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool70 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesMediosPublicitarios")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool71 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpTransporteTiposdeTransporte")
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool72 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpEnfermeriaCentrosMedicos")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool73 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpEnfermeriaEnfermedades")
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool74 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpEnfermeriaMedicamentos")
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool75 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpEnfermeriaServiciosdeEmergencias")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool76 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosFamilias")
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool77 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosAlumnos")
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool78 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosInscripciones")
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool79 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosCambiosdeGrupo")
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool80 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosRetirosyBajas")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool81 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoAspectos")
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool82 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoGruposMaterias")
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool83 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoMateriasAspectos")
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool84 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoNotas")
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool85 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpSeguridadUsuarios")
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool86 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoObservaciones")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool87 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoMateriasMaestros")
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool88 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaMaestros")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool89 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaNotas")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool90 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpSeguridadPerfiles")
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool91 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpSeguridadAccesos")
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool92 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosCuentaPorCobrar")
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool93 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaNotasAvance")
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool94 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionNotas")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool95 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoBoletas")
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool96 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaNotasAlumno")
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool97 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosDocumentosValidos")
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool98 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpPagosYCobrosFacturasYRecibos")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool99 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpTransporteHorarios")
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool100 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpTransporteBuses")
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool101 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpTransporteAsignacion")
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool102 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesMateriales")
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool103 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAcademicoSolicitudesdeMaterial")
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool104 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionConsultaTareas")
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool105 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGeneralesMensajes")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool106 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpCoordinacionTareasEntregadas")
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool107 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpControlAlumnosAdmisiones")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool108 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpNotasdeCredito")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool109 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosCuentasContables")
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool110 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosBancos")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool111 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosCuentasBancarias")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool112 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosTerceros")
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ButtonTool113 As Infragistics.Win.UltraWinToolbars.ButtonTool = New Infragistics.Win.UltraWinToolbars.ButtonTool("grpGastosCheques")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me._frmMain_Toolbars_Dock_Area_Top = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.MenuPrincipal = New Infragistics.Win.UltraWinToolbars.UltraToolbarsManager(Me.components)
        Me._frmMain_Toolbars_Dock_Area_Bottom = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._frmMain_Toolbars_Dock_Area_Left = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me._frmMain_Toolbars_Dock_Area_Right = New Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea()
        Me.UltraDockManager1 = New Infragistics.Win.UltraWinDock.UltraDockManager(Me.components)
        Me.UltraTabbedMdiManager1 = New Infragistics.Win.UltraWinTabbedMdi.UltraTabbedMdiManager(Me.components)
        Me._frmMainUnpinnedTabAreaLeft = New Infragistics.Win.UltraWinDock.UnpinnedTabArea()
        Me._frmMainUnpinnedTabAreaRight = New Infragistics.Win.UltraWinDock.UnpinnedTabArea()
        Me._frmMainUnpinnedTabAreaTop = New Infragistics.Win.UltraWinDock.UnpinnedTabArea()
        Me._frmMainUnpinnedTabAreaBottom = New Infragistics.Win.UltraWinDock.UnpinnedTabArea()
        Me._frmMainAutoHideControl = New Infragistics.Win.UltraWinDock.AutoHideControl()
        Me.ColegiosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ConfiguracionGeneralDS = New garsaza.configuracionGeneralDS()
        Me.ColegiosTableAdapter = New garsaza.configuracionGeneralDSTableAdapters.ColegiosTableAdapter()
        Me.backPanel = New Infragistics.Win.Misc.UltraPanel()
        Me.cpanelAcceso = New Infragistics.Win.Misc.UltraPanel()
        Me.ListaColegios = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblColegio = New Infragistics.Win.Misc.UltraLabel()
        Me.btnValidar = New Infragistics.Win.Misc.UltraButton()
        Me.txtClave = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtUsuario = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblClave = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSalir = New Infragistics.Win.Misc.UltraButton()
        Me.btnIngresar = New Infragistics.Win.Misc.UltraButton()
        Me.lblUsuario = New Infragistics.Win.Misc.UltraLabel()
        Me.cPanelEstatus = New Infragistics.Win.Misc.UltraPanel()
        Me.txtFecha = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblEstadoFecha = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEstadoColegio = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEstadoColegio = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEstadoUsuario = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEstadoUsuario = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.MenuPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColegiosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.backPanel.ClientArea.SuspendLayout()
        Me.backPanel.SuspendLayout()
        Me.cpanelAcceso.ClientArea.SuspendLayout()
        Me.cpanelAcceso.SuspendLayout()
        CType(Me.ListaColegios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cPanelEstatus.ClientArea.SuspendLayout()
        Me.cPanelEstatus.SuspendLayout()
        CType(Me.txtFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_frmMain_Toolbars_Dock_Area_Top
        '
        Me._frmMain_Toolbars_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmMain_Toolbars_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Top
        Me._frmMain_Toolbars_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmMain_Toolbars_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._frmMain_Toolbars_Dock_Area_Top.Name = "_frmMain_Toolbars_Dock_Area_Top"
        Me._frmMain_Toolbars_Dock_Area_Top.Size = New System.Drawing.Size(1432, 189)
        Me._frmMain_Toolbars_Dock_Area_Top.ToolbarsManager = Me.MenuPrincipal
        '
        'MenuPrincipal
        '
        Me.MenuPrincipal.DesignerFlags = 1
        Me.MenuPrincipal.DockWithinContainer = Me
        Me.MenuPrincipal.DockWithinContainerBaseType = GetType(System.Windows.Forms.Form)
        Me.MenuPrincipal.Ribbon.ApplicationMenuButtonImage = CType(resources.GetObject("MenuPrincipal.Ribbon.ApplicationMenuButtonImage"), System.Drawing.Image)
        RibbonTab1.Caption = "Generales"
        RibbonGroup1.Caption = ""
        ButtonTool1.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool2.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool3.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool4.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool5.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool6.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool7.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool8.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool9.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool10.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool11.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool12.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool13.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup1.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool1, ButtonTool2, ButtonTool3, ButtonTool4, ButtonTool5, ButtonTool6, ButtonTool7, ButtonTool8, ButtonTool9, ButtonTool10, ButtonTool11, ButtonTool12, ButtonTool13})
        RibbonTab1.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup1})
        RibbonTab2.Caption = "Control Alumnos"
        RibbonGroup2.Caption = ""
        ButtonTool14.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool15.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool16.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool17.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool18.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool19.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup2.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool14, ButtonTool15, ButtonTool16, ButtonTool17, ButtonTool18, ButtonTool19})
        RibbonTab2.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup2})
        RibbonTab3.Caption = "Pagos y Cobros"
        RibbonGroup3.Caption = ""
        ButtonTool20.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool21.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool22.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool23.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool24.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool25.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup3.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool20, ButtonTool21, ButtonTool22, ButtonTool23, ButtonTool24, ButtonTool25})
        RibbonTab3.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup3})
        RibbonTab4.Caption = "Control Académico"
        RibbonGroup4.Caption = ""
        ButtonTool26.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool27.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool28.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool29.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool30.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool31.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool32.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool33.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool34.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup4.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool26, ButtonTool27, ButtonTool28, ButtonTool29, ButtonTool30, ButtonTool31, ButtonTool32, ButtonTool33, ButtonTool34})
        RibbonTab4.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup4})
        RibbonTab5.Caption = "Coordinación"
        RibbonGroup5.Caption = ""
        ButtonTool35.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool36.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool37.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool38.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool39.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool40.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool41.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup5.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool35, ButtonTool36, ButtonTool37, ButtonTool38, ButtonTool39, ButtonTool40, ButtonTool41})
        RibbonTab5.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup5})
        RibbonTab6.Caption = "Enfermería"
        RibbonGroup6.Caption = ""
        ButtonTool42.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool43.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool44.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool45.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup6.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool42, ButtonTool43, ButtonTool44, ButtonTool45})
        RibbonTab6.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup6})
        RibbonTab7.Caption = "Transporte"
        RibbonGroup7.Caption = ""
        ButtonTool46.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool47.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool48.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool49.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup7.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool46, ButtonTool47, ButtonTool48, ButtonTool49})
        RibbonTab7.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup7})
        RibbonTab8.Caption = "Gastos"
        RibbonGroup8.Caption = ""
        ButtonTool50.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool51.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool52.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool53.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool54.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup8.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool50, ButtonTool51, ButtonTool52, ButtonTool53, ButtonTool54})
        RibbonTab8.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup8})
        RibbonTab9.Caption = "Seguridad"
        RibbonGroup9.Caption = ""
        ButtonTool55.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        ButtonTool56.InstanceProps.PreferredSizeOnRibbon = Infragistics.Win.UltraWinToolbars.RibbonToolSize.Large
        RibbonGroup9.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool55, ButtonTool56})
        RibbonTab9.Groups.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonGroup() {RibbonGroup9})
        Me.MenuPrincipal.Ribbon.NonInheritedRibbonTabs.AddRange(New Infragistics.Win.UltraWinToolbars.RibbonTab() {RibbonTab1, RibbonTab2, RibbonTab3, RibbonTab4, RibbonTab5, RibbonTab6, RibbonTab7, RibbonTab8, RibbonTab9})
        Me.MenuPrincipal.Ribbon.Visible = True
        Me.MenuPrincipal.ShowFullMenusDelay = 500
        Appearance2.Image = CType(resources.GetObject("Appearance2.Image"), Object)
        ButtonTool57.SharedPropsInternal.AppearancesLarge.Appearance = Appearance2
        ButtonTool57.SharedPropsInternal.Caption = "Empresas"
        ButtonTool57.SharedPropsInternal.Visible = False
        Appearance3.Image = CType(resources.GetObject("Appearance3.Image"), Object)
        ButtonTool58.SharedPropsInternal.AppearancesLarge.Appearance = Appearance3
        ButtonTool58.SharedPropsInternal.Caption = "Documentos"
        ButtonTool58.SharedPropsInternal.Visible = False
        Appearance4.Image = CType(resources.GetObject("Appearance4.Image"), Object)
        ButtonTool59.SharedPropsInternal.AppearancesLarge.Appearance = Appearance4
        ButtonTool59.SharedPropsInternal.Caption = "Colegios"
        ButtonTool59.SharedPropsInternal.Visible = False
        Appearance5.Image = CType(resources.GetObject("Appearance5.Image"), Object)
        ButtonTool60.SharedPropsInternal.AppearancesLarge.Appearance = Appearance5
        ButtonTool60.SharedPropsInternal.Caption = "Ciclos Escolares"
        ButtonTool60.SharedPropsInternal.Visible = False
        Appearance6.Image = CType(resources.GetObject("Appearance6.Image"), Object)
        ButtonTool61.SharedPropsInternal.AppearancesLarge.Appearance = Appearance6
        ButtonTool61.SharedPropsInternal.Caption = "Grupos"
        ButtonTool61.SharedPropsInternal.Visible = False
        Appearance7.Image = CType(resources.GetObject("Appearance7.Image"), Object)
        ButtonTool62.SharedPropsInternal.AppearancesLarge.Appearance = Appearance7
        ButtonTool62.SharedPropsInternal.Caption = "Materias"
        ButtonTool62.SharedPropsInternal.Visible = False
        Appearance8.Image = CType(resources.GetObject("Appearance8.Image"), Object)
        ButtonTool63.SharedPropsInternal.AppearancesLarge.Appearance = Appearance8
        ButtonTool63.SharedPropsInternal.Caption = "Planes de Pago"
        ButtonTool63.SharedPropsInternal.Visible = False
        Appearance9.Image = CType(resources.GetObject("Appearance9.Image"), Object)
        ButtonTool64.SharedPropsInternal.AppearancesLarge.Appearance = Appearance9
        ButtonTool64.SharedPropsInternal.Caption = "Conceptos"
        ButtonTool64.SharedPropsInternal.Visible = False
        Appearance10.Image = CType(resources.GetObject("Appearance10.Image"), Object)
        ButtonTool65.SharedPropsInternal.AppearancesLarge.Appearance = Appearance10
        ButtonTool65.SharedPropsInternal.Caption = "Regiones"
        ButtonTool65.SharedPropsInternal.Visible = False
        Appearance11.Image = CType(resources.GetObject("Appearance11.Image"), Object)
        ButtonTool66.SharedPropsInternal.AppearancesLarge.Appearance = Appearance11
        ButtonTool66.SharedPropsInternal.Caption = "Nacionalidades"
        ButtonTool66.SharedPropsInternal.Visible = False
        Appearance12.Image = CType(resources.GetObject("Appearance12.Image"), Object)
        ButtonTool67.SharedPropsInternal.AppearancesLarge.Appearance = Appearance12
        ButtonTool67.SharedPropsInternal.Caption = "Profesiones"
        ButtonTool67.SharedPropsInternal.Visible = False
        Appearance13.Image = CType(resources.GetObject("Appearance13.Image"), Object)
        ButtonTool68.SharedPropsInternal.AppearancesLarge.Appearance = Appearance13
        ButtonTool68.SharedPropsInternal.Caption = "Religiones"
        ButtonTool68.SharedPropsInternal.Visible = False
        Appearance14.Image = CType(resources.GetObject("Appearance14.Image"), Object)
        ButtonTool69.SharedPropsInternal.AppearancesLarge.Appearance = Appearance14
        ButtonTool69.SharedPropsInternal.Caption = "Idiomas"
        ButtonTool69.SharedPropsInternal.Visible = False
        Appearance15.Image = CType(resources.GetObject("Appearance15.Image"), Object)
        ButtonTool70.SharedPropsInternal.AppearancesLarge.Appearance = Appearance15
        ButtonTool70.SharedPropsInternal.Caption = "Medios Publicitarios"
        ButtonTool70.SharedPropsInternal.Visible = False
        Appearance16.Image = CType(resources.GetObject("Appearance16.Image"), Object)
        ButtonTool71.SharedPropsInternal.AppearancesLarge.Appearance = Appearance16
        ButtonTool71.SharedPropsInternal.Caption = "Tipos de Transporte"
        ButtonTool71.SharedPropsInternal.Visible = False
        Appearance17.Image = CType(resources.GetObject("Appearance17.Image"), Object)
        ButtonTool72.SharedPropsInternal.AppearancesLarge.Appearance = Appearance17
        ButtonTool72.SharedPropsInternal.Caption = "Centros Médicos"
        ButtonTool72.SharedPropsInternal.Visible = False
        Appearance18.Image = CType(resources.GetObject("Appearance18.Image"), Object)
        ButtonTool73.SharedPropsInternal.AppearancesLarge.Appearance = Appearance18
        ButtonTool73.SharedPropsInternal.Caption = "Enfermedades"
        ButtonTool73.SharedPropsInternal.Visible = False
        Appearance19.Image = CType(resources.GetObject("Appearance19.Image"), Object)
        ButtonTool74.SharedPropsInternal.AppearancesLarge.Appearance = Appearance19
        ButtonTool74.SharedPropsInternal.Caption = "Medicamentos"
        ButtonTool74.SharedPropsInternal.Visible = False
        Appearance20.Image = CType(resources.GetObject("Appearance20.Image"), Object)
        ButtonTool75.SharedPropsInternal.AppearancesLarge.Appearance = Appearance20
        ButtonTool75.SharedPropsInternal.Caption = "Servicios de Emergencias"
        ButtonTool75.SharedPropsInternal.Visible = False
        Appearance21.Image = CType(resources.GetObject("Appearance21.Image"), Object)
        ButtonTool76.SharedPropsInternal.AppearancesLarge.Appearance = Appearance21
        ButtonTool76.SharedPropsInternal.Caption = "Familias"
        ButtonTool76.SharedPropsInternal.Visible = False
        Appearance22.Image = CType(resources.GetObject("Appearance22.Image"), Object)
        ButtonTool77.SharedPropsInternal.AppearancesLarge.Appearance = Appearance22
        ButtonTool77.SharedPropsInternal.Caption = "Alumnos"
        ButtonTool77.SharedPropsInternal.Visible = False
        Appearance23.Image = CType(resources.GetObject("Appearance23.Image"), Object)
        ButtonTool78.SharedPropsInternal.AppearancesLarge.Appearance = Appearance23
        ButtonTool78.SharedPropsInternal.Caption = "Inscripciones"
        ButtonTool78.SharedPropsInternal.Visible = False
        Appearance24.Image = CType(resources.GetObject("Appearance24.Image"), Object)
        ButtonTool79.SharedPropsInternal.AppearancesLarge.Appearance = Appearance24
        ButtonTool79.SharedPropsInternal.Caption = "Cambios de Grupo"
        ButtonTool79.SharedPropsInternal.Visible = False
        Appearance25.Image = CType(resources.GetObject("Appearance25.Image"), Object)
        ButtonTool80.SharedPropsInternal.AppearancesLarge.Appearance = Appearance25
        ButtonTool80.SharedPropsInternal.Caption = "Retiros y Bajas"
        ButtonTool80.SharedPropsInternal.Visible = False
        Appearance26.Image = CType(resources.GetObject("Appearance26.Image"), Object)
        ButtonTool81.SharedPropsInternal.AppearancesLarge.Appearance = Appearance26
        ButtonTool81.SharedPropsInternal.Caption = "Aspectos"
        ButtonTool81.SharedPropsInternal.Visible = False
        Appearance27.Image = CType(resources.GetObject("Appearance27.Image"), Object)
        ButtonTool82.SharedPropsInternal.AppearancesLarge.Appearance = Appearance27
        ButtonTool82.SharedPropsInternal.Caption = "Grupos/Materias"
        ButtonTool82.SharedPropsInternal.Visible = False
        Appearance28.Image = CType(resources.GetObject("Appearance28.Image"), Object)
        ButtonTool83.SharedPropsInternal.AppearancesLarge.Appearance = Appearance28
        ButtonTool83.SharedPropsInternal.Caption = "Materias/Aspectos"
        ButtonTool83.SharedPropsInternal.Visible = False
        Appearance29.Image = CType(resources.GetObject("Appearance29.Image"), Object)
        ButtonTool84.SharedPropsInternal.AppearancesLarge.Appearance = Appearance29
        ButtonTool84.SharedPropsInternal.Caption = "Notas"
        ButtonTool84.SharedPropsInternal.Visible = False
        Appearance30.Image = CType(resources.GetObject("Appearance30.Image"), Object)
        ButtonTool85.SharedPropsInternal.AppearancesLarge.Appearance = Appearance30
        ButtonTool85.SharedPropsInternal.Caption = "Usuarios"
        ButtonTool85.SharedPropsInternal.Visible = False
        Appearance31.Image = CType(resources.GetObject("Appearance31.Image"), Object)
        ButtonTool86.SharedPropsInternal.AppearancesLarge.Appearance = Appearance31
        ButtonTool86.SharedPropsInternal.Caption = "Observaciones"
        ButtonTool86.SharedPropsInternal.Visible = False
        Appearance32.Image = CType(resources.GetObject("Appearance32.Image"), Object)
        ButtonTool87.SharedPropsInternal.AppearancesLarge.Appearance = Appearance32
        ButtonTool87.SharedPropsInternal.Caption = "Materias/Maestros"
        ButtonTool87.SharedPropsInternal.Visible = False
        Appearance33.Image = CType(resources.GetObject("Appearance33.Image"), Object)
        ButtonTool88.SharedPropsInternal.AppearancesLarge.Appearance = Appearance33
        ButtonTool88.SharedPropsInternal.Caption = "Consulta Maestros"
        ButtonTool88.SharedPropsInternal.Visible = False
        Appearance34.Image = CType(resources.GetObject("Appearance34.Image"), Object)
        ButtonTool89.SharedPropsInternal.AppearancesLarge.Appearance = Appearance34
        ButtonTool89.SharedPropsInternal.Caption = "Consulta Notas"
        ButtonTool89.SharedPropsInternal.Visible = False
        Appearance35.Image = CType(resources.GetObject("Appearance35.Image"), Object)
        ButtonTool90.SharedPropsInternal.AppearancesLarge.Appearance = Appearance35
        ButtonTool90.SharedPropsInternal.Caption = "Perfiles"
        ButtonTool90.SharedPropsInternal.Visible = False
        Appearance36.Image = CType(resources.GetObject("Appearance36.Image"), Object)
        ButtonTool91.SharedPropsInternal.AppearancesLarge.Appearance = Appearance36
        ButtonTool91.SharedPropsInternal.Caption = "Accesos"
        ButtonTool91.SharedPropsInternal.Visible = False
        Appearance37.Image = CType(resources.GetObject("Appearance37.Image"), Object)
        ButtonTool92.SharedPropsInternal.AppearancesLarge.Appearance = Appearance37
        ButtonTool92.SharedPropsInternal.Caption = "Cuenta por Cobrar"
        ButtonTool92.SharedPropsInternal.Visible = False
        Appearance38.Image = CType(resources.GetObject("Appearance38.Image"), Object)
        ButtonTool93.SharedPropsInternal.AppearancesLarge.Appearance = Appearance38
        ButtonTool93.SharedPropsInternal.Caption = "Consulta Avance"
        ButtonTool93.SharedPropsInternal.Visible = False
        Appearance39.Image = CType(resources.GetObject("Appearance39.Image"), Object)
        ButtonTool94.SharedPropsInternal.AppearancesLarge.Appearance = Appearance39
        ButtonTool94.SharedPropsInternal.Caption = "Notas Coordinación"
        ButtonTool94.SharedPropsInternal.Visible = False
        Appearance40.Image = CType(resources.GetObject("Appearance40.Image"), Object)
        ButtonTool95.SharedPropsInternal.AppearancesLarge.Appearance = Appearance40
        ButtonTool95.SharedPropsInternal.Caption = "Boletas"
        ButtonTool95.SharedPropsInternal.Visible = False
        Appearance41.Image = CType(resources.GetObject("Appearance41.Image"), Object)
        ButtonTool96.SharedPropsInternal.AppearancesLarge.Appearance = Appearance41
        ButtonTool96.SharedPropsInternal.Caption = "Consulta Notas Alumno"
        ButtonTool96.SharedPropsInternal.Visible = False
        Appearance42.Image = CType(resources.GetObject("Appearance42.Image"), Object)
        ButtonTool97.SharedPropsInternal.AppearancesLarge.Appearance = Appearance42
        ButtonTool97.SharedPropsInternal.Caption = "Documentos Válidos"
        ButtonTool97.SharedPropsInternal.Visible = False
        Appearance43.Image = CType(resources.GetObject("Appearance43.Image"), Object)
        ButtonTool98.SharedPropsInternal.AppearancesLarge.Appearance = Appearance43
        ButtonTool98.SharedPropsInternal.Caption = "Facturas y Recibos"
        ButtonTool98.SharedPropsInternal.Visible = False
        Appearance44.Image = CType(resources.GetObject("Appearance44.Image"), Object)
        ButtonTool99.SharedPropsInternal.AppearancesLarge.Appearance = Appearance44
        ButtonTool99.SharedPropsInternal.Caption = "Horarios"
        ButtonTool99.SharedPropsInternal.Visible = False
        Appearance45.Image = CType(resources.GetObject("Appearance45.Image"), Object)
        ButtonTool100.SharedPropsInternal.AppearancesLarge.Appearance = Appearance45
        ButtonTool100.SharedPropsInternal.Caption = "Buses"
        ButtonTool100.SharedPropsInternal.Visible = False
        Appearance46.Image = CType(resources.GetObject("Appearance46.Image"), Object)
        ButtonTool101.SharedPropsInternal.AppearancesLarge.Appearance = Appearance46
        ButtonTool101.SharedPropsInternal.Caption = "Asignación"
        ButtonTool101.SharedPropsInternal.Visible = False
        Appearance47.Image = CType(resources.GetObject("Appearance47.Image"), Object)
        ButtonTool102.SharedPropsInternal.AppearancesLarge.Appearance = Appearance47
        ButtonTool102.SharedPropsInternal.Caption = "Materiales"
        ButtonTool102.SharedPropsInternal.Visible = False
        Appearance48.Image = CType(resources.GetObject("Appearance48.Image"), Object)
        ButtonTool103.SharedPropsInternal.AppearancesLarge.Appearance = Appearance48
        ButtonTool103.SharedPropsInternal.Caption = "Solicitudes de Material"
        ButtonTool103.SharedPropsInternal.Visible = False
        Appearance49.Image = CType(resources.GetObject("Appearance49.Image"), Object)
        ButtonTool104.SharedPropsInternal.AppearancesLarge.Appearance = Appearance49
        ButtonTool104.SharedPropsInternal.Caption = "Consulta Tareas"
        ButtonTool104.SharedPropsInternal.Visible = False
        Appearance50.Image = CType(resources.GetObject("Appearance50.Image"), Object)
        ButtonTool105.SharedPropsInternal.AppearancesLarge.Appearance = Appearance50
        ButtonTool105.SharedPropsInternal.Caption = "Mensajes"
        ButtonTool105.SharedPropsInternal.Visible = False
        Appearance51.Image = CType(resources.GetObject("Appearance51.Image"), Object)
        ButtonTool106.SharedPropsInternal.AppearancesLarge.Appearance = Appearance51
        ButtonTool106.SharedPropsInternal.Caption = "Tareas Entregadas"
        ButtonTool106.SharedPropsInternal.Visible = False
        Appearance52.Image = CType(resources.GetObject("Appearance52.Image"), Object)
        ButtonTool107.SharedPropsInternal.AppearancesLarge.Appearance = Appearance52
        ButtonTool107.SharedPropsInternal.Caption = "Admisiones"
        ButtonTool107.SharedPropsInternal.Visible = False
        Appearance53.Image = CType(resources.GetObject("Appearance53.Image"), Object)
        ButtonTool108.SharedPropsInternal.AppearancesLarge.Appearance = Appearance53
        ButtonTool108.SharedPropsInternal.Caption = "Notas de Crédito"
        ButtonTool108.SharedPropsInternal.Visible = False
        Appearance54.Image = CType(resources.GetObject("Appearance54.Image"), Object)
        ButtonTool109.SharedPropsInternal.AppearancesLarge.Appearance = Appearance54
        ButtonTool109.SharedPropsInternal.Caption = "Cuentas Contables"
        ButtonTool109.SharedPropsInternal.Visible = False
        Appearance55.Image = CType(resources.GetObject("Appearance55.Image"), Object)
        ButtonTool110.SharedPropsInternal.AppearancesLarge.Appearance = Appearance55
        ButtonTool110.SharedPropsInternal.Caption = "Bancos"
        ButtonTool110.SharedPropsInternal.Visible = False
        Appearance56.Image = CType(resources.GetObject("Appearance56.Image"), Object)
        ButtonTool111.SharedPropsInternal.AppearancesLarge.Appearance = Appearance56
        ButtonTool111.SharedPropsInternal.Caption = "Cuentas Bancarias"
        ButtonTool111.SharedPropsInternal.Visible = False
        Appearance57.Image = CType(resources.GetObject("Appearance57.Image"), Object)
        ButtonTool112.SharedPropsInternal.AppearancesLarge.Appearance = Appearance57
        ButtonTool112.SharedPropsInternal.Caption = "Terceros"
        ButtonTool112.SharedPropsInternal.Visible = False
        Appearance58.Image = CType(resources.GetObject("Appearance58.Image"), Object)
        ButtonTool113.SharedPropsInternal.AppearancesLarge.Appearance = Appearance58
        ButtonTool113.SharedPropsInternal.Caption = "Cheques"
        ButtonTool113.SharedPropsInternal.Visible = False
        Me.MenuPrincipal.Tools.AddRange(New Infragistics.Win.UltraWinToolbars.ToolBase() {ButtonTool57, ButtonTool58, ButtonTool59, ButtonTool60, ButtonTool61, ButtonTool62, ButtonTool63, ButtonTool64, ButtonTool65, ButtonTool66, ButtonTool67, ButtonTool68, ButtonTool69, ButtonTool70, ButtonTool71, ButtonTool72, ButtonTool73, ButtonTool74, ButtonTool75, ButtonTool76, ButtonTool77, ButtonTool78, ButtonTool79, ButtonTool80, ButtonTool81, ButtonTool82, ButtonTool83, ButtonTool84, ButtonTool85, ButtonTool86, ButtonTool87, ButtonTool88, ButtonTool89, ButtonTool90, ButtonTool91, ButtonTool92, ButtonTool93, ButtonTool94, ButtonTool95, ButtonTool96, ButtonTool97, ButtonTool98, ButtonTool99, ButtonTool100, ButtonTool101, ButtonTool102, ButtonTool103, ButtonTool104, ButtonTool105, ButtonTool106, ButtonTool107, ButtonTool108, ButtonTool109, ButtonTool110, ButtonTool111, ButtonTool112, ButtonTool113})
        '
        '_frmMain_Toolbars_Dock_Area_Bottom
        '
        Me._frmMain_Toolbars_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmMain_Toolbars_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Bottom
        Me._frmMain_Toolbars_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmMain_Toolbars_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        Me._frmMain_Toolbars_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 562)
        Me._frmMain_Toolbars_Dock_Area_Bottom.Name = "_frmMain_Toolbars_Dock_Area_Bottom"
        Me._frmMain_Toolbars_Dock_Area_Bottom.Size = New System.Drawing.Size(1432, 8)
        Me._frmMain_Toolbars_Dock_Area_Bottom.ToolbarsManager = Me.MenuPrincipal
        '
        '_frmMain_Toolbars_Dock_Area_Left
        '
        Me._frmMain_Toolbars_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmMain_Toolbars_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Left
        Me._frmMain_Toolbars_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmMain_Toolbars_Dock_Area_Left.InitialResizeAreaExtent = 8
        Me._frmMain_Toolbars_Dock_Area_Left.Location = New System.Drawing.Point(0, 189)
        Me._frmMain_Toolbars_Dock_Area_Left.Name = "_frmMain_Toolbars_Dock_Area_Left"
        Me._frmMain_Toolbars_Dock_Area_Left.Size = New System.Drawing.Size(8, 373)
        Me._frmMain_Toolbars_Dock_Area_Left.ToolbarsManager = Me.MenuPrincipal
        '
        '_frmMain_Toolbars_Dock_Area_Right
        '
        Me._frmMain_Toolbars_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._frmMain_Toolbars_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._frmMain_Toolbars_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinToolbars.DockedPosition.Right
        Me._frmMain_Toolbars_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmMain_Toolbars_Dock_Area_Right.InitialResizeAreaExtent = 8
        Me._frmMain_Toolbars_Dock_Area_Right.Location = New System.Drawing.Point(1424, 189)
        Me._frmMain_Toolbars_Dock_Area_Right.Name = "_frmMain_Toolbars_Dock_Area_Right"
        Me._frmMain_Toolbars_Dock_Area_Right.Size = New System.Drawing.Size(8, 373)
        Me._frmMain_Toolbars_Dock_Area_Right.ToolbarsManager = Me.MenuPrincipal
        '
        'UltraDockManager1
        '
        Me.UltraDockManager1.CompressUnpinnedTabs = False
        Me.UltraDockManager1.DragWindowStyle = CType(3, Infragistics.Win.UltraWinDock.DragWindowStyle)
        Me.UltraDockManager1.HostControl = Me
        Me.UltraDockManager1.WindowStyle = CType(6, Infragistics.Win.UltraWinDock.WindowStyle)
        '
        'UltraTabbedMdiManager1
        '
        Me.UltraTabbedMdiManager1.MdiParent = Me
        '
        '_frmMainUnpinnedTabAreaLeft
        '
        Me._frmMainUnpinnedTabAreaLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me._frmMainUnpinnedTabAreaLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmMainUnpinnedTabAreaLeft.Location = New System.Drawing.Point(8, 189)
        Me._frmMainUnpinnedTabAreaLeft.Name = "_frmMainUnpinnedTabAreaLeft"
        Me._frmMainUnpinnedTabAreaLeft.Owner = Me.UltraDockManager1
        Me._frmMainUnpinnedTabAreaLeft.Size = New System.Drawing.Size(0, 373)
        Me._frmMainUnpinnedTabAreaLeft.TabIndex = 1
        '
        '_frmMainUnpinnedTabAreaRight
        '
        Me._frmMainUnpinnedTabAreaRight.Dock = System.Windows.Forms.DockStyle.Right
        Me._frmMainUnpinnedTabAreaRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmMainUnpinnedTabAreaRight.Location = New System.Drawing.Point(1424, 189)
        Me._frmMainUnpinnedTabAreaRight.Name = "_frmMainUnpinnedTabAreaRight"
        Me._frmMainUnpinnedTabAreaRight.Owner = Me.UltraDockManager1
        Me._frmMainUnpinnedTabAreaRight.Size = New System.Drawing.Size(0, 373)
        Me._frmMainUnpinnedTabAreaRight.TabIndex = 2
        '
        '_frmMainUnpinnedTabAreaTop
        '
        Me._frmMainUnpinnedTabAreaTop.Dock = System.Windows.Forms.DockStyle.Top
        Me._frmMainUnpinnedTabAreaTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmMainUnpinnedTabAreaTop.Location = New System.Drawing.Point(8, 189)
        Me._frmMainUnpinnedTabAreaTop.Name = "_frmMainUnpinnedTabAreaTop"
        Me._frmMainUnpinnedTabAreaTop.Owner = Me.UltraDockManager1
        Me._frmMainUnpinnedTabAreaTop.Size = New System.Drawing.Size(1416, 0)
        Me._frmMainUnpinnedTabAreaTop.TabIndex = 3
        '
        '_frmMainUnpinnedTabAreaBottom
        '
        Me._frmMainUnpinnedTabAreaBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._frmMainUnpinnedTabAreaBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmMainUnpinnedTabAreaBottom.Location = New System.Drawing.Point(8, 562)
        Me._frmMainUnpinnedTabAreaBottom.Name = "_frmMainUnpinnedTabAreaBottom"
        Me._frmMainUnpinnedTabAreaBottom.Owner = Me.UltraDockManager1
        Me._frmMainUnpinnedTabAreaBottom.Size = New System.Drawing.Size(1416, 0)
        Me._frmMainUnpinnedTabAreaBottom.TabIndex = 4
        '
        '_frmMainAutoHideControl
        '
        Me._frmMainAutoHideControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._frmMainAutoHideControl.Location = New System.Drawing.Point(0, 0)
        Me._frmMainAutoHideControl.Name = "_frmMainAutoHideControl"
        Me._frmMainAutoHideControl.Owner = Me.UltraDockManager1
        Me._frmMainAutoHideControl.Size = New System.Drawing.Size(0, 0)
        Me._frmMainAutoHideControl.TabIndex = 5
        '
        'ColegiosBindingSource
        '
        Me.ColegiosBindingSource.DataMember = "Colegios"
        Me.ColegiosBindingSource.DataSource = Me.ConfiguracionGeneralDS
        '
        'ConfiguracionGeneralDS
        '
        Me.ConfiguracionGeneralDS.DataSetName = "configuracionGeneralDS"
        Me.ConfiguracionGeneralDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ColegiosTableAdapter
        '
        Me.ColegiosTableAdapter.ClearBeforeFill = True
        '
        'backPanel
        '
        Appearance1.ImageBackground = CType(resources.GetObject("Appearance1.ImageBackground"), System.Drawing.Image)
        Me.backPanel.Appearance = Appearance1
        '
        'backPanel.ClientArea
        '
        Me.backPanel.ClientArea.Controls.Add(Me.cpanelAcceso)
        Me.backPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.backPanel.Location = New System.Drawing.Point(8, 189)
        Me.backPanel.Name = "backPanel"
        Me.backPanel.Size = New System.Drawing.Size(1416, 323)
        Me.backPanel.TabIndex = 11
        '
        'cpanelAcceso
        '
        '
        'cpanelAcceso.ClientArea
        '
        Me.cpanelAcceso.ClientArea.Controls.Add(Me.ListaColegios)
        Me.cpanelAcceso.ClientArea.Controls.Add(Me.lblColegio)
        Me.cpanelAcceso.ClientArea.Controls.Add(Me.btnValidar)
        Me.cpanelAcceso.ClientArea.Controls.Add(Me.txtClave)
        Me.cpanelAcceso.ClientArea.Controls.Add(Me.txtUsuario)
        Me.cpanelAcceso.ClientArea.Controls.Add(Me.lblClave)
        Me.cpanelAcceso.ClientArea.Controls.Add(Me.btnSalir)
        Me.cpanelAcceso.ClientArea.Controls.Add(Me.btnIngresar)
        Me.cpanelAcceso.ClientArea.Controls.Add(Me.lblUsuario)
        Me.cpanelAcceso.Location = New System.Drawing.Point(0, 3)
        Me.cpanelAcceso.Name = "cpanelAcceso"
        Me.cpanelAcceso.Size = New System.Drawing.Size(200, 184)
        Me.cpanelAcceso.TabIndex = 16
        '
        'ListaColegios
        '
        Me.ListaColegios.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.SuggestAppend
        Me.ListaColegios.DataSource = Me.ColegiosBindingSource
        Me.ListaColegios.DisplayMember = "colegio_dsc"
        Me.ListaColegios.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.ListaColegios.Enabled = False
        Me.ListaColegios.Location = New System.Drawing.Point(18, 116)
        Me.ListaColegios.Name = "ListaColegios"
        Me.ListaColegios.Size = New System.Drawing.Size(156, 21)
        Me.ListaColegios.TabIndex = 8
        Me.ListaColegios.ValueMember = "colegio_id"
        '
        'lblColegio
        '
        Me.lblColegio.Location = New System.Drawing.Point(18, 100)
        Me.lblColegio.Name = "lblColegio"
        Me.lblColegio.Size = New System.Drawing.Size(75, 16)
        Me.lblColegio.TabIndex = 7
        Me.lblColegio.Text = "Colegio:"
        '
        'btnValidar
        '
        Me.btnValidar.Location = New System.Drawing.Point(18, 71)
        Me.btnValidar.Name = "btnValidar"
        Me.btnValidar.Size = New System.Drawing.Size(75, 23)
        Me.btnValidar.TabIndex = 5
        Me.btnValidar.Text = "Validar"
        '
        'txtClave
        '
        Me.txtClave.Location = New System.Drawing.Point(74, 44)
        Me.txtClave.Name = "txtClave"
        Me.txtClave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtClave.Size = New System.Drawing.Size(100, 21)
        Me.txtClave.TabIndex = 4
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(74, 17)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(100, 21)
        Me.txtUsuario.TabIndex = 2
        '
        'lblClave
        '
        Me.lblClave.Location = New System.Drawing.Point(17, 46)
        Me.lblClave.Name = "lblClave"
        Me.lblClave.Size = New System.Drawing.Size(44, 23)
        Me.lblClave.TabIndex = 3
        Me.lblClave.Text = "Clave:"
        '
        'btnSalir
        '
        Me.btnSalir.Location = New System.Drawing.Point(99, 71)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(75, 23)
        Me.btnSalir.TabIndex = 6
        Me.btnSalir.Text = "Salir"
        '
        'btnIngresar
        '
        Me.btnIngresar.Enabled = False
        Me.btnIngresar.Location = New System.Drawing.Point(18, 143)
        Me.btnIngresar.Name = "btnIngresar"
        Me.btnIngresar.Size = New System.Drawing.Size(156, 23)
        Me.btnIngresar.TabIndex = 9
        Me.btnIngresar.Text = "Ingresar"
        '
        'lblUsuario
        '
        Me.lblUsuario.Location = New System.Drawing.Point(17, 17)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(61, 23)
        Me.lblUsuario.TabIndex = 1
        Me.lblUsuario.Text = "Usuario:"
        '
        'cPanelEstatus
        '
        '
        'cPanelEstatus.ClientArea
        '
        Me.cPanelEstatus.ClientArea.Controls.Add(Me.txtFecha)
        Me.cPanelEstatus.ClientArea.Controls.Add(Me.lblEstadoFecha)
        Me.cPanelEstatus.ClientArea.Controls.Add(Me.txtEstadoColegio)
        Me.cPanelEstatus.ClientArea.Controls.Add(Me.lblEstadoColegio)
        Me.cPanelEstatus.ClientArea.Controls.Add(Me.txtEstadoUsuario)
        Me.cPanelEstatus.ClientArea.Controls.Add(Me.lblEstadoUsuario)
        Me.cPanelEstatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cPanelEstatus.Location = New System.Drawing.Point(8, 512)
        Me.cPanelEstatus.Name = "cPanelEstatus"
        Me.cPanelEstatus.Size = New System.Drawing.Size(1416, 50)
        Me.cPanelEstatus.TabIndex = 17
        '
        'txtFecha
        '
        Me.txtFecha.DateButtons.Add(DateButton1)
        Me.txtFecha.Enabled = False
        Me.txtFecha.Location = New System.Drawing.Point(327, 23)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.NonAutoSizeHeight = 21
        Me.txtFecha.Size = New System.Drawing.Size(99, 21)
        Me.txtFecha.TabIndex = 16
        Me.txtFecha.Value = New Date(2018, 3, 6, 0, 0, 0, 0)
        '
        'lblEstadoFecha
        '
        Me.lblEstadoFecha.Location = New System.Drawing.Point(325, 7)
        Me.lblEstadoFecha.Name = "lblEstadoFecha"
        Me.lblEstadoFecha.Size = New System.Drawing.Size(101, 14)
        Me.lblEstadoFecha.TabIndex = 4
        Me.lblEstadoFecha.Text = "Fecha de Trabajo:"
        '
        'txtEstadoColegio
        '
        Me.txtEstadoColegio.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtEstadoColegio.Location = New System.Drawing.Point(168, 24)
        Me.txtEstadoColegio.Name = "txtEstadoColegio"
        Me.txtEstadoColegio.Size = New System.Drawing.Size(153, 19)
        Me.txtEstadoColegio.TabIndex = 3
        '
        'lblEstadoColegio
        '
        Me.lblEstadoColegio.Location = New System.Drawing.Point(166, 7)
        Me.lblEstadoColegio.Name = "lblEstadoColegio"
        Me.lblEstadoColegio.Size = New System.Drawing.Size(62, 14)
        Me.lblEstadoColegio.TabIndex = 2
        Me.lblEstadoColegio.Text = "Colegio:"
        '
        'txtEstadoUsuario
        '
        Me.txtEstadoUsuario.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtEstadoUsuario.Location = New System.Drawing.Point(9, 24)
        Me.txtEstadoUsuario.Name = "txtEstadoUsuario"
        Me.txtEstadoUsuario.Size = New System.Drawing.Size(153, 19)
        Me.txtEstadoUsuario.TabIndex = 1
        '
        'lblEstadoUsuario
        '
        Me.lblEstadoUsuario.Location = New System.Drawing.Point(7, 7)
        Me.lblEstadoUsuario.Name = "lblEstadoUsuario"
        Me.lblEstadoUsuario.Size = New System.Drawing.Size(62, 14)
        Me.lblEstadoUsuario.TabIndex = 0
        Me.lblEstadoUsuario.Text = "Usuario:"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1432, 570)
        Me.Controls.Add(Me._frmMainAutoHideControl)
        Me.Controls.Add(Me.backPanel)
        Me.Controls.Add(Me.cPanelEstatus)
        Me.Controls.Add(Me._frmMainUnpinnedTabAreaTop)
        Me.Controls.Add(Me._frmMainUnpinnedTabAreaBottom)
        Me.Controls.Add(Me._frmMainUnpinnedTabAreaLeft)
        Me.Controls.Add(Me._frmMainUnpinnedTabAreaRight)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Left)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Right)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Bottom)
        Me.Controls.Add(Me._frmMain_Toolbars_Dock_Area_Top)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "frmMain"
        Me.Text = "BI ACADEMY"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.MenuPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColegiosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ConfiguracionGeneralDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.backPanel.ClientArea.ResumeLayout(False)
        Me.backPanel.ResumeLayout(False)
        Me.cpanelAcceso.ClientArea.ResumeLayout(False)
        Me.cpanelAcceso.ClientArea.PerformLayout()
        Me.cpanelAcceso.ResumeLayout(False)
        CType(Me.ListaColegios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cPanelEstatus.ClientArea.ResumeLayout(False)
        Me.cPanelEstatus.ClientArea.PerformLayout()
        Me.cPanelEstatus.ResumeLayout(False)
        CType(Me.txtFecha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuPrincipal As Infragistics.Win.UltraWinToolbars.UltraToolbarsManager
    Friend WithEvents _frmMainAutoHideControl As Infragistics.Win.UltraWinDock.AutoHideControl
    Friend WithEvents UltraDockManager1 As Infragistics.Win.UltraWinDock.UltraDockManager
    Friend WithEvents _frmMainUnpinnedTabAreaTop As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _frmMainUnpinnedTabAreaBottom As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _frmMainUnpinnedTabAreaLeft As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _frmMainUnpinnedTabAreaRight As Infragistics.Win.UltraWinDock.UnpinnedTabArea
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Left As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Right As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents _frmMain_Toolbars_Dock_Area_Top As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents UltraTabbedMdiManager1 As Infragistics.Win.UltraWinTabbedMdi.UltraTabbedMdiManager
    Friend WithEvents ConfiguracionGeneralDS As configuracionGeneralDS
    Friend WithEvents ColegiosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ColegiosTableAdapter As garsaza.configuracionGeneralDSTableAdapters.ColegiosTableAdapter
    Friend WithEvents backPanel As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents cpanelAcceso As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents ListaColegios As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblColegio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnValidar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtClave As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtUsuario As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblClave As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSalir As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnIngresar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblUsuario As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cPanelEstatus As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents txtFecha As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents lblEstadoFecha As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEstadoColegio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEstadoColegio As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEstadoUsuario As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblEstadoUsuario As Infragistics.Win.Misc.UltraLabel
End Class
