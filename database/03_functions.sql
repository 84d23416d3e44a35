-- Stored procedures of the garsaza database as PostgreSQL functions (PostgreSQL 15).
-- Each has the procedure's name and its parameters' names without '@'; OUTPUT parameters are
-- OUT parameters. The SQL Server stand-in calls them as SELECT * FROM name(p => value, ...)
-- with the parameters the client sent, so every input parameter has a default (a parameter the
-- client leaves as Nothing is not sent and takes NULL). Parameter types follow the SqlDbType
-- the callers declare (Int/SmallInt -> integer, Decimal -> numeric, NVarChar/Char -> citext,
-- DateTime/Date -> timestamp, Bit -> boolean, Image/VarBinary -> bytea); values are converted
-- to the columns' types inside. Procedures that return nothing return void.
-- Inside the functions, table columns are always qualified, and '#variable_conflict
-- use_variable' makes a bare name mean the parameter.

CREATE EXTENSION IF NOT EXISTS pgcrypto;

-- ================================================================ security

-- @error = 1 when the user exists and the password matches the one stored by
-- sp_seguridad_usuarios_insert/update; 0 otherwise.
CREATE FUNCTION sp_seguridad_usuarios_checkpass(
    uid citext DEFAULT NULL,
    pwd citext DEFAULT NULL,
    OUT error integer)
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    IF EXISTS (SELECT 1 FROM Maestros m
               WHERE m.usuario = uid
                 AND m.pwd_encrypt IS NOT NULL
                 AND m.pwd_encrypt = crypt(COALESCE(pwd, ''), m.pwd_encrypt)) THEN
        error := 1;
    ELSE
        error := 0;
    END IF;
END;
$$;

-- Adds a user. The password typed in the form arrives in usuario_pwd_encrypt and is stored
-- as a bcrypt hash; usuario_pwd (which the form leaves unsent) goes to pwd as it comes.
CREATE FUNCTION sp_seguridad_usuarios_insert(
    maestro_nombre      citext DEFAULT NULL,
    usuario_dsc         citext DEFAULT NULL,
    usuario_pwd_encrypt citext DEFAULT NULL,
    perfil_id           integer DEFAULT NULL,
    estatus_id          citext DEFAULT NULL,
    usuario_pwd         citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Maestros (maestro_nombre, usuario, pwd, pwd_encrypt, estatus_id, perfil_id)
    VALUES (maestro_nombre, usuario_dsc, usuario_pwd,
            CASE WHEN usuario_pwd_encrypt IS NULL THEN NULL
                 ELSE crypt(usuario_pwd_encrypt, gen_salt('bf')) END,
            NULLIF(estatus_id, ''), perfil_id);
END;
$$;

CREATE FUNCTION sp_seguridad_usuarios_update(
    maestro_id          integer DEFAULT NULL,
    maestro_nombre      citext DEFAULT NULL,
    usuario_dsc         citext DEFAULT NULL,
    usuario_pwd_encrypt citext DEFAULT NULL,
    perfil_id           integer DEFAULT NULL,
    estatus_id          citext DEFAULT NULL,
    usuario_pwd         citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    UPDATE Maestros m
       SET maestro_nombre = sp_seguridad_usuarios_update.maestro_nombre,
           usuario = usuario_dsc,
           pwd = usuario_pwd,
           pwd_encrypt = CASE WHEN usuario_pwd_encrypt IS NULL THEN m.pwd_encrypt
                              ELSE crypt(usuario_pwd_encrypt, gen_salt('bf')) END,
           estatus_id = NULLIF(sp_seguridad_usuarios_update.estatus_id, ''),
           perfil_id = sp_seguridad_usuarios_update.perfil_id
     WHERE m.maestro_id = sp_seguridad_usuarios_update.maestro_id;
END;
$$;

CREATE FUNCTION sp_coordinador_maestro_inserta(
    coordinador_id integer DEFAULT NULL,
    maestro_id     integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Maestros_Coordinadores (coordinador_id, maestro_id)
    VALUES (coordinador_id, maestro_id);
END;
$$;

-- ================================================================ schools

CREATE FUNCTION sp_colegios_inserta(
    colegio_dsc       citext DEFAULT NULL,
    colegio_direccion citext DEFAULT NULL,
    colegio_telefonos citext DEFAULT NULL,
    colegio_email     citext DEFAULT NULL,
    pct_mora          numeric DEFAULT NULL,
    logo              bytea   DEFAULT NULL,
    imagen_fondo      bytea   DEFAULT NULL,
    email_smtp_server citext DEFAULT NULL,
    email_password    citext DEFAULT NULL,
    email_puerto      integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Colegios (colegio_dsc, colegio_direccion, colegio_telefonos, colegio_email, pct_mora,
                          logo, imagen_fondo, email_smtp_server, email_password, email_puerto)
    VALUES (colegio_dsc, colegio_direccion, colegio_telefonos, colegio_email, pct_mora,
            logo, imagen_fondo, email_smtp_server, email_password, email_puerto);
END;
$$;

CREATE FUNCTION sp_colegios_actualiza(
    colegio_id        integer DEFAULT NULL,
    colegio_dsc       citext DEFAULT NULL,
    colegio_direccion citext DEFAULT NULL,
    colegio_telefonos citext DEFAULT NULL,
    colegio_email     citext DEFAULT NULL,
    pct_mora          numeric DEFAULT NULL,
    logo              bytea   DEFAULT NULL,
    imagen_fondo      bytea   DEFAULT NULL,
    email_smtp_server citext DEFAULT NULL,
    email_password    citext DEFAULT NULL,
    email_puerto      integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    UPDATE Colegios c
       SET colegio_dsc = sp_colegios_actualiza.colegio_dsc,
           colegio_direccion = sp_colegios_actualiza.colegio_direccion,
           colegio_telefonos = sp_colegios_actualiza.colegio_telefonos,
           colegio_email = sp_colegios_actualiza.colegio_email,
           pct_mora = sp_colegios_actualiza.pct_mora,
           logo = sp_colegios_actualiza.logo,
           imagen_fondo = sp_colegios_actualiza.imagen_fondo,
           email_smtp_server = sp_colegios_actualiza.email_smtp_server,
           email_password = sp_colegios_actualiza.email_password,
           email_puerto = sp_colegios_actualiza.email_puerto
     WHERE c.colegio_id = sp_colegios_actualiza.colegio_id;
END;
$$;

-- ================================================================ families

CREATE FUNCTION sp_famila_inserta(
    codigo_alterno              citext DEFAULT NULL,
    padre_nombres               citext DEFAULT NULL,
    padre_celular               citext DEFAULT NULL,
    padre_profesion_id          citext DEFAULT NULL,
    padre_estado_civil          citext DEFAULT NULL,
    padre_empresa               citext DEFAULT NULL,
    padre_empresa_telefono      citext DEFAULT NULL,
    padre_direccion_casa        citext DEFAULT NULL,
    padre_email                 citext DEFAULT NULL,
    padre_casa_telefono         citext DEFAULT NULL,
    padre_empresa_direccion     citext DEFAULT NULL,
    padre_dpi                   citext DEFAULT NULL,
    madre_nombres               citext DEFAULT NULL,
    madre_celular               citext DEFAULT NULL,
    madre_profesion_id          citext DEFAULT NULL,
    madre_estado_civil          citext DEFAULT NULL,
    madre_empresa               citext DEFAULT NULL,
    madre_empresa_telefono      citext DEFAULT NULL,
    madre_direccion_casa        citext DEFAULT NULL,
    madre_email                 citext DEFAULT NULL,
    madre_casa_telefono         citext DEFAULT NULL,
    madre_empresa_direccion     citext DEFAULT NULL,
    madre_dpi                   citext DEFAULT NULL,
    encargado_nombres           citext DEFAULT NULL,
    encargado_celular           citext DEFAULT NULL,
    encargado_profesion_id      citext DEFAULT NULL,
    encargado_estado_civil      citext DEFAULT NULL,
    encargado_empresa           citext DEFAULT NULL,
    encargado_empresa_telefono  citext DEFAULT NULL,
    encargado_direccion_casa    citext DEFAULT NULL,
    encargado_email             citext DEFAULT NULL,
    encargado_casa_telefono     citext DEFAULT NULL,
    encargado_empresa_direccion citext DEFAULT NULL,
    encargado_dpi               citext DEFAULT NULL,
    responsable_cuenta          citext DEFAULT NULL,
    factura_nombre              citext DEFAULT NULL,
    factura_nit                 citext DEFAULT NULL,
    factura_direccion           citext DEFAULT NULL,
    no_mostrar_notas            boolean DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Familias (codigo_alterno, padre_nombres, padre_celular, padre_profesion_id, padre_estado_civil,
        padre_empresa, padre_empresa_telefono, padre_direccion_casa, padre_email, padre_casa_telefono,
        padre_empresa_direccion, padre_dpi, madre_nombres, madre_celular, madre_profesion_id, madre_estado_civil,
        madre_empresa, madre_empresa_telefono, madre_direccion_casa, madre_email, madre_casa_telefono,
        madre_empresa_direccion, madre_dpi, encargado_nombres, encargado_celular, encargado_profesion_id,
        encargado_estado_civil, encargado_empresa, encargado_empresa_telefono, encargado_direccion_casa,
        encargado_email, encargado_casa_telefono, encargado_empresa_direccion, encargado_dpi,
        responsable_cuenta, factura_nombre, factura_nit, factura_direccion, no_mostrar_notas)
    VALUES (NULLIF(codigo_alterno, ''), padre_nombres, padre_celular, NULLIF(padre_profesion_id, '')::smallint,
        NULLIF(padre_estado_civil, ''), padre_empresa, padre_empresa_telefono, padre_direccion_casa, padre_email,
        padre_casa_telefono, padre_empresa_direccion, padre_dpi, madre_nombres, madre_celular,
        NULLIF(madre_profesion_id, '')::smallint, NULLIF(madre_estado_civil, ''), madre_empresa,
        madre_empresa_telefono, madre_direccion_casa, madre_email, madre_casa_telefono,
        madre_empresa_direccion, madre_dpi, encargado_nombres, encargado_celular,
        NULLIF(encargado_profesion_id, '')::smallint, NULLIF(encargado_estado_civil, ''), encargado_empresa,
        encargado_empresa_telefono, encargado_direccion_casa, encargado_email, encargado_casa_telefono,
        encargado_empresa_direccion, encargado_dpi, NULLIF(responsable_cuenta, ''), factura_nombre,
        factura_nit, factura_direccion, no_mostrar_notas);
END;
$$;

CREATE FUNCTION sp_famila_actualiza(
    familia_id                  integer DEFAULT NULL,
    codigo_alterno              citext DEFAULT NULL,
    padre_nombres               citext DEFAULT NULL,
    padre_celular               citext DEFAULT NULL,
    padre_profesion_id          citext DEFAULT NULL,
    padre_estado_civil          citext DEFAULT NULL,
    padre_empresa               citext DEFAULT NULL,
    padre_empresa_telefono      citext DEFAULT NULL,
    padre_direccion_casa        citext DEFAULT NULL,
    padre_email                 citext DEFAULT NULL,
    padre_casa_telefono         citext DEFAULT NULL,
    padre_empresa_direccion     citext DEFAULT NULL,
    padre_dpi                   citext DEFAULT NULL,
    madre_nombres               citext DEFAULT NULL,
    madre_celular               citext DEFAULT NULL,
    madre_profesion_id          citext DEFAULT NULL,
    madre_estado_civil          citext DEFAULT NULL,
    madre_empresa               citext DEFAULT NULL,
    madre_empresa_telefono      citext DEFAULT NULL,
    madre_direccion_casa        citext DEFAULT NULL,
    madre_email                 citext DEFAULT NULL,
    madre_casa_telefono         citext DEFAULT NULL,
    madre_empresa_direccion     citext DEFAULT NULL,
    madre_dpi                   citext DEFAULT NULL,
    encargado_nombres           citext DEFAULT NULL,
    encargado_celular           citext DEFAULT NULL,
    encargado_profesion_id      citext DEFAULT NULL,
    encargado_estado_civil      citext DEFAULT NULL,
    encargado_empresa           citext DEFAULT NULL,
    encargado_empresa_telefono  citext DEFAULT NULL,
    encargado_direccion_casa    citext DEFAULT NULL,
    encargado_email             citext DEFAULT NULL,
    encargado_casa_telefono     citext DEFAULT NULL,
    encargado_empresa_direccion citext DEFAULT NULL,
    encargado_dpi               citext DEFAULT NULL,
    responsable_cuenta          citext DEFAULT NULL,
    factura_nombre              citext DEFAULT NULL,
    factura_nit                 citext DEFAULT NULL,
    factura_direccion           citext DEFAULT NULL,
    no_mostrar_notas            boolean DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Familias f
       SET codigo_alterno = NULLIF(sp_famila_actualiza.codigo_alterno, ''),
           padre_nombres = sp_famila_actualiza.padre_nombres,
           padre_celular = sp_famila_actualiza.padre_celular,
           padre_profesion_id = NULLIF(sp_famila_actualiza.padre_profesion_id, '')::smallint,
           padre_estado_civil = NULLIF(sp_famila_actualiza.padre_estado_civil, ''),
           padre_empresa = sp_famila_actualiza.padre_empresa,
           padre_empresa_telefono = sp_famila_actualiza.padre_empresa_telefono,
           padre_direccion_casa = sp_famila_actualiza.padre_direccion_casa,
           padre_email = sp_famila_actualiza.padre_email,
           padre_casa_telefono = sp_famila_actualiza.padre_casa_telefono,
           padre_empresa_direccion = sp_famila_actualiza.padre_empresa_direccion,
           padre_dpi = sp_famila_actualiza.padre_dpi,
           madre_nombres = sp_famila_actualiza.madre_nombres,
           madre_celular = sp_famila_actualiza.madre_celular,
           madre_profesion_id = NULLIF(sp_famila_actualiza.madre_profesion_id, '')::smallint,
           madre_estado_civil = NULLIF(sp_famila_actualiza.madre_estado_civil, ''),
           madre_empresa = sp_famila_actualiza.madre_empresa,
           madre_empresa_telefono = sp_famila_actualiza.madre_empresa_telefono,
           madre_direccion_casa = sp_famila_actualiza.madre_direccion_casa,
           madre_email = sp_famila_actualiza.madre_email,
           madre_casa_telefono = sp_famila_actualiza.madre_casa_telefono,
           madre_empresa_direccion = sp_famila_actualiza.madre_empresa_direccion,
           madre_dpi = sp_famila_actualiza.madre_dpi,
           encargado_nombres = sp_famila_actualiza.encargado_nombres,
           encargado_celular = sp_famila_actualiza.encargado_celular,
           encargado_profesion_id = NULLIF(sp_famila_actualiza.encargado_profesion_id, '')::smallint,
           encargado_estado_civil = NULLIF(sp_famila_actualiza.encargado_estado_civil, ''),
           encargado_empresa = sp_famila_actualiza.encargado_empresa,
           encargado_empresa_telefono = sp_famila_actualiza.encargado_empresa_telefono,
           encargado_direccion_casa = sp_famila_actualiza.encargado_direccion_casa,
           encargado_email = sp_famila_actualiza.encargado_email,
           encargado_casa_telefono = sp_famila_actualiza.encargado_casa_telefono,
           encargado_empresa_direccion = sp_famila_actualiza.encargado_empresa_direccion,
           encargado_dpi = sp_famila_actualiza.encargado_dpi,
           responsable_cuenta = NULLIF(sp_famila_actualiza.responsable_cuenta, ''),
           factura_nombre = sp_famila_actualiza.factura_nombre,
           factura_nit = sp_famila_actualiza.factura_nit,
           factura_direccion = sp_famila_actualiza.factura_direccion,
           no_mostrar_notas = sp_famila_actualiza.no_mostrar_notas
     WHERE f.familia_id = p;
END;
$$;

-- ================================================================ students

CREATE FUNCTION sp_alumno_inserta(
    familia_id                            integer DEFAULT NULL,
    codigo_alterno                        citext DEFAULT NULL,
    alumno_nombres                        citext DEFAULT NULL,
    alumno_apellidos                      citext DEFAULT NULL,
    alumno_fecha_nac                      timestamp DEFAULT NULL,
    alumno_fotografia                     bytea DEFAULT NULL,
    alumno_direccion                      citext DEFAULT NULL,
    alumno_email                          citext DEFAULT NULL,
    religion_id                           integer DEFAULT NULL,
    nacionalidad_id                       integer DEFAULT NULL,
    alumno_medico_nombre                  citext DEFAULT NULL,
    alumno_medico_direccion               citext DEFAULT NULL,
    alumno_medico_telefonos               citext DEFAULT NULL,
    alumno_medico_hospital                citext DEFAULT NULL,
    alumno_tipo_sangre                    citext DEFAULT NULL,
    alumno_servicio_emergencia            citext DEFAULT NULL,
    alumno_servicio_emergencia_afiliacion citext DEFAULT NULL,
    alumno_servicio_emergencia_telefono   citext DEFAULT NULL,
    file_emergencia                       bytea DEFAULT NULL,
    fecha_ultima_actualizacion            timestamp DEFAULT NULL,
    alumno_genero                         citext DEFAULT NULL,
    alumno_vive_con                       citext DEFAULT NULL,
    modalidad_id                          integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos (familia_id, codigo_alterno, alumno_nombres, alumno_apellidos, alumno_fecha_nac,
        alumno_fotografia, alumno_direccion, alumno_email, religion_id, nacionalidad_id, alumno_medico_nombre,
        alumno_medico_direccion, alumno_medico_telefonos, alumno_medico_hospital, alumno_tipo_sangre,
        alumno_servicio_emergencia, alumno_servicio_emergencia_afiliacion, alumno_servicio_emergencia_telefono,
        file_emergencia, fecha_ultima_actualizacion, alumno_genero, alumno_vive_con, modalidad_id)
    VALUES (familia_id, NULLIF(codigo_alterno, ''), alumno_nombres, alumno_apellidos, alumno_fecha_nac,
        alumno_fotografia, alumno_direccion, alumno_email, religion_id, nacionalidad_id, alumno_medico_nombre,
        alumno_medico_direccion, alumno_medico_telefonos, alumno_medico_hospital, NULLIF(alumno_tipo_sangre, ''),
        alumno_servicio_emergencia, alumno_servicio_emergencia_afiliacion, alumno_servicio_emergencia_telefono,
        file_emergencia, COALESCE(fecha_ultima_actualizacion, date_trunc('second', localtimestamp)), NULLIF(alumno_genero, ''),
        NULLIF(alumno_vive_con, ''), modalidad_id);
END;
$$;

CREATE FUNCTION sp_alumno_actualiza(
    alumno_id                             integer DEFAULT NULL,
    familia_id                            integer DEFAULT NULL,
    codigo_alterno                        citext DEFAULT NULL,
    alumno_nombres                        citext DEFAULT NULL,
    alumno_apellidos                      citext DEFAULT NULL,
    alumno_fecha_nac                      timestamp DEFAULT NULL,
    alumno_fotografia                     bytea DEFAULT NULL,
    alumno_direccion                      citext DEFAULT NULL,
    alumno_email                          citext DEFAULT NULL,
    religion_id                           integer DEFAULT NULL,
    nacionalidad_id                       integer DEFAULT NULL,
    alumno_medico_nombre                  citext DEFAULT NULL,
    alumno_medico_direccion               citext DEFAULT NULL,
    alumno_medico_telefonos               citext DEFAULT NULL,
    alumno_medico_hospital                citext DEFAULT NULL,
    alumno_tipo_sangre                    citext DEFAULT NULL,
    alumno_servicio_emergencia            citext DEFAULT NULL,
    alumno_servicio_emergencia_afiliacion citext DEFAULT NULL,
    alumno_servicio_emergencia_telefono   citext DEFAULT NULL,
    file_emergencia                       bytea DEFAULT NULL,
    fecha_ultima_actualizacion            timestamp DEFAULT NULL,
    alumno_genero                         citext DEFAULT NULL,
    alumno_vive_con                       citext DEFAULT NULL,
    modalidad_id                          integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Alumnos a
       SET familia_id = sp_alumno_actualiza.familia_id,
           codigo_alterno = NULLIF(sp_alumno_actualiza.codigo_alterno, ''),
           alumno_nombres = sp_alumno_actualiza.alumno_nombres,
           alumno_apellidos = sp_alumno_actualiza.alumno_apellidos,
           alumno_fecha_nac = sp_alumno_actualiza.alumno_fecha_nac,
           alumno_fotografia = sp_alumno_actualiza.alumno_fotografia,
           alumno_direccion = sp_alumno_actualiza.alumno_direccion,
           alumno_email = sp_alumno_actualiza.alumno_email,
           religion_id = sp_alumno_actualiza.religion_id,
           nacionalidad_id = sp_alumno_actualiza.nacionalidad_id,
           alumno_medico_nombre = sp_alumno_actualiza.alumno_medico_nombre,
           alumno_medico_direccion = sp_alumno_actualiza.alumno_medico_direccion,
           alumno_medico_telefonos = sp_alumno_actualiza.alumno_medico_telefonos,
           alumno_medico_hospital = sp_alumno_actualiza.alumno_medico_hospital,
           alumno_tipo_sangre = NULLIF(sp_alumno_actualiza.alumno_tipo_sangre, ''),
           alumno_servicio_emergencia = sp_alumno_actualiza.alumno_servicio_emergencia,
           alumno_servicio_emergencia_afiliacion = sp_alumno_actualiza.alumno_servicio_emergencia_afiliacion,
           alumno_servicio_emergencia_telefono = sp_alumno_actualiza.alumno_servicio_emergencia_telefono,
           file_emergencia = sp_alumno_actualiza.file_emergencia,
           fecha_ultima_actualizacion = COALESCE(sp_alumno_actualiza.fecha_ultima_actualizacion, date_trunc('second', localtimestamp)),
           alumno_genero = NULLIF(sp_alumno_actualiza.alumno_genero, ''),
           alumno_vive_con = NULLIF(sp_alumno_actualiza.alumno_vive_con, ''),
           modalidad_id = sp_alumno_actualiza.modalidad_id
     WHERE a.alumno_id = p;
END;
$$;

CREATE FUNCTION sp_alumno_enfermedad_inserta(
    alumno_id     integer DEFAULT NULL,
    enfermedad_id integer DEFAULT NULL,
    observaciones citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Enfermedades (alumno_id, enfermedad_id, observaciones)
    VALUES (alumno_id, enfermedad_id, observaciones);
END;
$$;

CREATE FUNCTION sp_alumno_medicamento_inserta(
    alumno_id      integer DEFAULT NULL,
    medicamento_id integer DEFAULT NULL,
    observaciones  citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Medicamentos (alumno_id, medicamento_id, observaciones)
    VALUES (alumno_id, medicamento_id, observaciones);
END;
$$;

-- ================================================================ admissions

CREATE FUNCTION sp_alumno_admision_inserta(
    fecha_inicio                  timestamp DEFAULT NULL,
    paso_1_padre_nombre           citext DEFAULT NULL,
    paso_1_padre_dpi              citext DEFAULT NULL,
    paso_1_padre_email            citext DEFAULT NULL,
    paso_1_padre_telefono         citext DEFAULT NULL,
    paso_1_madre_nombre           citext DEFAULT NULL,
    paso_1_madre_dpi              citext DEFAULT NULL,
    paso_1_madre_email            citext DEFAULT NULL,
    paso_1_madre_telefono         citext DEFAULT NULL,
    paso_1_encargado_nombre       citext DEFAULT NULL,
    paso_1_encargado_dpi          citext DEFAULT NULL,
    paso_1_encargado_email        citext DEFAULT NULL,
    paso_1_encargado_telefono     citext DEFAULT NULL,
    paso_1_alumno_nombre          citext DEFAULT NULL,
    paso_1_alumno_fecha_nac       timestamp DEFAULT NULL,
    paso_1_alumno_grado           integer DEFAULT NULL,
    paso_1_alumno_colegio         citext DEFAULT NULL,
    paso_1_como_se_entero         integer DEFAULT NULL,
    paso_1_otros_comentarios      citext DEFAULT NULL,
    paso_1_fecha_asignada_reunion timestamp DEFAULT NULL,
    paso_1_forma_reunion          citext DEFAULT NULL,
    paso_1_tiene_hermanos         boolean DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Admisiones (fecha_inicio, paso_1_padre_nombre, paso_1_padre_dpi, paso_1_padre_email,
        paso_1_padre_telefono, paso_1_madre_nombre, paso_1_madre_dpi, paso_1_madre_email, paso_1_madre_telefono,
        paso_1_encargado_nombre, paso_1_encargado_dpi, paso_1_encargado_email, paso_1_encargado_telefono,
        paso_1_alumno_nombre, paso_1_alumno_fecha_nac, paso_1_alumno_grado, paso_1_alumno_colegio,
        paso_1_como_se_entero, paso_1_otros_comentarios, paso_1_fecha_asignada_reunion, paso_1_forma_reunion,
        paso_1_tiene_hermanos)
    VALUES (fecha_inicio, paso_1_padre_nombre, paso_1_padre_dpi, paso_1_padre_email,
        paso_1_padre_telefono, paso_1_madre_nombre, paso_1_madre_dpi, paso_1_madre_email, paso_1_madre_telefono,
        paso_1_encargado_nombre, paso_1_encargado_dpi, paso_1_encargado_email, paso_1_encargado_telefono,
        paso_1_alumno_nombre, paso_1_alumno_fecha_nac, paso_1_alumno_grado, paso_1_alumno_colegio,
        paso_1_como_se_entero, paso_1_otros_comentarios, paso_1_fecha_asignada_reunion,
        NULLIF(paso_1_forma_reunion, ''), paso_1_tiene_hermanos);
END;
$$;

CREATE FUNCTION sp_alumno_admision_actualiza(
    admision_id                     integer DEFAULT NULL,
    fecha_inicio                    timestamp DEFAULT NULL,
    paso_1_padre_nombre             citext DEFAULT NULL,
    paso_1_padre_dpi                citext DEFAULT NULL,
    paso_1_padre_email              citext DEFAULT NULL,
    paso_1_padre_telefono           citext DEFAULT NULL,
    paso_1_madre_nombre             citext DEFAULT NULL,
    paso_1_madre_dpi                citext DEFAULT NULL,
    paso_1_madre_email              citext DEFAULT NULL,
    paso_1_madre_telefono           citext DEFAULT NULL,
    paso_1_encargado_nombre         citext DEFAULT NULL,
    paso_1_encargado_dpi            citext DEFAULT NULL,
    paso_1_encargado_email          citext DEFAULT NULL,
    paso_1_encargado_telefono       citext DEFAULT NULL,
    paso_1_alumno_nombre            citext DEFAULT NULL,
    paso_1_alumno_fecha_nac         timestamp DEFAULT NULL,
    paso_1_alumno_grado             integer DEFAULT NULL,
    paso_1_alumno_colegio           citext DEFAULT NULL,
    paso_1_como_se_entero           integer DEFAULT NULL,
    paso_1_otros_comentarios        citext DEFAULT NULL,
    paso_1_fecha_asignada_reunion   timestamp DEFAULT NULL,
    paso_1_forma_reunion            citext DEFAULT NULL,
    paso_1_tiene_hermanos           boolean DEFAULT NULL,
    paso_2_observaciones_reunion    citext DEFAULT NULL,
    paso_2_cuotas                   timestamp DEFAULT NULL,
    paso_2_hoja_solicitud           timestamp DEFAULT NULL,
    paso_2_formulario_desarrollo    boolean DEFAULT NULL,
    paso_2_formulario_referencias   boolean DEFAULT NULL,
    paso_2_formulario_desarrollo_2  boolean DEFAULT NULL,
    paso_2_formulario_referencias_2 boolean DEFAULT NULL,
    paso_2_hoja_solicitud_llena     timestamp DEFAULT NULL,
    paso_2_certificado_nac          timestamp DEFAULT NULL,
    paso_2_numero_recibo            citext DEFAULT NULL,
    paso_2_monto_recibo             numeric DEFAULT NULL,
    paso_2_fecha_recibo             timestamp DEFAULT NULL,
    paso_2_fecha_examen             timestamp DEFAULT NULL,
    paso_2_notas                    citext DEFAULT NULL,
    paso_3_resultados_pruebas       citext DEFAULT NULL,
    paso_3_dpi_padre                boolean DEFAULT NULL,
    paso_3_dpi_madre                boolean DEFAULT NULL,
    paso_3_dpi_encargado            boolean DEFAULT NULL,
    paso_3_certificado_nac          boolean DEFAULT NULL,
    paso_3_certificado_med          boolean DEFAULT NULL,
    paso_3_informe_califica         boolean DEFAULT NULL,
    paso_3_solvencia_colegio        boolean DEFAULT NULL,
    paso_3_fotografia               boolean DEFAULT NULL,
    paso_3_informe_conducta         boolean DEFAULT NULL,
    paso_3_observaciones            citext DEFAULT NULL,
    paso_3_carta_aceptacion         boolean DEFAULT NULL,
    paso_4_aceptado                 boolean DEFAULT NULL,
    paso_4_fecha_entrevista         timestamp DEFAULT NULL,
    paso_4_persona_atendera         citext DEFAULT NULL,
    paso_4_observaciones            citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Alumnos_Admisiones ad
       SET fecha_inicio = sp_alumno_admision_actualiza.fecha_inicio,
           paso_1_padre_nombre = sp_alumno_admision_actualiza.paso_1_padre_nombre,
           paso_1_padre_dpi = sp_alumno_admision_actualiza.paso_1_padre_dpi,
           paso_1_padre_email = sp_alumno_admision_actualiza.paso_1_padre_email,
           paso_1_padre_telefono = sp_alumno_admision_actualiza.paso_1_padre_telefono,
           paso_1_madre_nombre = sp_alumno_admision_actualiza.paso_1_madre_nombre,
           paso_1_madre_dpi = sp_alumno_admision_actualiza.paso_1_madre_dpi,
           paso_1_madre_email = sp_alumno_admision_actualiza.paso_1_madre_email,
           paso_1_madre_telefono = sp_alumno_admision_actualiza.paso_1_madre_telefono,
           paso_1_encargado_nombre = sp_alumno_admision_actualiza.paso_1_encargado_nombre,
           paso_1_encargado_dpi = sp_alumno_admision_actualiza.paso_1_encargado_dpi,
           paso_1_encargado_email = sp_alumno_admision_actualiza.paso_1_encargado_email,
           paso_1_encargado_telefono = sp_alumno_admision_actualiza.paso_1_encargado_telefono,
           paso_1_alumno_nombre = sp_alumno_admision_actualiza.paso_1_alumno_nombre,
           paso_1_alumno_fecha_nac = sp_alumno_admision_actualiza.paso_1_alumno_fecha_nac,
           paso_1_alumno_grado = sp_alumno_admision_actualiza.paso_1_alumno_grado,
           paso_1_alumno_colegio = sp_alumno_admision_actualiza.paso_1_alumno_colegio,
           paso_1_como_se_entero = sp_alumno_admision_actualiza.paso_1_como_se_entero,
           paso_1_otros_comentarios = sp_alumno_admision_actualiza.paso_1_otros_comentarios,
           paso_1_fecha_asignada_reunion = sp_alumno_admision_actualiza.paso_1_fecha_asignada_reunion,
           paso_1_forma_reunion = NULLIF(sp_alumno_admision_actualiza.paso_1_forma_reunion, ''),
           paso_1_tiene_hermanos = sp_alumno_admision_actualiza.paso_1_tiene_hermanos,
           paso_2_observaciones_reunion = sp_alumno_admision_actualiza.paso_2_observaciones_reunion,
           paso_2_cuotas = sp_alumno_admision_actualiza.paso_2_cuotas,
           paso_2_hoja_solicitud = sp_alumno_admision_actualiza.paso_2_hoja_solicitud,
           paso_2_formulario_desarrollo = sp_alumno_admision_actualiza.paso_2_formulario_desarrollo,
           paso_2_formulario_referencias = sp_alumno_admision_actualiza.paso_2_formulario_referencias,
           paso_2_formulario_desarrollo_2 = sp_alumno_admision_actualiza.paso_2_formulario_desarrollo_2,
           paso_2_formulario_referencias_2 = sp_alumno_admision_actualiza.paso_2_formulario_referencias_2,
           paso_2_hoja_solicitud_llena = sp_alumno_admision_actualiza.paso_2_hoja_solicitud_llena,
           paso_2_certificado_nac = sp_alumno_admision_actualiza.paso_2_certificado_nac,
           paso_2_numero_recibo = sp_alumno_admision_actualiza.paso_2_numero_recibo,
           paso_2_monto_recibo = sp_alumno_admision_actualiza.paso_2_monto_recibo,
           paso_2_fecha_recibo = sp_alumno_admision_actualiza.paso_2_fecha_recibo,
           paso_2_fecha_examen = sp_alumno_admision_actualiza.paso_2_fecha_examen,
           paso_2_notas = sp_alumno_admision_actualiza.paso_2_notas,
           paso_3_resultados_pruebas = sp_alumno_admision_actualiza.paso_3_resultados_pruebas,
           paso_3_dpi_padre = sp_alumno_admision_actualiza.paso_3_dpi_padre,
           paso_3_dpi_madre = sp_alumno_admision_actualiza.paso_3_dpi_madre,
           paso_3_dpi_encargado = sp_alumno_admision_actualiza.paso_3_dpi_encargado,
           paso_3_certificado_nac = sp_alumno_admision_actualiza.paso_3_certificado_nac,
           paso_3_certificado_med = sp_alumno_admision_actualiza.paso_3_certificado_med,
           paso_3_informe_califica = sp_alumno_admision_actualiza.paso_3_informe_califica,
           paso_3_solvencia_colegio = sp_alumno_admision_actualiza.paso_3_solvencia_colegio,
           paso_3_fotografia = sp_alumno_admision_actualiza.paso_3_fotografia,
           paso_3_informe_conducta = sp_alumno_admision_actualiza.paso_3_informe_conducta,
           paso_3_observaciones = sp_alumno_admision_actualiza.paso_3_observaciones,
           paso_3_carta_aceptacion = sp_alumno_admision_actualiza.paso_3_carta_aceptacion,
           paso_4_aceptado = sp_alumno_admision_actualiza.paso_4_aceptado,
           paso_4_fecha_entrevista = sp_alumno_admision_actualiza.paso_4_fecha_entrevista,
           paso_4_persona_atendera = sp_alumno_admision_actualiza.paso_4_persona_atendera,
           paso_4_observaciones = sp_alumno_admision_actualiza.paso_4_observaciones
     WHERE ad.admision_id = p;
END;
$$;

-- ================================================================ inscriptions

CREATE FUNCTION sp_alumno_inscripcion_inserta(
    alumno_id          integer DEFAULT NULL,
    grupo_id           integer DEFAULT NULL,
    seccion            citext DEFAULT NULL,
    observaciones      citext DEFAULT NULL,
    estatus_id         citext DEFAULT NULL,
    razon_inactivacion citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Inscripciones (alumno_id, grupo_id, seccion, observaciones, estatus_id, razon_inactivacion)
    VALUES (alumno_id, grupo_id, NULLIF(seccion, ''), observaciones, COALESCE(NULLIF(estatus_id, ''), 'AC'),
            razon_inactivacion);
END;
$$;

CREATE FUNCTION sp_alumno_inscripcion_actualiza(
    inscripcion_id     numeric DEFAULT NULL,
    grupo_id           integer DEFAULT NULL,
    seccion            citext DEFAULT NULL,
    observaciones      citext DEFAULT NULL,
    estatus_id         citext DEFAULT NULL,
    razon_inactivacion citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Alumnos_Inscripciones i
       SET grupo_id = sp_alumno_inscripcion_actualiza.grupo_id,
           seccion = NULLIF(sp_alumno_inscripcion_actualiza.seccion, ''),
           observaciones = sp_alumno_inscripcion_actualiza.observaciones,
           estatus_id = COALESCE(NULLIF(sp_alumno_inscripcion_actualiza.estatus_id, ''), i.estatus_id),
           razon_inactivacion = sp_alumno_inscripcion_actualiza.razon_inactivacion
     WHERE i.inscripcion_id = p;
END;
$$;

-- Promotes a group: every active student of the group is enrolled in the group's next group
-- (grupo_siguiente_id), in the given section; students already enrolled there are skipped.
CREATE FUNCTION sp_alumno_inscripcion_inserta_grupo(
    grupo_id           integer DEFAULT NULL,
    seccion            citext DEFAULT NULL,
    observaciones      citext DEFAULT NULL,
    estatus_id         citext DEFAULT NULL,
    razon_inactivacion citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    siguiente integer;
BEGIN
    SELECT g.grupo_siguiente_id INTO siguiente FROM Grupos g WHERE g.grupo_id = sp_alumno_inscripcion_inserta_grupo.grupo_id;
    IF siguiente IS NULL THEN
        RAISE EXCEPTION 'El grupo % no tiene grupo siguiente para la promoción', grupo_id;
    END IF;
    INSERT INTO Alumnos_Inscripciones (alumno_id, grupo_id, seccion, observaciones, estatus_id, razon_inactivacion)
    SELECT DISTINCT i.alumno_id, siguiente, NULLIF(seccion, ''), observaciones,
           COALESCE(NULLIF(estatus_id, ''), 'AC'), razon_inactivacion
    FROM Alumnos_Inscripciones i
    WHERE i.grupo_id = sp_alumno_inscripcion_inserta_grupo.grupo_id
      AND i.estatus_id = 'AC'
      AND NOT EXISTS (SELECT 1 FROM Alumnos_Inscripciones x
                      WHERE x.alumno_id = i.alumno_id AND x.grupo_id = siguiente AND x.estatus_id = 'AC');
END;
$$;

-- Promotes every group of a cycle that has a next group: each active student is enrolled in
-- the next group, keeping the section.
CREATE FUNCTION sp_alumno_inscripcion_inserta_todos(
    ciclo_id           integer DEFAULT NULL,
    observaciones      citext DEFAULT NULL,
    estatus_id         citext DEFAULT NULL,
    razon_inactivacion citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Inscripciones (alumno_id, grupo_id, seccion, observaciones, estatus_id, razon_inactivacion)
    SELECT DISTINCT i.alumno_id, g.grupo_siguiente_id, i.seccion, observaciones,
           COALESCE(NULLIF(estatus_id, ''), 'AC'), razon_inactivacion
    FROM Alumnos_Inscripciones i
    INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
    WHERE g.ciclo_id = sp_alumno_inscripcion_inserta_todos.ciclo_id
      AND g.grupo_siguiente_id IS NOT NULL
      AND i.estatus_id = 'AC'
      AND NOT EXISTS (SELECT 1 FROM Alumnos_Inscripciones x
                      WHERE x.alumno_id = i.alumno_id AND x.grupo_id = g.grupo_siguiente_id AND x.estatus_id = 'AC');
END;
$$;

-- Moves a student to another group: the inscription left becomes inactive, a new one is
-- made in the new group (same section) and the change is recorded.
CREATE FUNCTION sp_alumno_inscripcion_cambio_inserta(
    inscripcion_id numeric   DEFAULT NULL,
    grupo_nuevo_id integer   DEFAULT NULL,
    fecha_inicio   timestamp DEFAULT NULL,
    observaciones  citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    anterior Alumnos_Inscripciones%ROWTYPE;
    nueva    bigint;
BEGIN
    SELECT * INTO anterior FROM Alumnos_Inscripciones i WHERE i.inscripcion_id = sp_alumno_inscripcion_cambio_inserta.inscripcion_id;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'No existe la inscripción %', inscripcion_id;
    END IF;
    UPDATE Alumnos_Inscripciones i
       SET estatus_id = 'IN', razon_inactivacion = 'CAMBIO DE GRUPO'
     WHERE i.inscripcion_id = anterior.inscripcion_id;
    INSERT INTO Alumnos_Inscripciones (alumno_id, grupo_id, seccion, observaciones, estatus_id)
    VALUES (anterior.alumno_id, grupo_nuevo_id, anterior.seccion, observaciones, 'AC')
    RETURNING Alumnos_Inscripciones.inscripcion_id INTO nueva;
    INSERT INTO Alumnos_Inscripciones_Cambios (alumno_id, grupo_id, fecha_inicio, observaciones,
                                               inscripcion_anterior_id, inscripcion_id)
    VALUES (anterior.alumno_id, grupo_nuevo_id, COALESCE(fecha_inicio, date_trunc('second', localtimestamp)), observaciones,
            anterior.inscripcion_id, nueva);
END;
$$;

-- Records a withdrawal (tipo R) or cancellation and inactivates the inscription.
CREATE FUNCTION sp_alumno_retiro_baja(
    inscripcion_id numeric   DEFAULT NULL,
    tipo           citext   DEFAULT NULL,
    alumno_id      integer   DEFAULT NULL,
    fecha_inicio   timestamp DEFAULT NULL,
    motivo         citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Retiros_Bajas (tipo, alumno_id, fecha_inicio, motivo, inscripcion_id)
    VALUES (tipo, alumno_id, COALESCE(fecha_inicio, date_trunc('second', localtimestamp)), COALESCE(motivo, ''), inscripcion_id);
    UPDATE Alumnos_Inscripciones i
       SET estatus_id = 'IN',
           razon_inactivacion = left(COALESCE(NULLIF(motivo, ''),
                                     CASE WHEN tipo = 'R' THEN 'RETIRO' ELSE 'BAJA' END), 150)
     WHERE i.inscripcion_id = sp_alumno_retiro_baja.inscripcion_id;
END;
$$;

-- ================================================================ receivables

-- Charges an inscription its group's payment plans (each plan once).
CREATE FUNCTION sp_alumno_cuenta_inserta(
    inscripcion_id numeric DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Plan_Pagos (inscripcion_id, plan_pago_id, concepto_id, monto, fecha_inicio,
                                    fecha_vencimiento, observaciones, estatus_id)
    SELECT i.inscripcion_id, pp.plan_pago_id, pp.concepto_id, pp.monto, pp.fecha_inicio,
           pp.fecha_vencimiento, pp.plan_pago_dsc, 'PP'
    FROM Alumnos_Inscripciones i
    INNER JOIN Grupos_Planes_Pago pp ON pp.grupo_id = i.grupo_id
    WHERE i.inscripcion_id = sp_alumno_cuenta_inserta.inscripcion_id
      AND NOT EXISTS (SELECT 1 FROM Alumnos_Plan_Pagos x
                      WHERE x.inscripcion_id = i.inscripcion_id AND x.plan_pago_id = pp.plan_pago_id)
    ORDER BY pp.fecha_inicio, pp.plan_pago_id;
END;
$$;

-- Adds a charge in cantidad_cuotas monthly instalments to one inscription, or to every
-- active inscription of a group, of a family's students in a cycle, or of a cycle.
CREATE FUNCTION sp_alumnos_plan_pago_inserta(
    inscripcion_id    numeric   DEFAULT NULL,
    concepto_id       integer   DEFAULT NULL,
    monto             numeric   DEFAULT NULL,
    fecha_inicio      timestamp DEFAULT NULL,
    fecha_vencimiento timestamp DEFAULT NULL,
    observaciones     citext   DEFAULT NULL,
    usuario_id        integer   DEFAULT NULL,
    estatus_id        citext   DEFAULT NULL,
    ciclo_id          integer   DEFAULT NULL,
    grupo_id          integer   DEFAULT NULL,
    familia_id        integer   DEFAULT NULL,
    cantidad_cuotas   integer   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    cuotas integer := GREATEST(COALESCE(cantidad_cuotas, 1), 1);
BEGIN
    INSERT INTO Alumnos_Plan_Pagos (inscripcion_id, concepto_id, monto, fecha_inicio, fecha_vencimiento,
                                    observaciones, usuario_id, estatus_id)
    SELECT t.inscripcion_id, concepto_id, monto,
           fecha_inicio + make_interval(months => k),
           COALESCE(fecha_vencimiento, fecha_inicio) + make_interval(months => k),
           observaciones, usuario_id, COALESCE(NULLIF(estatus_id, ''), 'PP')
    FROM (
        SELECT i.inscripcion_id
        FROM Alumnos_Inscripciones i
        INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
        INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
        WHERE CASE
                  WHEN sp_alumnos_plan_pago_inserta.inscripcion_id IS NOT NULL
                      THEN i.inscripcion_id = sp_alumnos_plan_pago_inserta.inscripcion_id
                  WHEN sp_alumnos_plan_pago_inserta.grupo_id IS NOT NULL
                      THEN i.grupo_id = sp_alumnos_plan_pago_inserta.grupo_id AND i.estatus_id = 'AC'
                  WHEN sp_alumnos_plan_pago_inserta.familia_id IS NOT NULL
                      THEN a.familia_id = sp_alumnos_plan_pago_inserta.familia_id AND i.estatus_id = 'AC'
                           AND (sp_alumnos_plan_pago_inserta.ciclo_id IS NULL OR g.ciclo_id = sp_alumnos_plan_pago_inserta.ciclo_id)
                  WHEN sp_alumnos_plan_pago_inserta.ciclo_id IS NOT NULL
                      THEN g.ciclo_id = sp_alumnos_plan_pago_inserta.ciclo_id AND i.estatus_id = 'AC'
                  ELSE false
              END
    ) t
    CROSS JOIN generate_series(0, cuotas - 1) AS k
    ORDER BY t.inscripcion_id, k;
END;
$$;

CREATE FUNCTION sp_alumnos_plan_pago_actualiza(
    cuenta_por_cobrar_id numeric   DEFAULT NULL,
    inscripcion_id       numeric   DEFAULT NULL,
    concepto_id          integer   DEFAULT NULL,
    monto                numeric   DEFAULT NULL,
    fecha_inicio         timestamp DEFAULT NULL,
    fecha_vencimiento    timestamp DEFAULT NULL,
    observaciones        citext   DEFAULT NULL,
    usuario_id           integer   DEFAULT NULL,
    estatus_id           citext   DEFAULT NULL,
    fecha_pago           timestamp DEFAULT NULL,
    documento_pago       citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Alumnos_Plan_Pagos app
       SET inscripcion_id = COALESCE(sp_alumnos_plan_pago_actualiza.inscripcion_id, app.inscripcion_id),
           concepto_id = COALESCE(sp_alumnos_plan_pago_actualiza.concepto_id, app.concepto_id),
           monto = COALESCE(sp_alumnos_plan_pago_actualiza.monto, app.monto),
           fecha_inicio = COALESCE(sp_alumnos_plan_pago_actualiza.fecha_inicio, app.fecha_inicio),
           fecha_vencimiento = COALESCE(sp_alumnos_plan_pago_actualiza.fecha_vencimiento, app.fecha_vencimiento),
           observaciones = sp_alumnos_plan_pago_actualiza.observaciones,
           usuario_id = sp_alumnos_plan_pago_actualiza.usuario_id,
           estatus_id = COALESCE(NULLIF(sp_alumnos_plan_pago_actualiza.estatus_id, ''), app.estatus_id),
           fecha_pago = sp_alumnos_plan_pago_actualiza.fecha_pago,
           documento_pago = NULLIF(sp_alumnos_plan_pago_actualiza.documento_pago, '')
     WHERE app.cuenta_por_cobrar_id = p;
END;
$$;

-- Settles (or otherwise changes the status of) a charge by hand.
CREATE FUNCTION sp_alumnos_plan_pago_actualiza_pago(
    cuenta_por_cobrar_id numeric   DEFAULT NULL,
    usuario_id           integer   DEFAULT NULL,
    estatus_id           citext   DEFAULT NULL,
    fecha_pago           timestamp DEFAULT NULL,
    documento_pago       citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Alumnos_Plan_Pagos app
       SET estatus_id = COALESCE(NULLIF(sp_alumnos_plan_pago_actualiza_pago.estatus_id, ''), 'PA'),
           fecha_pago = COALESCE(sp_alumnos_plan_pago_actualiza_pago.fecha_pago, date_trunc('second', localtimestamp)),
           documento_pago = sp_alumnos_plan_pago_actualiza_pago.documento_pago,
           usuario_id = COALESCE(sp_alumnos_plan_pago_actualiza_pago.usuario_id, app.usuario_id)
     WHERE app.cuenta_por_cobrar_id = p;
END;
$$;

-- Late fees: every pending charge of a concept subject to late fees whose due date is before
-- fecha_pago gets one late-fee charge of concepto_id, for the school's pct_mora of its amount.
CREATE FUNCTION sp_alumno_inserta_cxc_moras(
    fecha_generacion timestamp DEFAULT NULL,
    fecha_pago       timestamp DEFAULT NULL,
    concepto_id      integer   DEFAULT NULL,
    observaciones    citext   DEFAULT NULL,
    usuario_id       integer   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    generacion timestamp := COALESCE(fecha_generacion, date_trunc('second', localtimestamp));
BEGIN
    INSERT INTO Alumnos_Plan_Pagos (inscripcion_id, concepto_id, monto, fecha_inicio, fecha_vencimiento,
                                    observaciones, usuario_id, estatus_id, cuenta_mora_id)
    SELECT app.inscripcion_id, concepto_id, round(app.monto * COALESCE(col.pct_mora, 0) / 100, 2),
           generacion, generacion, observaciones, usuario_id, 'PP', app.cuenta_por_cobrar_id
    FROM Alumnos_Plan_Pagos app
    INNER JOIN Conceptos c ON c.concepto_id = app.concepto_id
    INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = app.inscripcion_id
    INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
    INNER JOIN Colegios col ON col.colegio_id = g.colegio_id
    WHERE app.estatus_id = 'PP'
      AND COALESCE(c.sujeto_mora, false)
      AND app.cuenta_mora_id IS NULL
      AND app.fecha_vencimiento < COALESCE(fecha_pago, generacion)
      AND COALESCE(col.pct_mora, 0) > 0
      AND NOT EXISTS (SELECT 1 FROM Alumnos_Plan_Pagos m WHERE m.cuenta_mora_id = app.cuenta_por_cobrar_id)
    ORDER BY app.cuenta_por_cobrar_id;
END;
$$;

-- ================================================================ cashier: charges to collect

-- Puts the pending charges (due from fecha on) of the given inscriptions in the cashier's work
-- table, once each.
CREATE FUNCTION cxc_carga_cargos(p_inscripciones bigint[], p_fecha timestamp, p_sesion timestamp, p_cajero integer)
RETURNS void
LANGUAGE sql AS $$
    INSERT INTO Facturas_Recibos_CxC (cuenta_por_cobrar_id, inscripcion_id, alumno_id, cod_alumno, Alumno_Nombre,
        grupo_id, grupo_dsc, ciclo_dsc, ciclo_id, concepto_dsc, concepto_caja, monto, fecha_inicio,
        fecha_vencimiento, familia_id, cod_fam, estatus_id, estatus_dsc, observaciones, usuario, concepto_id,
        fecha_pago, documento_pago, empresa_id, emite_documento, tipo_doc_id, numero_documento, cajero, sesion)
    SELECT v.cuenta_por_cobrar_id, v.inscripcion_id, v.alumno_id, v.cod_alumno, v.Alumno_Nombre,
        v.grupo_id, v.grupo_dsc, v.ciclo_dsc, v.ciclo_id, v.concepto_dsc, v.concepto_caja, v.monto, v.fecha_inicio,
        v.fecha_vencimiento, v.familia_id, v.cod_fam, v.estatus_id, v.estatus_dsc, v.observaciones, v.usuario,
        v.concepto_id, NULL, NULL, c.empresa_id, c.emite_documento, c.tipo_doc_id, NULL, p_cajero, p_sesion
    FROM Vw_Consulta_Cuenta_Por_Cobrar v
    INNER JOIN Conceptos c ON c.concepto_id = v.concepto_id
    WHERE v.inscripcion_id = ANY (p_inscripciones)
      AND v.estatus_id = 'PP'
      AND v.fecha_inicio::date <= COALESCE(p_fecha, date_trunc('second', localtimestamp))::date
      AND NOT EXISTS (SELECT 1 FROM Facturas_Recibos_CxC w WHERE w.cuenta_por_cobrar_id = v.cuenta_por_cobrar_id)
    ORDER BY v.fecha_inicio, v.cuenta_por_cobrar_id
$$;

-- The pending charges of a student: of the given inscription, or of every inscription of
-- alumno_id when no inscription is sent.
CREATE FUNCTION sp_alumno_inserta_cxc(
    inscripcion_id numeric   DEFAULT NULL,
    fecha          timestamp DEFAULT NULL,
    sesion         timestamp DEFAULT NULL,
    cajero         integer   DEFAULT NULL,
    alumno_id      integer   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    PERFORM cxc_carga_cargos(ARRAY(
        SELECT i.inscripcion_id FROM Alumnos_Inscripciones i
        WHERE (sp_alumno_inserta_cxc.inscripcion_id IS NOT NULL AND i.inscripcion_id = sp_alumno_inserta_cxc.inscripcion_id)
           OR (sp_alumno_inserta_cxc.inscripcion_id IS NULL AND i.alumno_id = sp_alumno_inserta_cxc.alumno_id)),
        fecha, COALESCE(sesion, date_trunc('second', localtimestamp)), cajero);
END;
$$;

-- The pending charges of every student of a family.
CREATE FUNCTION sp_familia_inserta_cxc(
    familia_id integer   DEFAULT NULL,
    fecha      timestamp DEFAULT NULL,
    sesion     timestamp DEFAULT NULL,
    cajero     integer   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    PERFORM cxc_carga_cargos(ARRAY(
        SELECT i.inscripcion_id FROM Alumnos_Inscripciones i
        INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
        WHERE a.familia_id = sp_familia_inserta_cxc.familia_id),
        fecha, COALESCE(sesion, date_trunc('second', localtimestamp)), cajero);
END;
$$;

-- A third party's charge: one concept for an amount, not tied to any student.
CREATE FUNCTION sp_tercero_inserta_cxc(
    fecha          timestamp DEFAULT NULL,
    sesion         timestamp DEFAULT NULL,
    cajero         integer   DEFAULT NULL,
    concepto_id    integer   DEFAULT NULL,
    monto          numeric   DEFAULT NULL,
    documento_pago numeric   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Facturas_Recibos_CxC (cuenta_por_cobrar_id, inscripcion_id, alumno_id, cod_alumno, Alumno_Nombre,
        grupo_id, grupo_dsc, ciclo_dsc, ciclo_id, concepto_dsc, concepto_caja, monto, fecha_inicio,
        fecha_vencimiento, familia_id, cod_fam, estatus_id, estatus_dsc, observaciones, usuario, concepto_id,
        fecha_pago, documento_pago, empresa_id, emite_documento, tipo_doc_id, numero_documento, cajero, sesion)
    SELECT 0, 0, 0, NULL, '', 0, '', NULL, 0, c.concepto_dsc, c.concepto_caja, monto,
           COALESCE(fecha, date_trunc('second', localtimestamp)), COALESCE(fecha, date_trunc('second', localtimestamp)), NULL, NULL, 'PP', e.estatus_dsc,
           NULL, u.usuario, c.concepto_id, NULL, documento_pago, c.empresa_id, c.emite_documento, c.tipo_doc_id,
           dv.numero_documento, cajero, COALESCE(sesion, date_trunc('second', localtimestamp))
    FROM Conceptos c
    LEFT JOIN Estatus e ON e.estatus_id = 'PP'
    LEFT JOIN Maestros u ON u.maestro_id = cajero
    LEFT JOIN Documentos_Validos dv ON dv.documento_id = documento_pago
    WHERE c.concepto_id = sp_tercero_inserta_cxc.concepto_id;
END;
$$;

-- ================================================================ cashier: invoices and receipts

-- Issues the documents for the cashier's work table (the charges the cashier loaded): one
-- invoice or receipt per company and document type of the charges' concepts, numbered from
-- the company's active resolution for that type. The payments (up to four) and the valid
-- document are recorded, the charges are marked paid with the document that paid them, and
-- the cashier's work rows are removed.
CREATE FUNCTION recibos_facturas_emite(
    p_cajero integer, p_familia_id integer, p_alumno_id integer, p_documento_id bigint, p_fecha timestamp,
    p_nombre varchar, p_nit varchar, p_direccion varchar, p_email varchar, p_transaccion varchar,
    p_forma1 integer, p_monto1 numeric, p_ref1 varchar, p_obs1 varchar,
    p_forma2 integer, p_monto2 numeric, p_ref2 varchar, p_obs2 varchar,
    p_forma3 integer, p_monto3 numeric, p_ref3 varchar, p_obs3 varchar,
    p_forma4 integer, p_monto4 numeric, p_ref4 varchar, p_obs4 varchar)
RETURNS void
LANGUAGE plpgsql AS $$
DECLARE
    grp       record;
    res       Empresas_Resoluciones%ROWTYPE;
    numero    numeric;
    trans_id  bigint;
    primera   bigint;
    fecha_doc timestamp := COALESCE(p_fecha, date_trunc('second', localtimestamp));
BEGIN
    IF NOT EXISTS (SELECT 1 FROM Facturas_Recibos_CxC w WHERE w.cajero = p_cajero) THEN
        RAISE EXCEPTION 'No hay cargos por cobrar para emitir documentos';
    END IF;
    FOR grp IN
        SELECT w.empresa_id, COALESCE(w.tipo_doc_id, 'RE') AS tipo_doc_id, sum(w.monto) AS total
        FROM Facturas_Recibos_CxC w
        WHERE w.cajero = p_cajero
        GROUP BY w.empresa_id, COALESCE(w.tipo_doc_id, 'RE')
        ORDER BY w.empresa_id, COALESCE(w.tipo_doc_id, 'RE')
    LOOP
        SELECT r.* INTO res
        FROM Empresas_Resoluciones r
        WHERE r.empresa_id = grp.empresa_id AND r.tipo_doc_id = grp.tipo_doc_id
          AND COALESCE(r.estatus_id, 'AC') = 'AC'
          AND COALESCE(r.no_en_uso, r.no_inicial - 1) < r.no_final
        ORDER BY r.fecha_autorizacion, r.resolucion_id
        LIMIT 1
        FOR UPDATE;
        IF NOT FOUND THEN
            RAISE EXCEPTION 'No hay una resolución activa con números disponibles para la empresa % y el documento %',
                COALESCE(grp.empresa_id::text, '(sin empresa)'), grp.tipo_doc_id;
        END IF;
        numero := GREATEST(COALESCE(res.no_en_uso + 1, res.no_inicial), res.no_inicial);
        UPDATE Empresas_Resoluciones r SET no_en_uso = numero WHERE r.resolucion_id = res.resolucion_id;

        INSERT INTO Facturas_Recibos_Encabezado (fecha, familia_id, alumno_id, resolucion_id, empresa_id,
            tipo_doc_id, serie, no_documento, documento_id, documento_nombre, documento_nit,
            documento_direccion, documento_email, usuario_id, estatus_id, total, transaccion)
        VALUES (fecha_doc, p_familia_id, p_alumno_id, res.resolucion_id, res.empresa_id, grp.tipo_doc_id,
            res.serie, numero, p_documento_id, COALESCE(p_nombre, ''), COALESCE(p_nit, ''), p_direccion,
            p_email, COALESCE(p_cajero, 0), 'AC', grp.total, p_transaccion)
        RETURNING transaccion_id INTO trans_id;
        primera := COALESCE(primera, trans_id);

        INSERT INTO Facturas_Recibos_Detalle (transaccion_id, cuenta_por_cobrar_id, inscripcion_id, alumno_id,
                                              concepto_id, monto, observaciones)
        SELECT trans_id, NULLIF(w.cuenta_por_cobrar_id, 0), NULLIF(w.inscripcion_id, 0), NULLIF(w.alumno_id, 0),
               w.concepto_id, w.monto, left(w.observaciones, 150)
        FROM Facturas_Recibos_CxC w
        WHERE w.cajero = p_cajero AND w.empresa_id IS NOT DISTINCT FROM grp.empresa_id
          AND COALESCE(w.tipo_doc_id, 'RE') = grp.tipo_doc_id
        ORDER BY w.fecha_inicio, w.cuenta_por_cobrar_id;

        UPDATE Alumnos_Plan_Pagos app
           SET estatus_id = 'PA', fecha_pago = fecha_doc,
               documento_pago = left(res.serie || '-' || numero::text, 50),
               transaccion_id = trans_id
          FROM Facturas_Recibos_CxC w
         WHERE w.cajero = p_cajero AND w.empresa_id IS NOT DISTINCT FROM grp.empresa_id
           AND COALESCE(w.tipo_doc_id, 'RE') = grp.tipo_doc_id
           AND w.cuenta_por_cobrar_id <> 0
           AND app.cuenta_por_cobrar_id = w.cuenta_por_cobrar_id;
    END LOOP;

    INSERT INTO Facturas_Recibos_Pagos (transaccion_id, forma_pago_id, monto, referencia, observaciones)
    SELECT primera, x.forma, x.monto, NULLIF(x.ref, ''), NULLIF(x.obs, '')
    FROM (VALUES (1, p_forma1, p_monto1, p_ref1, p_obs1), (2, p_forma2, p_monto2, p_ref2, p_obs2),
                 (3, p_forma3, p_monto3, p_ref3, p_obs3), (4, p_forma4, p_monto4, p_ref4, p_obs4))
         AS x (orden, forma, monto, ref, obs)
    WHERE COALESCE(x.monto, 0) <> 0
    ORDER BY x.orden;

    DELETE FROM Facturas_Recibos_CxC w WHERE w.cajero = p_cajero;
END;
$$;

CREATE FUNCTION sp_recibos_facturas_inserta_tercero(
    documento_id        numeric   DEFAULT NULL,
    usuario_id          integer   DEFAULT NULL,
    fecha               timestamp DEFAULT NULL,
    documento_nombre    citext   DEFAULT NULL,
    documento_nit       citext   DEFAULT NULL,
    documento_direccion citext   DEFAULT NULL,
    documento_email     citext   DEFAULT NULL,
    forma_pago_id1      integer   DEFAULT NULL,
    monto_pago_1        numeric   DEFAULT NULL,
    referencia_1        citext   DEFAULT NULL,
    observaciones_1     citext   DEFAULT NULL,
    forma_pago_id2      integer   DEFAULT NULL,
    monto_pago_2        numeric   DEFAULT NULL,
    referencia_2        citext   DEFAULT NULL,
    observaciones_2     citext   DEFAULT NULL,
    forma_pago_id3      integer   DEFAULT NULL,
    monto_pago_3        numeric   DEFAULT NULL,
    referencia_3        citext   DEFAULT NULL,
    observaciones_3     citext   DEFAULT NULL,
    forma_pago_id4      integer   DEFAULT NULL,
    monto_pago_4        numeric   DEFAULT NULL,
    referencia_4        citext   DEFAULT NULL,
    observaciones_4     citext   DEFAULT NULL,
    transaccion         citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    PERFORM recibos_facturas_emite(usuario_id, NULL, NULL, documento_id::bigint, fecha, documento_nombre,
        documento_nit, documento_direccion, documento_email, transaccion,
        forma_pago_id1, monto_pago_1, referencia_1, observaciones_1,
        forma_pago_id2, monto_pago_2, referencia_2, observaciones_2,
        forma_pago_id3, monto_pago_3, referencia_3, observaciones_3,
        forma_pago_id4, monto_pago_4, referencia_4, observaciones_4);
END;
$$;

CREATE FUNCTION sp_recibos_facturas_inserta_alumno(
    inscripcion_id      numeric   DEFAULT NULL,
    familia_id          integer   DEFAULT NULL,
    documento_id        numeric   DEFAULT NULL,
    usuario_id          integer   DEFAULT NULL,
    fecha               timestamp DEFAULT NULL,
    documento_nombre    citext   DEFAULT NULL,
    documento_nit       citext   DEFAULT NULL,
    documento_direccion citext   DEFAULT NULL,
    forma_pago_id1      integer   DEFAULT NULL,
    monto_pago_1        numeric   DEFAULT NULL,
    referencia_1        citext   DEFAULT NULL,
    observaciones_1     citext   DEFAULT NULL,
    forma_pago_id2      integer   DEFAULT NULL,
    monto_pago_2        numeric   DEFAULT NULL,
    referencia_2        citext   DEFAULT NULL,
    observaciones_2     citext   DEFAULT NULL,
    forma_pago_id3      integer   DEFAULT NULL,
    monto_pago_3        numeric   DEFAULT NULL,
    referencia_3        citext   DEFAULT NULL,
    observaciones_3     citext   DEFAULT NULL,
    forma_pago_id4      integer   DEFAULT NULL,
    monto_pago_4        numeric   DEFAULT NULL,
    referencia_4        citext   DEFAULT NULL,
    observaciones_4     citext   DEFAULT NULL,
    transaccion         citext   DEFAULT NULL,
    alumno_id           integer   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    alumno  integer := alumno_id;
    familia integer := familia_id;
BEGIN
    IF alumno IS NULL AND inscripcion_id IS NOT NULL THEN
        SELECT i.alumno_id INTO alumno FROM Alumnos_Inscripciones i
        WHERE i.inscripcion_id = sp_recibos_facturas_inserta_alumno.inscripcion_id;
    END IF;
    IF familia IS NULL OR familia = 0 THEN
        SELECT a.familia_id INTO familia FROM Alumnos a WHERE a.alumno_id = alumno;
    END IF;
    PERFORM recibos_facturas_emite(usuario_id, familia, alumno, documento_id::bigint, fecha, documento_nombre,
        documento_nit, documento_direccion, NULL, transaccion,
        forma_pago_id1, monto_pago_1, referencia_1, observaciones_1,
        forma_pago_id2, monto_pago_2, referencia_2, observaciones_2,
        forma_pago_id3, monto_pago_3, referencia_3, observaciones_3,
        forma_pago_id4, monto_pago_4, referencia_4, observaciones_4);
END;
$$;

CREATE FUNCTION sp_recibos_facturas_inserta_familia(
    familia_id          integer   DEFAULT NULL,
    documento_id        numeric   DEFAULT NULL,
    usuario_id          integer   DEFAULT NULL,
    fecha               timestamp DEFAULT NULL,
    documento_nombre    citext   DEFAULT NULL,
    documento_nit       citext   DEFAULT NULL,
    documento_direccion citext   DEFAULT NULL,
    forma_pago_id1      integer   DEFAULT NULL,
    monto_pago_1        numeric   DEFAULT NULL,
    referencia_1        citext   DEFAULT NULL,
    observaciones_1     citext   DEFAULT NULL,
    forma_pago_id2      integer   DEFAULT NULL,
    monto_pago_2        numeric   DEFAULT NULL,
    referencia_2        citext   DEFAULT NULL,
    observaciones_2     citext   DEFAULT NULL,
    forma_pago_id3      integer   DEFAULT NULL,
    monto_pago_3        numeric   DEFAULT NULL,
    referencia_3        citext   DEFAULT NULL,
    observaciones_3     citext   DEFAULT NULL,
    forma_pago_id4      integer   DEFAULT NULL,
    monto_pago_4        numeric   DEFAULT NULL,
    referencia_4        citext   DEFAULT NULL,
    observaciones_4     citext   DEFAULT NULL,
    transaccion         citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    PERFORM recibos_facturas_emite(usuario_id, familia_id, NULL, documento_id::bigint, fecha, documento_nombre,
        documento_nit, documento_direccion, NULL, transaccion,
        forma_pago_id1, monto_pago_1, referencia_1, observaciones_1,
        forma_pago_id2, monto_pago_2, referencia_2, observaciones_2,
        forma_pago_id3, monto_pago_3, referencia_3, observaciones_3,
        forma_pago_id4, monto_pago_4, referencia_4, observaciones_4);
END;
$$;

-- ================================================================ electronic invoicing (FEL)

-- Sends every active invoice not yet certified to the tax authority's certifier and keeps
-- its answer: authorisation (Fel_Documento), DTE series (Fel_Serie) and response.
CREATE FUNCTION SP_FEL_REQUEST()
RETURNS void
LANGUAGE plpgsql AS $$
DECLARE
    doc  record;
    resp record;
BEGIN
    FOR doc IN
        SELECT h.transaccion_id, h.tipo_doc_id, h.serie, h.no_documento, h.fecha, h.documento_nit, h.total,
               em.empresa_nit
        FROM Facturas_Recibos_Encabezado h
        LEFT JOIN Empresas em ON em.empresa_id = h.empresa_id
        WHERE h.tipo_doc_id = 'FV' AND h.estatus_id <> 'AN' AND h.Fel_Documento IS NULL
        ORDER BY h.transaccion_id
        FOR UPDATE OF h
    LOOP
        SELECT * INTO resp
        FROM fel_certificador_certificar('FACT', doc.empresa_nit, doc.serie, doc.no_documento, doc.fecha,
                                         doc.documento_nit, doc.total);
        UPDATE Facturas_Recibos_Encabezado h
           SET Fel_Documento = resp.autorizacion,
               Fel_Serie = resp.serie_dte,
               Fel_Response = resp.respuesta,
               Fel_Fecha = CASE WHEN resp.autorizacion IS NULL THEN NULL ELSE date_trunc('second', localtimestamp) END
         WHERE h.transaccion_id = doc.transaccion_id;
    END LOOP;
END;
$$;

-- Annuls a document at the certifier (when it was certified) and frees the charges it paid,
-- which become pending again.
CREATE FUNCTION SP_FEL_ANREQUEST(
    Empresa_Id integer DEFAULT NULL,
    Serie_Doc  citext DEFAULT NULL,
    No_Doc     integer DEFAULT NULL,
    Tipo_Doc   citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    doc record;
    respuesta text;
BEGIN
    FOR doc IN
        SELECT h.transaccion_id, h.Fel_Documento, em.empresa_nit
        FROM Facturas_Recibos_Encabezado h
        LEFT JOIN Empresas_Resoluciones r ON r.resolucion_id = h.resolucion_id
        LEFT JOIN Empresas em ON em.empresa_id = COALESCE(h.empresa_id, r.empresa_id)
        WHERE COALESCE(h.empresa_id, r.empresa_id) = Empresa_Id
          AND h.serie = Serie_Doc AND h.no_documento = No_Doc AND h.tipo_doc_id = Tipo_Doc
        FOR UPDATE OF h
    LOOP
        IF doc.Fel_Documento IS NOT NULL THEN
            respuesta := fel_certificador_anular(doc.Fel_Documento, doc.empresa_nit, date_trunc('second', localtimestamp),
                                                 'ANULACION SOLICITADA POR EL COLEGIO');
        ELSE
            respuesta := NULL;
        END IF;
        UPDATE Facturas_Recibos_Encabezado h
           SET estatus_id = 'AN',
               Fel_Anulacion = respuesta,
               Fel_Response = COALESCE(respuesta, h.Fel_Response)
         WHERE h.transaccion_id = doc.transaccion_id;
        UPDATE Alumnos_Plan_Pagos app
           SET estatus_id = 'PP', fecha_pago = NULL, documento_pago = NULL, transaccion_id = NULL
         WHERE app.transaccion_id = doc.transaccion_id AND app.estatus_id = 'PA';
    END LOOP;
END;
$$;

-- A credit note on an invoice (company, series and number), numbered from the company's
-- active credit-note (NC) resolution.
CREATE FUNCTION SP_INSERT_NC(
    Empresa_Id       numeric   DEFAULT NULL,
    Monto            numeric   DEFAULT NULL,
    Observaciones    citext   DEFAULT NULL,
    Fecha_Registro   timestamp DEFAULT NULL,
    No_Doc_Factura   numeric   DEFAULT NULL,
    No_Serie_Factura citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    res    Empresas_Resoluciones%ROWTYPE;
    numero numeric;
    fac    bigint;
BEGIN
    SELECT h.transaccion_id INTO fac
    FROM Facturas_Recibos_Encabezado h
    WHERE h.empresa_id = Empresa_Id AND h.serie = No_Serie_Factura AND h.no_documento = No_Doc_Factura
      AND h.tipo_doc_id = 'FV'
    ORDER BY h.transaccion_id DESC
    LIMIT 1;
    IF fac IS NULL THEN
        RAISE EXCEPTION 'La factura %-% no existe en la empresa %', No_Serie_Factura, No_Doc_Factura, Empresa_Id;
    END IF;
    SELECT r.* INTO res
    FROM Empresas_Resoluciones r
    WHERE r.empresa_id = Empresa_Id AND r.tipo_doc_id = 'NC' AND COALESCE(r.estatus_id, 'AC') = 'AC'
      AND COALESCE(r.no_en_uso, r.no_inicial - 1) < r.no_final
    ORDER BY r.fecha_autorizacion, r.resolucion_id
    LIMIT 1
    FOR UPDATE;
    IF NOT FOUND THEN
        RAISE EXCEPTION 'No hay una resolución activa de notas de crédito con números disponibles para la empresa %', Empresa_Id;
    END IF;
    numero := GREATEST(COALESCE(res.no_en_uso + 1, res.no_inicial), res.no_inicial);
    UPDATE Empresas_Resoluciones r SET no_en_uso = numero WHERE r.resolucion_id = res.resolucion_id;
    INSERT INTO Facturas_Notas_Credito (empresa_id, resolucion_id, nota_fecha, nota_serie, nota_numero, nota_monto,
                                        nota_observaciones, no_factura, serie, transaccion_id)
    VALUES (Empresa_Id, res.resolucion_id, COALESCE(Fecha_Registro, date_trunc('second', localtimestamp)), res.serie, numero, Monto,
            Observaciones, No_Doc_Factura, No_Serie_Factura, fac);
END;
$$;

-- Certifies the credit note of an invoice (citing the invoice's authorisation).
CREATE FUNCTION SP_FEL_NCREQUEST(
    Empresa_Id integer DEFAULT NULL,
    Serie_Fac  citext DEFAULT NULL,
    No_Factura integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    nc   record;
    resp record;
BEGIN
    FOR nc IN
        SELECT n.nota_id, n.nota_serie, n.nota_numero, n.nota_fecha, n.nota_monto, em.empresa_nit,
               h.documento_nit, h.Fel_Documento AS autorizacion_factura
        FROM Facturas_Notas_Credito n
        INNER JOIN Empresas em ON em.empresa_id = n.empresa_id
        LEFT JOIN Facturas_Recibos_Encabezado h ON h.transaccion_id = n.transaccion_id
        WHERE n.empresa_id = Empresa_Id AND n.serie = Serie_Fac AND n.no_factura = No_Factura
          AND n.Fel_Documento IS NULL
        FOR UPDATE OF n
    LOOP
        SELECT * INTO resp
        FROM fel_certificador_certificar('NCRE', nc.empresa_nit, nc.nota_serie, nc.nota_numero, nc.nota_fecha,
                                         nc.documento_nit, nc.nota_monto, nc.autorizacion_factura);
        UPDATE Facturas_Notas_Credito n
           SET Fel_Documento = resp.autorizacion, Fel_Serie = resp.serie_dte, Fel_Message = resp.respuesta
         WHERE n.nota_id = nc.nota_id;
    END LOOP;
END;
$$;

-- ================================================================ banks

CREATE FUNCTION sp_inserta_banco_movimiento_detalle_temp(
    cuenta_contable_id citext DEFAULT NULL,
    DEBE               numeric DEFAULT NULL,
    HABER              numeric DEFAULT NULL,
    transaccion        citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Bancos_Movimientos_Det_Temp (cuenta_contable_id, DEBE, HABER, transaccion)
    VALUES (cuenta_contable_id, COALESCE(DEBE, 0), COALESCE(HABER, 0), transaccion);
END;
$$;

-- A cheque or bank movement; the account's next cheque number (correlativo) moves past it.
CREATE FUNCTION sp_inserta_banco_movimiento_enc(
    fecha         timestamp DEFAULT NULL,
    tercero_id    integer   DEFAULT NULL,
    monto         numeric   DEFAULT NULL,
    observaciones citext   DEFAULT NULL,
    cuenta_id     integer   DEFAULT NULL,
    no_documento  numeric   DEFAULT NULL,
    transaccion   citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Bancos_Movimientos_Enc (fecha, tercero_id, monto, observaciones, cuenta_id, no_documento,
                                        transaccion, estatus_id)
    VALUES (COALESCE(fecha, date_trunc('second', localtimestamp)), tercero_id, monto, observaciones, cuenta_id, no_documento,
            transaccion, 'AC');
    IF no_documento IS NOT NULL THEN
        UPDATE Bancos_Cuentas bc
           SET correlativo = GREATEST(COALESCE(bc.correlativo, 0), no_documento + 1)
         WHERE bc.cuenta_id = sp_inserta_banco_movimiento_enc.cuenta_id;
    END IF;
END;
$$;

-- Moves the accounting lines of the edit (transaccion) to the movement.
CREATE FUNCTION sp_inserta_banco_movimiento_detalle(
    banco_movimiento_id numeric DEFAULT NULL,
    transaccion         citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Bancos_Movimientos_Det (banco_movimiento_id, cuenta_contable_id, DEBE, HABER)
    SELECT banco_movimiento_id, t.cuenta_contable_id, t.DEBE, t.HABER
    FROM Bancos_Movimientos_Det_Temp t
    WHERE t.transaccion = sp_inserta_banco_movimiento_detalle.transaccion
    ORDER BY t.banco_movimiento_det_id;
    DELETE FROM Bancos_Movimientos_Det_Temp t WHERE t.transaccion = sp_inserta_banco_movimiento_detalle.transaccion;
END;
$$;

-- ================================================================ groups, subjects, aspects, grades

CREATE FUNCTION sp_grupo_plan_pago_inserta(
    plan_pago_dsc     citext   DEFAULT NULL,
    grupo_id          integer   DEFAULT NULL,
    concepto_id       integer   DEFAULT NULL,
    monto             numeric   DEFAULT NULL,
    fecha_inicio      timestamp DEFAULT NULL,
    fecha_vencimiento timestamp DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Grupos_Planes_Pago (plan_pago_dsc, grupo_id, concepto_id, monto, fecha_inicio, fecha_vencimiento)
    VALUES (plan_pago_dsc, grupo_id, concepto_id, monto, fecha_inicio, fecha_vencimiento);
END;
$$;

CREATE FUNCTION sp_grupo_plan_pago_actualiza(
    plan_pago_id      numeric   DEFAULT NULL,
    plan_pago_dsc     citext   DEFAULT NULL,
    grupo_id          integer   DEFAULT NULL,
    concepto_id       integer   DEFAULT NULL,
    monto             numeric   DEFAULT NULL,
    fecha_inicio      timestamp DEFAULT NULL,
    fecha_vencimiento timestamp DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Grupos_Planes_Pago pp
       SET plan_pago_dsc = sp_grupo_plan_pago_actualiza.plan_pago_dsc,
           grupo_id = sp_grupo_plan_pago_actualiza.grupo_id,
           concepto_id = sp_grupo_plan_pago_actualiza.concepto_id,
           monto = sp_grupo_plan_pago_actualiza.monto,
           fecha_inicio = sp_grupo_plan_pago_actualiza.fecha_inicio,
           fecha_vencimiento = sp_grupo_plan_pago_actualiza.fecha_vencimiento
     WHERE pp.plan_pago_id = p;
END;
$$;

-- The weight of each period in the subject's year grade: the forms send percentages as typed
-- (25), the table keeps fractions (0.25).
CREATE FUNCTION sp_grupo_materia_actualiza(
    asignacion_id integer DEFAULT NULL,
    p1 numeric DEFAULT NULL,
    p2 numeric DEFAULT NULL,
    p3 numeric DEFAULT NULL,
    p4 numeric DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Grupos_Materias gm
       SET p1 = sp_grupo_materia_actualiza.p1 / 100, p2 = sp_grupo_materia_actualiza.p2 / 100,
           p3 = sp_grupo_materia_actualiza.p3 / 100, p4 = sp_grupo_materia_actualiza.p4 / 100
     WHERE gm.asignacion_id = p;
END;
$$;

-- The aspect's value (zona) in each period; status and "include in the average" when sent.
CREATE FUNCTION sp_grupo_materia_aspecto_actualiza_pct(
    aspecto_mat_id   integer DEFAULT NULL,
    p1               numeric DEFAULT NULL,
    p2               numeric DEFAULT NULL,
    p3               numeric DEFAULT NULL,
    p4               numeric DEFAULT NULL,
    estatus_id       citext DEFAULT NULL,
    incluir_promedio boolean DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Grupos_Materias_Aspectos gma
       SET valor_zona_p1 = p1, valor_zona_p2 = p2, valor_zona_p3 = p3, valor_zona_p4 = p4,
           estatus_id = COALESCE(NULLIF(sp_grupo_materia_aspecto_actualiza_pct.estatus_id, ''), gma.estatus_id),
           incluir_promedio = CASE WHEN sp_grupo_materia_aspecto_actualiza_pct.incluir_promedio IS NULL THEN gma.incluir_promedio
                                   WHEN sp_grupo_materia_aspecto_actualiza_pct.incluir_promedio THEN 1 ELSE 0 END
     WHERE gma.aspecto_mat_id = p;
END;
$$;

CREATE FUNCTION sp_grupo_materia_maestro_inserta(
    asignacion_id integer DEFAULT NULL,
    maestro_id    integer DEFAULT NULL,
    seccion       citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Grupos_Materias_Maestros (asignacion_id, maestro_id, seccion)
    VALUES (asignacion_id, maestro_id, seccion);
END;
$$;

-- One grade row for the aspect for each active student of the group's section lacking one.
CREATE FUNCTION sp_alumno_notas_inserta(
    aspecto_mat_id numeric DEFAULT NULL,
    grupo_id       integer DEFAULT NULL,
    seccion        citext DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Notas (aspecto_mat_id, inscripcion_id)
    SELECT aspecto_mat_id, i.inscripcion_id
    FROM Alumnos_Inscripciones i
    WHERE i.grupo_id = sp_alumno_notas_inserta.grupo_id
      AND i.seccion = sp_alumno_notas_inserta.seccion
      AND i.estatus_id = 'AC'
      AND NOT EXISTS (SELECT 1 FROM Alumnos_Notas n
                      WHERE n.aspecto_mat_id = sp_alumno_notas_inserta.aspecto_mat_id
                        AND n.inscripcion_id = i.inscripcion_id)
    ORDER BY i.inscripcion_id;
END;
$$;

-- ================================================================ tasks

CREATE FUNCTION sp_alumno_tareas_inserta(
    aspecto_mat_id numeric   DEFAULT NULL,
    clave          citext   DEFAULT NULL,
    descripcion    citext   DEFAULT NULL,
    fecha_entrega  timestamp DEFAULT NULL,
    archivo        bytea     DEFAULT NULL,
    archivo_dsc    citext   DEFAULT NULL,
    url            citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Tareas (aspecto_mat_id, clave, descripcion, fecha_entrega, archivo, archivo_dsc, url, estatus_id)
    VALUES (aspecto_mat_id, left(btrim(clave), 5), COALESCE(descripcion, ''), COALESCE(fecha_entrega, date_trunc('second', localtimestamp)),
            archivo, NULLIF(archivo_dsc, ''), NULLIF(url, ''), 'AC');
END;
$$;

-- Updates a task; a file left unsent keeps the one stored.
CREATE FUNCTION sp_alumno_tareas_actualiza(
    tarea_id        numeric   DEFAULT NULL,
    aspecto_mat_id  numeric   DEFAULT NULL,
    clave           citext   DEFAULT NULL,
    descripcion     citext   DEFAULT NULL,
    fecha_entrega   timestamp DEFAULT NULL,
    archivo         bytea     DEFAULT NULL,
    descripcion_dsc citext   DEFAULT NULL,
    url             citext   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Alumnos_Tareas t
       SET aspecto_mat_id = COALESCE(sp_alumno_tareas_actualiza.aspecto_mat_id, t.aspecto_mat_id),
           clave = left(btrim(sp_alumno_tareas_actualiza.clave), 5),
           descripcion = COALESCE(sp_alumno_tareas_actualiza.descripcion, t.descripcion),
           fecha_entrega = COALESCE(sp_alumno_tareas_actualiza.fecha_entrega, t.fecha_entrega),
           archivo = COALESCE(sp_alumno_tareas_actualiza.archivo, t.archivo),
           archivo_dsc = CASE WHEN sp_alumno_tareas_actualiza.archivo IS NULL THEN t.archivo_dsc
                              ELSE NULLIF(descripcion_dsc, '') END,
           url = NULLIF(sp_alumno_tareas_actualiza.url, '')
     WHERE t.tarea_id = p;
END;
$$;

-- Gives the task to every active student of a section of the aspect's group.
CREATE FUNCTION sp_alumno_tareas_inserta_tracking(
    tarea_id       numeric DEFAULT NULL,
    seccion        citext DEFAULT NULL,
    grupo_dsc      citext DEFAULT NULL,
    aspecto_mat_id numeric DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Tareas_Tracking (tarea_id, inscripcion_id, entregada)
    SELECT tarea_id, i.inscripcion_id, false
    FROM Grupos_Materias_Aspectos gma
    INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id
    INNER JOIN Grupos g ON g.grupo_id = gm.grupo_id
    INNER JOIN Alumnos_Inscripciones i ON i.grupo_id = g.grupo_id
    WHERE gma.aspecto_mat_id = sp_alumno_tareas_inserta_tracking.aspecto_mat_id
      AND (sp_alumno_tareas_inserta_tracking.grupo_dsc IS NULL OR g.grupo_dsc = sp_alumno_tareas_inserta_tracking.grupo_dsc)
      AND i.seccion = sp_alumno_tareas_inserta_tracking.seccion
      AND i.estatus_id = 'AC'
      AND NOT EXISTS (SELECT 1 FROM Alumnos_Tareas_Tracking x
                      WHERE x.tarea_id = sp_alumno_tareas_inserta_tracking.tarea_id AND x.inscripcion_id = i.inscripcion_id)
    ORDER BY i.inscripcion_id;
END;
$$;

-- ================================================================ report cards

-- Stores the report card (PDF) of an inscription, replacing the previous one.
CREATE FUNCTION sp_alumno_boletaarchivo_inserta(
    inscripcion_id numeric DEFAULT NULL,
    codigo_alterno citext DEFAULT NULL,
    archivo        bytea   DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Alumnos_Boletas (inscripcion_id, codigo_alterno, archivo, fecha_generacion, publicada)
    VALUES (inscripcion_id, codigo_alterno, archivo, date_trunc('second', localtimestamp), false)
    ON CONFLICT ON CONSTRAINT alumnos_boletas_inscripcion_id_key DO UPDATE
       SET codigo_alterno = EXCLUDED.codigo_alterno,
           archivo = EXCLUDED.archivo,
           fecha_generacion = EXCLUDED.fecha_generacion,
           publicada = false;
END;
$$;

-- Shows the stored report cards in the web module, except those of families whose grades are
-- withheld (no_mostrar_notas).
CREATE FUNCTION sp_alumno_genera_boletas_web()
RETURNS void
LANGUAGE plpgsql AS $$
BEGIN
    UPDATE Alumnos_Boletas b
       SET publicada = true
      FROM Alumnos_Inscripciones i
      INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
      LEFT JOIN Familias f ON f.familia_id = a.familia_id
     WHERE i.inscripcion_id = b.inscripcion_id
       AND NOT COALESCE(f.no_mostrar_notas, false);
END;
$$;

CREATE FUNCTION sp_alumno_quita_boletas_web()
RETURNS void
LANGUAGE plpgsql AS $$
BEGIN
    UPDATE Alumnos_Boletas b SET publicada = false WHERE b.publicada;
END;
$$;

-- ================================================================ transport

CREATE FUNCTION sp_transporte_alumnos_inserta_asignacion(
    inscripcion_id    numeric DEFAULT NULL,
    direccion1        citext DEFAULT NULL,
    horario_id1       integer DEFAULT NULL,
    bus_id1           integer DEFAULT NULL,
    direccion2        citext DEFAULT NULL,
    horario_id2       integer DEFAULT NULL,
    bus_id2           integer DEFAULT NULL,
    factura_nombre    citext DEFAULT NULL,
    factura_nit       citext DEFAULT NULL,
    factura_direccion citext DEFAULT NULL,
    concepto_id       integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
BEGIN
    INSERT INTO Transporte_Asignaciones (inscripcion_id, direccion1, horario_id1, bus_id1, direccion2, horario_id2,
                                         bus_id2, factura_nombre, factura_nit, factura_direccion, concepto_id)
    VALUES (inscripcion_id, direccion1, horario_id1, bus_id1, direccion2, horario_id2, bus_id2,
            factura_nombre, factura_nit, factura_direccion, concepto_id);
END;
$$;

CREATE FUNCTION sp_transporte_alumnos_actualiza_asignacion(
    asignacion_bus_id numeric DEFAULT NULL,
    inscripcion_id    numeric DEFAULT NULL,
    direccion1        citext DEFAULT NULL,
    horario_id1       integer DEFAULT NULL,
    bus_id1           integer DEFAULT NULL,
    direccion2        citext DEFAULT NULL,
    horario_id2       integer DEFAULT NULL,
    bus_id2           integer DEFAULT NULL,
    factura_nombre    citext DEFAULT NULL,
    factura_nit       citext DEFAULT NULL,
    factura_direccion citext DEFAULT NULL,
    concepto_id       integer DEFAULT NULL)
RETURNS void
LANGUAGE plpgsql AS $$
#variable_conflict use_variable
DECLARE
    p ALIAS FOR $1;
BEGIN
    UPDATE Transporte_Asignaciones ta
       SET inscripcion_id = COALESCE(sp_transporte_alumnos_actualiza_asignacion.inscripcion_id, ta.inscripcion_id),
           direccion1 = sp_transporte_alumnos_actualiza_asignacion.direccion1,
           horario_id1 = sp_transporte_alumnos_actualiza_asignacion.horario_id1,
           bus_id1 = sp_transporte_alumnos_actualiza_asignacion.bus_id1,
           direccion2 = sp_transporte_alumnos_actualiza_asignacion.direccion2,
           horario_id2 = sp_transporte_alumnos_actualiza_asignacion.horario_id2,
           bus_id2 = sp_transporte_alumnos_actualiza_asignacion.bus_id2,
           factura_nombre = sp_transporte_alumnos_actualiza_asignacion.factura_nombre,
           factura_nit = sp_transporte_alumnos_actualiza_asignacion.factura_nit,
           factura_direccion = sp_transporte_alumnos_actualiza_asignacion.factura_direccion,
           concepto_id = COALESCE(sp_transporte_alumnos_actualiza_asignacion.concepto_id, ta.concepto_id)
     WHERE ta.asignacion_bus_id = p;
END;
$$;

-- ================================================================ grade reports

-- Grades of a group's section in a period, one row per student and subject. The cycle and
-- group arrive as the texts shown in the form (ciclo_dsc, grupo_dsc), the period by its id.
CREATE FUNCTION sp_reporte_notas(
    p_ciclo_id  citext DEFAULT NULL,
    p_grupo_dsc citext DEFAULT NULL,
    p_seccion   citext DEFAULT NULL,
    p_periodo   citext DEFAULT NULL)
RETURNS TABLE (Codigo varchar, Alumno text, Materia varchar, Nota numeric)
LANGUAGE sql STABLE AS $$
    SELECT a.codigo_alterno,
           COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, ''),
           m.materia_dsc,
           sum(nota_aspecto_periodo(n.evaluacion_id, p_periodo::integer)) FILTER (WHERE gma.incluir_promedio <> 0)
    FROM Alumnos_Notas n
    INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
    INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
    INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
    INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
    INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
    INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id
    INNER JOIN Materias m ON m.materia_id = gm.materia_id
    WHERE (c.ciclo_dsc = p_ciclo_id OR c.ciclo_id::text = p_ciclo_id)
      AND g.grupo_dsc = p_grupo_dsc
      AND i.seccion = p_seccion
      AND i.estatus_id = 'AC'
    GROUP BY a.codigo_alterno, a.alumno_apellidos, a.alumno_nombres, m.materia_dsc, gm.asignacion_id
    ORDER BY 2, 3
$$;

-- The year's grades of a group's section: one row per student and subject with the grade of
-- each period and the year's grade (up to the period given).
CREATE FUNCTION sp_reporte_notas_anual(
    p_ciclo_id  citext DEFAULT NULL,
    p_grupo_dsc citext DEFAULT NULL,
    p_seccion   citext DEFAULT NULL,
    p_periodo   citext DEFAULT NULL)
RETURNS TABLE (Codigo varchar, Alumno text, Materia varchar, Nota_P1 numeric, Nota_P2 numeric,
               Nota_P3 numeric, Nota_P4 numeric, Nota_Anual numeric)
LANGUAGE sql STABLE AS $$
    SELECT x.codigo_alterno, x.alumno, x.materia_dsc, x.n1, x.n2, x.n3, x.n4,
           CASE
               WHEN COALESCE(x.p1, x.p2, x.p3, x.p4) IS NULL THEN nota_promedio(x.n1, x.n2, x.n3, x.n4)
               ELSE round(COALESCE(x.n1 * x.p1, 0) + COALESCE(x.n2 * x.p2, 0)
                        + COALESCE(x.n3 * x.p3, 0) + COALESCE(x.n4 * x.p4, 0), 2)
           END
    FROM (
        SELECT a.codigo_alterno,
               COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, '') AS alumno,
               m.materia_dsc, gm.p1, gm.p2, gm.p3, gm.p4,
               sum(nota_aspecto_periodo(n.evaluacion_id, 1)) FILTER (WHERE gma.incluir_promedio <> 0) AS n1,
               CASE WHEN COALESCE(NULLIF(p_periodo, '')::integer, 4) >= 2 THEN
                   sum(nota_aspecto_periodo(n.evaluacion_id, 2)) FILTER (WHERE gma.incluir_promedio <> 0) END AS n2,
               CASE WHEN COALESCE(NULLIF(p_periodo, '')::integer, 4) >= 3 THEN
                   sum(nota_aspecto_periodo(n.evaluacion_id, 3)) FILTER (WHERE gma.incluir_promedio <> 0) END AS n3,
               CASE WHEN COALESCE(NULLIF(p_periodo, '')::integer, 4) >= 4 THEN
                   sum(nota_aspecto_periodo(n.evaluacion_id, 4)) FILTER (WHERE gma.incluir_promedio <> 0) END AS n4
        FROM Alumnos_Notas n
        INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
        INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
        INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
        INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
        INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
        INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id
        INNER JOIN Materias m ON m.materia_id = gm.materia_id
        WHERE (c.ciclo_dsc = p_ciclo_id OR c.ciclo_id::text = p_ciclo_id)
          AND g.grupo_dsc = p_grupo_dsc
          AND i.seccion = p_seccion
          AND i.estatus_id = 'AC'
        GROUP BY a.codigo_alterno, a.alumno_apellidos, a.alumno_nombres, m.materia_dsc, gm.asignacion_id,
                 gm.p1, gm.p2, gm.p3, gm.p4
    ) x
    ORDER BY 2, 3
$$;
