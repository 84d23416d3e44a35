-- Starting rows of the garsaza database: the status codes and support lists the program
-- compares against, one Soporte_Opciones row per ribbon tool of frmMain, the profiles, the
-- administrator user (usuario admin, password admin), one school, the active cycle, the next
-- cycle and the active period. No other sample data.

-- ---------------------------------------------------------------- status codes
-- AC/IN: records, users, cycles, periods, aspects, inscriptions (FillByCA lists these two;
-- forms look up 'ACTIVO(A)' by its text). PP/PA/AN: charges (FillByPC). AN also annulled
-- documents and movements. SO/AU: material requests. ME/MN: mail sent / not sent.
INSERT INTO Estatus (estatus_id, estatus_dsc) VALUES
    ('AC', 'ACTIVO(A)'),
    ('IN', 'INACTIVO(A)'),
    ('PP', 'PENDIENTE DE PAGO'),
    ('PA', 'PAGADO'),
    ('AN', 'ANULADO'),
    ('SO', 'SOLICITADO'),
    ('AU', 'AUTORIZADO'),
    ('ME', 'MAIL ENVIADO'),
    ('MN', 'MAIL NO ENVIADO');

-- ---------------------------------------------------------------- support lists

INSERT INTO Soporte_Secciones (seccion) VALUES ('A'), ('B'), ('C'), ('D');

INSERT INTO Soporte_Genero (genero_id, genero_dsc) VALUES
    ('M', 'MASCULINO'),
    ('F', 'FEMENINO');

INSERT INTO Soporte_Responsables (id_responsable, responable_dsc) VALUES
    ('P', 'PADRE'),
    ('M', 'MADRE'),
    ('E', 'ENCARGADO');

INSERT INTO Soporte_Estados_Civiles (estado_civil_id, estado_civil_dsc) VALUES
    ('S', 'SOLTERO(A)'),
    ('C', 'CASADO(A)'),
    ('U', 'UNIDO(A)'),
    ('D', 'DIVORCIADO(A)'),
    ('V', 'VIUDO(A)');

INSERT INTO Soporte_Tipos_Sangre (tipo_sangre) VALUES
    ('O+'), ('O-'), ('A+'), ('A-'), ('B+'), ('B-'), ('AB+'), ('AB-');

INSERT INTO Soporte_Formas_Pago (forma_pago_dsc) VALUES
    ('EFECTIVO'),
    ('CHEQUE'),
    ('TARJETA DE CREDITO'),
    ('TARJETA DE DEBITO'),
    ('DEPOSITO'),
    ('TRANSFERENCIA');

INSERT INTO Soporte_Modalidades (modalidad_dsc) VALUES
    ('PRESENCIAL'),
    ('A DISTANCIA');

INSERT INTO Soporte_Observaciones_Academicas (observaciones_dsc) VALUES
    ('EXCELENTE'),
    ('MUY BUENO'),
    ('BUENO'),
    ('DEBE MEJORAR');

-- Document types the code compares: FV invoices, RE receipts; NC credit notes (SP_INSERT_NC).
INSERT INTO Tipo_Documentos (tipo_doc_id, tipo_doc_dsc, operacion) VALUES
    ('FV', 'FACTURA', 'C'),
    ('RE', 'RECIBO', 'C'),
    ('NC', 'NOTA DE CREDITO', 'A');

-- The academic periods: the grade columns are P1_ .. P4_, period ids 1 to 4.
INSERT INTO Soporte_Periodos_Academicos (periodo_id, periodo_dsc, estatus_id) VALUES
    ('1', 'PRIMER BIMESTRE', 'AC'),
    ('2', 'SEGUNDO BIMESTRE', 'IN'),
    ('3', 'TERCER BIMESTRE', 'IN'),
    ('4', 'CUARTO BIMESTRE', 'IN');

-- ---------------------------------------------------------------- options of the ribbon
-- llave = the ribbon tool's key in frmMain, formulario = the form it opens. Notas opens the
-- aspects screen (frmGruposMateriasAspectosMaestros, every row for the administrator): frmNotas
-- takes its aspect (Tag) and section (lblSeccion2) from that screen's double click.
INSERT INTO Soporte_Opciones (opcion_dsc, llave, modulo, formulario) VALUES
    ('Colegios',                 'grpGeneralesColegios',                     'GENERALES', 'frmColegios'),
    ('Ciclos Escolares',         'grpGeneralesCiclosEscolares',              'GENERALES', 'frmCiclos'),
    ('Grupos',                   'grpGeneralesGrupos',                       'GENERALES', 'frmGrupos'),
    ('Empresas',                 'grpGeneralesEmpresas',                     'GENERALES', 'frmEmpresas'),
    ('Documentos',               'grpGeneralesDocumentos',                   'GENERALES', 'frmEmpresasResoluciones'),
    ('Idiomas',                  'grpGeneralesIdiomas',                      'GENERALES', 'frmIdiomas'),
    ('Nacionalidades',           'grpGeneralesNacionalidades',               'GENERALES', 'frmNacionalidades'),
    ('Profesiones',              'grpGeneralesProfesiones',                  'GENERALES', 'frmProfesiones'),
    ('Regiones',                 'grpGeneralesRegiones',                     'GENERALES', 'frmRegiones'),
    ('Religiones',               'grpGeneralesReligiones',                   'GENERALES', 'frmReligiones'),
    ('Medios Publicitarios',     'grpGeneralesMediosPublicitarios',          'GENERALES', 'frmMediosPublicitarios'),
    ('Mensajes',                 'grpGeneralesMensajes',                     'GENERALES', 'frmMensajes'),
    ('Materiales',               'grpGeneralesMateriales',                   'GENERALES', 'frmMateriales'),
    ('Alumnos',                  'grpControlAlumnosAlumnos',                 'CONTROL ALUMNOS', 'frmAlumnos'),
    ('Familias',                 'grpControlAlumnosFamilias',                'CONTROL ALUMNOS', 'frmFamilias'),
    ('Admisiones',               'grpControlAlumnosAdmisiones',              'CONTROL ALUMNOS', 'frmAdmisiones'),
    ('Inscripciones',            'grpControlAlumnosInscripciones',           'CONTROL ALUMNOS', 'frmInscripciones'),
    ('Cambios de Grupo',         'grpControlAlumnosCambiosdeGrupo',          'CONTROL ALUMNOS', 'frmCambiosdeGrupo'),
    ('Retiros y Bajas',          'grpControlAlumnosRetirosyBajas',           'CONTROL ALUMNOS', 'frmInscripciones'),
    ('Materias',                 'grpControlAcademicoMaterias',              'CONTROL ACADEMICO', 'frmMaterias'),
    ('Aspectos',                 'grpControlAcademicoAspectos',              'CONTROL ACADEMICO', 'frmAspectosEvaluacion'),
    ('Observaciones',            'grpControlAcademicoObservaciones',         'CONTROL ACADEMICO', 'frmObservacionesAcademicas'),
    ('Grupos/Materias',          'grpControlAcademicoGruposMaterias',        'CONTROL ACADEMICO', 'frmGruposMaterias'),
    ('Materias/Aspectos',        'grpControlAcademicoMateriasAspectos',      'CONTROL ACADEMICO', 'frmGruposMateriasAspectos'),
    ('Materias/Maestros',        'grpControlAcademicoMateriasMaestros',      'CONTROL ACADEMICO', 'frmGruposMateriasMaestros'),
    ('Notas',                    'grpControlAcademicoNotas',                 'CONTROL ACADEMICO', 'frmGruposMateriasAspectosMaestros'),
    ('Boletas',                  'grpControlAcademicoBoletas',               'CONTROL ACADEMICO', 'frmConsultaFiltrosBoletas'),
    ('Solicitudes de Material',  'grpControlAcademicoSolicitudesdeMaterial', 'CONTROL ACADEMICO', 'frmMaterialesSolicitudes'),
    ('Notas Coordinación',       'grpCoordinacionNotas',                     'COORDINACION', 'frmConsultaInscripciones'),
    ('Consulta Notas',           'grpCoordinacionConsultaNotas',             'COORDINACION', 'frmGruposMateriasAspectosMaestrosCoordinadores'),
    ('Consulta Notas Alumno',    'grpCoordinacionConsultaNotasAlumno',       'COORDINACION', 'frmConsultaNotas'),
    ('Consulta Avance',          'grpCoordinacionConsultaNotasAvance',       'COORDINACION', 'frmConsultaNotasAvance'),
    ('Consulta Maestros',        'grpCoordinacionConsultaMaestros',          'COORDINACION', 'frmCoordinadoresMaestros'),
    ('Consulta Tareas',          'grpCoordinacionConsultaTareas',            'COORDINACION', 'frmCoordinadoresMaestrosTareas'),
    ('Tareas Entregadas',        'grpCoordinacionTareasEntregadas',          'COORDINACION', 'frmNotasTareasEstadistica'),
    ('Conceptos',                'grpPagosYCobrosConceptos',                 'PAGOS Y COBROS', 'frmConceptos'),
    ('Documentos Válidos',       'grpPagosYCobrosDocumentosValidos',         'PAGOS Y COBROS', 'frmDocumentosValidos'),
    ('Planes de Pago',           'grpPagosYCobrosPlanesdePago',              'PAGOS Y COBROS', 'frmGruposPlanesPago'),
    ('Cuenta por Cobrar',        'grpPagosYCobrosCuentaPorCobrar',           'PAGOS Y COBROS', 'frmCuentaPorCobrar'),
    ('Facturas y Recibos',       'grpPagosYCobrosFacturasYRecibos',          'PAGOS Y COBROS', 'frmFacturasRecibos'),
    ('Notas de Crédito',         'grpNotasdeCredito',                        'PAGOS Y COBROS', 'frmNotasCredito'),
    ('Bancos',                   'grpGastosBancos',                          'GASTOS', 'frmBancos'),
    ('Cuentas Bancarias',        'grpGastosCuentasBancarias',                'GASTOS', 'frmCuentasBancarias'),
    ('Cuentas Contables',        'grpGastosCuentasContables',                'GASTOS', 'frmCuentasContables'),
    ('Terceros',                 'grpGastosTerceros',                        'GASTOS', 'frmTerceros'),
    ('Cheques',                  'grpGastosCheques',                         'GASTOS', 'frmBancosMovimientos'),
    ('Enfermedades',             'grpEnfermeriaEnfermedades',                'ENFERMERIA', 'frmEnfermedades'),
    ('Medicamentos',             'grpEnfermeriaMedicamentos',                'ENFERMERIA', 'frmMedicamentos'),
    ('Centros Médicos',          'grpEnfermeriaCentrosMedicos',              'ENFERMERIA', 'frmCentrosMedicos'),
    ('Servicios de Emergencias', 'grpEnfermeriaServiciosdeEmergencias',      'ENFERMERIA', 'frmServiciosEmergencias'),
    ('Tipos de Transporte',      'grpTransporteTiposdeTransporte',           'TRANSPORTE', 'frmTiposTransporte'),
    ('Buses',                    'grpTransporteBuses',                       'TRANSPORTE', 'frmBusesTransporte'),
    ('Horarios',                 'grpTransporteHorarios',                    'TRANSPORTE', 'frmHorariosTransporte'),
    ('Asignación',               'grpTransporteAsignacion',                  'TRANSPORTE', 'frmAlumnosTransporte'),
    ('Usuarios',                 'grpSeguridadUsuarios',                     'SEGURIDAD', 'frmUsuarios'),
    ('Perfiles',                 'grpSeguridadPerfiles',                     'SEGURIDAD', 'frmPerfiles'),
    ('Accesos',                  'grpSeguridadAccesos',                      'SEGURIDAD', 'frmPerfilesOpciones');

-- Forms that check the profile's rights (g_valida_acceso) but no ribbon tool opens: the
-- teacher's screen and the forms it opens. Their llave is no tool key, so frmMain's ribbon
-- skips them.
INSERT INTO Soporte_Opciones (opcion_dsc, llave, modulo, formulario) VALUES
    ('Pantalla del Maestro',     'frmGruposMateriasAspectosMaestros',                'MAESTROS', 'frmGruposMateriasAspectosMaestros'),
    ('Planificaciones',          'frmGruposMateriasAspectosMaestrosPlanificaciones', 'MAESTROS', 'frmGruposMateriasAspectosMaestrosPlanificaciones'),
    ('Tareas',                   'frmNotasTareas',                                   'MAESTROS', 'frmNotasTareas');

-- ---------------------------------------------------------------- profiles and the administrator

INSERT INTO Seguridad_Perfiles (perfil_dsc) VALUES
    ('ADMINISTRADOR'),
    ('DIRECTOR ACADEMICO'),
    ('COORDINADOR'),
    ('MAESTRO');

-- The administrator profile has every option, with add, modify and delete.
INSERT INTO Seguridad_Perfiles_Opciones (perfil_id, opcion_id, agregar, actualizar, eliminar)
SELECT p.perfil_id, o.opcion_id, true, true, true
FROM Seguridad_Perfiles p
CROSS JOIN Soporte_Opciones o
WHERE p.perfil_dsc = 'ADMINISTRADOR'
ORDER BY o.opcion_id;

-- The teacher profile: the teacher's screen (grades), plans, tasks and material requests.
INSERT INTO Seguridad_Perfiles_Opciones (perfil_id, opcion_id, agregar, actualizar, eliminar)
SELECT p.perfil_id, o.opcion_id, true, true, true
FROM Seguridad_Perfiles p
CROSS JOIN Soporte_Opciones o
WHERE p.perfil_dsc = 'MAESTRO'
  AND o.formulario IN ('frmGruposMateriasAspectosMaestros', 'frmGruposMateriasAspectosMaestrosPlanificaciones',
                       'frmNotasTareas', 'frmMaterialesSolicitudes')
ORDER BY o.opcion_id;

-- The coordinator profile: the coordination consultations, without add, modify or delete.
INSERT INTO Seguridad_Perfiles_Opciones (perfil_id, opcion_id, agregar, actualizar, eliminar)
SELECT p.perfil_id, o.opcion_id, false, false, false
FROM Seguridad_Perfiles p
CROSS JOIN Soporte_Opciones o
WHERE p.perfil_dsc = 'COORDINADOR'
  AND o.modulo = 'COORDINACION'
ORDER BY o.opcion_id;

-- usuario admin, password admin (stored by sp_seguridad_usuarios_insert as it stores every
-- password).
SELECT sp_seguridad_usuarios_insert(
    maestro_nombre => 'ADMINISTRADOR',
    usuario_dsc => 'admin',
    usuario_pwd_encrypt => 'admin',
    perfil_id => (SELECT perfil_id FROM Seguridad_Perfiles WHERE perfil_dsc = 'ADMINISTRADOR'),
    estatus_id => 'AC');

-- ---------------------------------------------------------------- school, cycles

INSERT INTO Colegios (colegio_dsc, colegio_direccion, colegio_telefonos, colegio_email, pct_mora)
VALUES ('COLEGIO', NULL, NULL, NULL, 0);

-- The active cycle (this year) and the next one.
INSERT INTO Ciclos (ciclo_dsc, estatus_id) VALUES
    (extract(year FROM current_date)::text, 'AC'),
    ((extract(year FROM current_date) + 1)::text, 'IN');
