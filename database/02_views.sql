-- Views of the garsaza database (PostgreSQL 15). Each Vw_* returns the columns its typed
-- DataTable (or the form that reads it) declares, joined from the base tables as its name and
-- columns say. Written in plain PostgreSQL (the T-SQL built-ins of the SQL Server stand-in are
-- not needed here).

-- ---------------------------------------------------------------- helpers used by the views

-- Average of the grades entered (non-null) among the ten of a period.
CREATE FUNCTION nota_promedio(VARIADIC notas numeric[]) RETURNS numeric
LANGUAGE sql IMMUTABLE AS $$
    SELECT round(avg(n), 2) FROM unnest(notas) AS n
$$;

-- The grade of a grade row (evaluacion_id) in a period (1..4): the average of its grades
-- scaled to the aspect's value (zona) in that period.
CREATE FUNCTION nota_aspecto_periodo(p_evaluacion_id bigint, p_periodo integer) RETURNS numeric
LANGUAGE sql STABLE AS $$
    SELECT round(CASE p_periodo
               WHEN 1 THEN nota_promedio(n.P1_N1, n.P1_N2, n.P1_N3, n.P1_N4, n.P1_N5, n.P1_N6, n.P1_N7, n.P1_N8, n.P1_N9, n.P1_N10) * gma.valor_zona_p1
               WHEN 2 THEN nota_promedio(n.P2_N1, n.P2_N2, n.P2_N3, n.P2_N4, n.P2_N5, n.P2_N6, n.P2_N7, n.P2_N8, n.P2_N9, n.P2_N10) * gma.valor_zona_p2
               WHEN 3 THEN nota_promedio(n.P3_N1, n.P3_N2, n.P3_N3, n.P3_N4, n.P3_N5, n.P3_N6, n.P3_N7, n.P3_N8, n.P3_N9, n.P3_N10) * gma.valor_zona_p3
               WHEN 4 THEN nota_promedio(n.P4_N1, n.P4_N2, n.P4_N3, n.P4_N4, n.P4_N5, n.P4_N6, n.P4_N7, n.P4_N8, n.P4_N9, n.P4_N10) * gma.valor_zona_p4
           END / 100, 2)
    FROM Alumnos_Notas n
    INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
    WHERE n.evaluacion_id = p_evaluacion_id
$$;

-- Words for 1..999, used by numero_a_letras.
CREATE FUNCTION numero_a_letras_tres(n integer, unidades text[], decenas text[], centenas text[]) RETURNS text
LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE
    c integer := n / 100;
    r integer := n % 100;
    t text := '';
BEGIN
    IF n = 100 THEN
        RETURN 'CIEN';
    END IF;
    IF c > 0 THEN
        t := centenas[c];
    END IF;
    IF r > 0 THEN
        IF r < 30 THEN
            t := t || ' ' || unidades[r];
        ELSE
            t := t || ' ' || decenas[r / 10];
            IF r % 10 > 0 THEN
                t := t || ' Y ' || unidades[r % 10];
            END IF;
        END IF;
    END IF;
    RETURN btrim(t);
END;
$$;

-- An amount in Spanish words, as printed on cheques: 1234.50 -> 'UN MIL DOSCIENTOS TREINTA Y
-- CUATRO CON 50/100'.
CREATE FUNCTION numero_a_letras(valor numeric) RETURNS text
LANGUAGE plpgsql IMMUTABLE AS $$
DECLARE
    unidades text[] := ARRAY['UN','DOS','TRES','CUATRO','CINCO','SEIS','SIETE','OCHO','NUEVE','DIEZ',
                             'ONCE','DOCE','TRECE','CATORCE','QUINCE','DIECISEIS','DIECISIETE','DIECIOCHO','DIECINUEVE','VEINTE',
                             'VEINTIUN','VEINTIDOS','VEINTITRES','VEINTICUATRO','VEINTICINCO','VEINTISEIS','VEINTISIETE','VEINTIOCHO','VEINTINUEVE'];
    decenas  text[] := ARRAY['DIEZ','VEINTE','TREINTA','CUARENTA','CINCUENTA','SESENTA','SETENTA','OCHENTA','NOVENTA'];
    centenas text[] := ARRAY['CIENTO','DOSCIENTOS','TRESCIENTOS','CUATROCIENTOS','QUINIENTOS','SEISCIENTOS','SETECIENTOS','OCHOCIENTOS','NOVECIENTOS'];
    entero   bigint;
    centavos integer;
    resultado text := '';
    grupo    integer;
    millones integer;
    miles    integer;

BEGIN
    IF valor IS NULL THEN
        RETURN NULL;
    END IF;
    entero := trunc(abs(valor));
    centavos := round((abs(valor) - trunc(abs(valor))) * 100);
    IF entero = 0 THEN
        resultado := 'CERO';
    ELSE
        millones := entero / 1000000;
        miles := (entero / 1000) % 1000;
        grupo := entero % 1000;
        IF millones > 0 THEN
            resultado := numero_a_letras_tres(millones, unidades, decenas, centenas)
                         || CASE WHEN millones = 1 THEN ' MILLON' ELSE ' MILLONES' END;
        END IF;
        IF miles > 0 THEN
            resultado := resultado || ' ' || CASE WHEN miles = 1 THEN '' ELSE numero_a_letras_tres(miles, unidades, decenas, centenas) END || ' MIL';
        END IF;
        IF grupo > 0 THEN
            resultado := resultado || ' ' || numero_a_letras_tres(grupo, unidades, decenas, centenas);
        END IF;
    END IF;
    RETURN btrim(resultado) || ' CON ' || lpad(centavos::text, 2, '0') || '/100';
END;
$$;

-- ---------------------------------------------------------------- security

CREATE VIEW Vw_Consulta_Perfiles_Opciones AS
SELECT a.perfil_opcion_id, a.perfil_id, p.perfil_dsc, a.opcion_id, o.opcion_dsc,
       a.agregar, a.actualizar, a.eliminar
FROM Seguridad_Perfiles_Opciones a
INNER JOIN Soporte_Opciones o ON o.opcion_id = a.opcion_id
LEFT JOIN Seguridad_Perfiles p ON p.perfil_id = a.perfil_id;

CREATE VIEW Vw_Consulta_Maestros AS
SELECT maestro_id, maestro_nombre
FROM Maestros;

CREATE VIEW Vw_Consulta_Usuarios AS
SELECT maestro_id, maestro_nombre, usuario
FROM Maestros;

CREATE VIEW Vw_Consulta_Maestros_Coordinadores AS
SELECT mc.coordinador_id, mc.maestro_id, m.maestro_nombre, mc.coordinacion_asignacion_id
FROM Maestros_Coordinadores mc
LEFT JOIN Maestros m ON m.maestro_id = mc.maestro_id;

-- ---------------------------------------------------------------- families and students

CREATE VIEW Vw_Consulta_Familias AS
SELECT f.familia_id, f.codigo_alterno,
       left(f.padre_nombres, 151)::varchar(151) AS Nombre_Padre, f.padre_celular AS Celular_Padre,
       left(f.madre_nombres, 151)::varchar(151) AS Nombre_Madre, f.madre_celular AS Celular_Madre,
       left(f.encargado_nombres, 151)::varchar(151) AS Nombre_Encargado, f.encargado_celular AS Celular_Encargado,
       (SELECT count(*)::integer FROM Alumnos a WHERE a.familia_id = f.familia_id) AS hijos
FROM Familias f;

CREATE VIEW Vw_Consulta_Familias_Correos AS
SELECT codigo_alterno, padre_nombres, madre_nombres, padre_email, madre_email, encargado_email
FROM Familias;

CREATE VIEW Vw_Consulta_Alumnos_Distinct AS
SELECT alumno_id, codigo_alterno, alumno_nombres, alumno_apellidos
FROM Alumnos;

-- One row per student with the group, section and cycle of the student's inscription in the
-- active cycle (else the latest one, active inscriptions first); ciclo_id is null for a
-- student with no inscription.
CREATE VIEW Vw_Consulta_Alumnos AS
SELECT a.alumno_id,
       ult.grupo_dsc AS Grupo_Ciclo_Activo, ult.seccion AS Seccion_Ciclo_Activo,
       a.alumno_apellidos, a.alumno_nombres,
       a.codigo_alterno AS cod_alumno, f.codigo_alterno AS cod_fam,
       left(f.padre_nombres, 151)::varchar(151) AS Nombre_Padre, f.padre_celular AS Celular_Padre,
       left(f.madre_nombres, 151)::varchar(151) AS Nombre_Madre, f.madre_celular AS Celular_Madre,
       left(f.encargado_nombres, 151)::varchar(151) AS Nombre_Encargado, f.encargado_celular AS Celular_Encargado,
       ult.ciclo_dsc, ult.ciclo_id,
       f.madre_email, f.padre_email, f.encargado_email,
       a.alumno_fecha_nac, m.modalidad_dsc
FROM Alumnos a
LEFT JOIN Familias f ON f.familia_id = a.familia_id
LEFT JOIN Soporte_Modalidades m ON m.modalidad_id = a.modalidad_id
LEFT JOIN LATERAL (
    SELECT g.grupo_dsc, i.seccion, c.ciclo_dsc, c.ciclo_id
    FROM Alumnos_Inscripciones i
    INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
    INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
    WHERE i.alumno_id = a.alumno_id
    ORDER BY (c.estatus_id = 'AC') DESC, (i.estatus_id = 'AC') DESC, c.ciclo_id DESC, i.inscripcion_id DESC
    LIMIT 1
) ult ON true;

CREATE VIEW Vw_Consulta_Alumnos_Inscripciones AS
SELECT i.inscripcion_id,
       COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, '') AS Nombre_Alumno,
       i.alumno_id
FROM Alumnos_Inscripciones i
INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id;

CREATE VIEW Vw_Consulta_Inscripciones AS
SELECT i.inscripcion_id, i.alumno_id, i.grupo_id, g.grupo_dsc, g.ciclo_id, c.ciclo_dsc,
       i.seccion, a.alumno_apellidos, a.alumno_nombres, i.estatus_id, e.estatus_dsc,
       a.codigo_alterno
FROM Alumnos_Inscripciones i
INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
INNER JOIN Estatus e ON e.estatus_id = i.estatus_id;

CREATE VIEW Vw_Consulta_Cambios_Grupo AS
SELECT cg.cambio_grupo_id AS cambio_id,
       cg.inscripcion_anterior_id,
       ga.grupo_dsc AS Grupo_Anterior,
       cg.grupo_id AS grupo_nuevo_id,
       gn.grupo_dsc AS Grupo_Nuevo,
       COALESCE(inew.seccion, iold.seccion) AS seccion,
       a.codigo_alterno AS cod_alumno,
       cg.alumno_id,
       COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, '') AS nombre_alumno
FROM Alumnos_Inscripciones_Cambios cg
INNER JOIN Alumnos a ON a.alumno_id = cg.alumno_id
INNER JOIN Alumnos_Inscripciones iold ON iold.inscripcion_id = cg.inscripcion_anterior_id
INNER JOIN Grupos ga ON ga.grupo_id = iold.grupo_id
INNER JOIN Grupos gn ON gn.grupo_id = cg.grupo_id
LEFT JOIN Alumnos_Inscripciones inew ON inew.inscripcion_id = cg.inscripcion_id;

-- Admissions with the step reached (PASO 1 .. PASO 4) and the group applied for.
CREATE VIEW Vw_Consulta_Alumnos_Admisiones AS
SELECT ad.admision_id, ad.fecha_inicio, ad.paso_1_padre_nombre, ad.paso_1_madre_nombre,
       ad.paso_1_encargado_nombre, ad.paso_1_alumno_nombre,
       CASE
           WHEN COALESCE(ad.paso_3_dpi_padre, false) AND COALESCE(ad.paso_3_dpi_madre, false)
                AND COALESCE(ad.paso_3_dpi_encargado, false) AND COALESCE(ad.paso_3_certificado_nac, false)
                AND COALESCE(ad.paso_3_certificado_med, false) AND COALESCE(ad.paso_3_informe_califica, false)
                AND COALESCE(ad.paso_3_solvencia_colegio, false) AND COALESCE(ad.paso_3_fotografia, false)
                AND COALESCE(ad.paso_3_informe_conducta, false) AND COALESCE(ad.paso_3_carta_aceptacion, false)
               THEN 'PASO 4'
           WHEN ad.paso_2_fecha_examen IS NOT NULL THEN 'PASO 3'
           WHEN ad.paso_1_fecha_asignada_reunion IS NOT NULL THEN 'PASO 2'
           ELSE 'PASO 1'
       END::varchar(6) AS Paso_Admision,
       g.grupo_dsc, ad.paso_1_padre_telefono, ad.paso_1_madre_telefono,
       ad.paso_1_encargado_telefono, ad.paso_4_aceptado
FROM Alumnos_Admisiones ad
LEFT JOIN Grupos g ON g.grupo_id = ad.paso_1_alumno_grado;

-- ---------------------------------------------------------------- groups, subjects, aspects

CREATE VIEW Vw_Consulta_Grupos AS
SELECT g.grupo_id, g.grupo_dsc, g.codigo_alterno, g.ciclo_id, g.colegio_id, c.ciclo_dsc
FROM Grupos g
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id;

CREATE VIEW Vw_Consulta_Grupos_Materias AS
SELECT gm.asignacion_id, gm.materia_id, m.materia_dsc, gm.grupo_id, g.grupo_dsc, g.ciclo_id,
       c.ciclo_dsc, gm.p1, gm.p2, gm.p3, gm.p4,
       COALESCE(gm.p1, 0) + COALESCE(gm.p2, 0) + COALESCE(gm.p3, 0) + COALESCE(gm.p4, 0) AS Pct_Final,
       m.tag
FROM Grupos_Materias gm
INNER JOIN Materias m ON m.materia_id = gm.materia_id
INNER JOIN Grupos g ON g.grupo_id = gm.grupo_id
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id;

-- Every section of every group's subject, with the number of active students in it.
CREATE VIEW Vw_Consulta_Grupos_Materias_Secciones AS
SELECT gm.asignacion_id, gm.materia_id, m.materia_dsc, gm.grupo_id, g.grupo_dsc, s.seccion,
       g.ciclo_id, c.ciclo_dsc, g.colegio_id,
       (SELECT count(*)::integer FROM Alumnos_Inscripciones i
         WHERE i.grupo_id = gm.grupo_id AND i.seccion = s.seccion AND i.estatus_id = 'AC') AS cuantos,
       c.estatus_id AS estatus_ciclo
FROM Grupos_Materias gm
INNER JOIN Materias m ON m.materia_id = gm.materia_id
INNER JOIN Grupos g ON g.grupo_id = gm.grupo_id
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
CROSS JOIN Soporte_Secciones s;

CREATE VIEW Vw_Consulta_Grupos_Materias_Maestros AS
SELECT gmm.maestro_asignacion_id, gmm.asignacion_id, gm.grupo_id, g.grupo_dsc, gmm.maestro_id,
       gmm.seccion, m.materia_dsc, ma.maestro_nombre, g.ciclo_id, c.ciclo_dsc,
       c.estatus_id AS estatus_ciclo_id
FROM Grupos_Materias_Maestros gmm
INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gmm.asignacion_id
INNER JOIN Materias m ON m.materia_id = gm.materia_id
INNER JOIN Grupos g ON g.grupo_id = gm.grupo_id
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
LEFT JOIN Maestros ma ON ma.maestro_id = gmm.maestro_id;

CREATE VIEW Vw_Consulta_Grupos_Materias_Aspectos AS
SELECT gma.aspecto_mat_id, gma.asignacion_id, gm.grupo_id, g.grupo_dsc, gma.aspecto_id,
       ae.aspecto_dsc, gma.valor_zona_p1, gma.valor_zona_p2, gma.valor_zona_p3, gma.valor_zona_p4,
       gma.estatus_id, COALESCE(e.estatus_dsc, '') AS estatus_dsc, g.ciclo_id, c.ciclo_dsc,
       g.colegio_id, gm.materia_id, m.materia_dsc,
       (gma.incluir_promedio <> 0) AS incluir_promedio
FROM Grupos_Materias_Aspectos gma
INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id
INNER JOIN Grupos g ON g.grupo_id = gm.grupo_id
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
INNER JOIN Materias m ON m.materia_id = gm.materia_id
INNER JOIN Aspectos_Evaluacion ae ON ae.aspecto_id = gma.aspecto_id
LEFT JOIN Estatus e ON e.estatus_id = gma.estatus_id;

-- The aspects of each subject section a teacher is assigned to.
CREATE VIEW Vw_Consulta_Grupos_Materias_Aspectos_Maestros AS
SELECT v.aspecto_mat_id, v.asignacion_id, v.grupo_id, v.grupo_dsc, v.aspecto_id, v.aspecto_dsc,
       v.valor_zona_p1, v.valor_zona_p2, v.valor_zona_p3, v.valor_zona_p4, v.estatus_id,
       v.estatus_dsc, v.ciclo_id, v.ciclo_dsc, v.colegio_id, v.materia_id, v.materia_dsc,
       gmm.maestro_id, ma.maestro_nombre, gmm.seccion
FROM Vw_Consulta_Grupos_Materias_Aspectos v
INNER JOIN Grupos_Materias_Maestros gmm ON gmm.asignacion_id = v.asignacion_id
LEFT JOIN Maestros ma ON ma.maestro_id = gmm.maestro_id;

-- The same, with the coordinator of each teacher.
CREATE VIEW Vw_Consulta_Grupos_Materias_Aspectos_Maestros_Coordinacion AS
SELECT v.aspecto_mat_id, v.asignacion_id, v.grupo_id, v.grupo_dsc, v.aspecto_id, v.aspecto_dsc,
       v.valor_zona_p1, v.valor_zona_p2, v.valor_zona_p3, v.valor_zona_p4, v.estatus_id,
       v.estatus_dsc, v.ciclo_id, v.ciclo_dsc, v.colegio_id, v.materia_id, v.materia_dsc,
       v.maestro_id, v.maestro_nombre, v.seccion, mc.coordinador_id
FROM Vw_Consulta_Grupos_Materias_Aspectos_Maestros v
LEFT JOIN Maestros_Coordinadores mc ON mc.maestro_id = v.maestro_id;

CREATE VIEW Vw_Consulta_Grupos_Planes_Pago AS
SELECT c.ciclo_dsc, g.ciclo_id, pp.plan_pago_id, pp.plan_pago_dsc, pp.grupo_id, g.grupo_dsc,
       pp.concepto_id, pp.monto, pp.fecha_inicio, pp.fecha_vencimiento, co.concepto_dsc
FROM Grupos_Planes_Pago pp
INNER JOIN Grupos g ON g.grupo_id = pp.grupo_id
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
LEFT JOIN Conceptos co ON co.concepto_id = pp.concepto_id;

CREATE VIEW Vw_Consulta_Grupos_Materias_Plani AS
SELECT p.planifiacion_id, p.asignacion_id, m.materia_dsc, p.planificacion_dsc, p.fecha_inicio,
       p.fecha_fin, p.archivo, p.archivo_dsc
FROM Grupos_Materias_Planificacion p
INNER JOIN Grupos_Materias gm ON gm.asignacion_id = p.asignacion_id
INNER JOIN Materias m ON m.materia_id = gm.materia_id;

-- ---------------------------------------------------------------- grades

-- One row per grade row (inscription and aspect) with the group, section, subject and aspect.
CREATE VIEW Vw_Consulta_Grupos_Notas AS
SELECT n.evaluacion_id, n.aspecto_mat_id, n.inscripcion_id, i.grupo_id, i.seccion,
       gm.materia_id, gma.aspecto_id, gma.asignacion_id, g.ciclo_id
FROM Alumnos_Notas n
INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id
INNER JOIN Grupos g ON g.grupo_id = i.grupo_id;

-- The grade of an aspect in each period: the average of its grades (0 to 100) scaled to the
-- aspect's value (zona) in that period.
CREATE VIEW Vw_Consulta_Alumnos_Notas_Aspecto AS
SELECT c.ciclo_dsc AS ciclo_id, g.grupo_dsc, i.seccion,
       COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, '') AS Nombre_Alumno,
       m.materia_dsc, n.aspecto_mat_id, ae.aspecto_dsc, n.inscripcion_id, n.evaluacion_id,
       nota_aspecto_periodo(n.evaluacion_id, 1) AS P1_Nota,
       nota_aspecto_periodo(n.evaluacion_id, 2) AS P2_Nota,
       nota_aspecto_periodo(n.evaluacion_id, 3) AS P3_Nota,
       nota_aspecto_periodo(n.evaluacion_id, 4) AS P4_Nota
FROM Alumnos_Notas n
INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
INNER JOIN Aspectos_Evaluacion ae ON ae.aspecto_id = gma.aspecto_id
INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id
INNER JOIN Materias m ON m.materia_id = gm.materia_id
INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id;

-- The grade of a subject in each period: the sum of its aspects included in the average;
-- the year's grade weighs the periods with the subject's weights (p1..p4, fractions), or
-- averages them when no weight is set.
CREATE VIEW Vw_Consulta_Alumnos_Notas_Materia AS
SELECT x.ciclo_id, x.grupo_dsc, x.seccion, x.nombre_alumno, x.materia_dsc,
       x.p1_nota, x.p2_nota, x.p3_nota, x.p4_nota,
       CASE
           WHEN COALESCE(x.p1, x.p2, x.p3, x.p4) IS NULL
               THEN nota_promedio(x.p1_nota, x.p2_nota, x.p3_nota, x.p4_nota)
           ELSE round(COALESCE(x.p1_nota * x.p1, 0) + COALESCE(x.p2_nota * x.p2, 0)
                    + COALESCE(x.p3_nota * x.p3, 0) + COALESCE(x.p4_nota * x.p4, 0), 2)
       END AS Nota_Anual
FROM (
    SELECT c.ciclo_dsc AS ciclo_id, g.grupo_dsc, i.seccion,
           COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, '') AS nombre_alumno,
           m.materia_dsc, gm.p1, gm.p2, gm.p3, gm.p4,
           sum(nota_aspecto_periodo(n.evaluacion_id, 1)) FILTER (WHERE gma.incluir_promedio <> 0) AS p1_nota,
           sum(nota_aspecto_periodo(n.evaluacion_id, 2)) FILTER (WHERE gma.incluir_promedio <> 0) AS p2_nota,
           sum(nota_aspecto_periodo(n.evaluacion_id, 3)) FILTER (WHERE gma.incluir_promedio <> 0) AS p3_nota,
           sum(nota_aspecto_periodo(n.evaluacion_id, 4)) FILTER (WHERE gma.incluir_promedio <> 0) AS p4_nota
    FROM Alumnos_Notas n
    INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
    INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
    INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
    INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id
    INNER JOIN Materias m ON m.materia_id = gm.materia_id
    INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
    INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
    GROUP BY c.ciclo_dsc, g.grupo_dsc, i.seccion, a.alumno_apellidos, a.alumno_nombres, m.materia_dsc,
             n.inscripcion_id, gm.asignacion_id, gm.p1, gm.p2, gm.p3, gm.p4
) x;

-- Grade entry progress per subject section: aspects assigned times active students expected,
-- and grade rows with at least one grade in each period.
CREATE VIEW Vw_Grupos_Notas_Avance AS
SELECT b.ciclo_id, b.grupo_id, b.grupo_dsc, b.seccion, b.materia_id, b.materia_dsc,
       b.aspectos_asignados_materia, b.alumnos_asignados_grupo,
       b.aspectos_asignados_materia * b.alumnos_asignados_grupo AS total_aspectos_esperados,
       b.ing1 AS total_aspectos_ingresadosP1,
       CASE WHEN b.aspectos_asignados_materia * b.alumnos_asignados_grupo = 0 THEN 0::numeric
            ELSE round(b.ing1 * 100.0 / (b.aspectos_asignados_materia * b.alumnos_asignados_grupo), 2) END AS PctAvanceP1,
       b.ing2 AS total_aspectos_ingresadosP2,
       CASE WHEN b.aspectos_asignados_materia * b.alumnos_asignados_grupo = 0 THEN 0::numeric
            ELSE round(b.ing2 * 100.0 / (b.aspectos_asignados_materia * b.alumnos_asignados_grupo), 2) END AS PctAvanceP2,
       b.ing3 AS total_aspectos_ingresadosP3,
       CASE WHEN b.aspectos_asignados_materia * b.alumnos_asignados_grupo = 0 THEN 0::numeric
            ELSE round(b.ing3 * 100.0 / (b.aspectos_asignados_materia * b.alumnos_asignados_grupo), 2) END AS PctAvanceP3,
       b.ing4 AS total_aspectos_ingresadosP4,
       CASE WHEN b.aspectos_asignados_materia * b.alumnos_asignados_grupo = 0 THEN 0::numeric
            ELSE round(b.ing4 * 100.0 / (b.aspectos_asignados_materia * b.alumnos_asignados_grupo), 2) END AS PctAvanceP4,
       b.maestro_id, b.maestro_nombre, mc.coordinador_id, co.maestro_nombre AS coordinador_nombre
FROM (
    SELECT g.ciclo_id, g.grupo_id, g.grupo_dsc, gmm.seccion, gm.materia_id, m.materia_dsc,
           gmm.maestro_id, ma.maestro_nombre,
           (SELECT count(*)::integer FROM Grupos_Materias_Aspectos gma
             WHERE gma.asignacion_id = gm.asignacion_id) AS aspectos_asignados_materia,
           (SELECT count(*)::integer FROM Alumnos_Inscripciones i
             WHERE i.grupo_id = gm.grupo_id AND i.seccion = gmm.seccion AND i.estatus_id = 'AC') AS alumnos_asignados_grupo,
           (SELECT count(*)::integer FROM Alumnos_Notas n
             INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
             INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
             WHERE gma.asignacion_id = gm.asignacion_id AND i.seccion = gmm.seccion AND i.estatus_id = 'AC'
               AND COALESCE(n.P1_N1, n.P1_N2, n.P1_N3, n.P1_N4, n.P1_N5, n.P1_N6, n.P1_N7, n.P1_N8, n.P1_N9, n.P1_N10) IS NOT NULL) AS ing1,
           (SELECT count(*)::integer FROM Alumnos_Notas n
             INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
             INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
             WHERE gma.asignacion_id = gm.asignacion_id AND i.seccion = gmm.seccion AND i.estatus_id = 'AC'
               AND COALESCE(n.P2_N1, n.P2_N2, n.P2_N3, n.P2_N4, n.P2_N5, n.P2_N6, n.P2_N7, n.P2_N8, n.P2_N9, n.P2_N10) IS NOT NULL) AS ing2,
           (SELECT count(*)::integer FROM Alumnos_Notas n
             INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
             INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
             WHERE gma.asignacion_id = gm.asignacion_id AND i.seccion = gmm.seccion AND i.estatus_id = 'AC'
               AND COALESCE(n.P3_N1, n.P3_N2, n.P3_N3, n.P3_N4, n.P3_N5, n.P3_N6, n.P3_N7, n.P3_N8, n.P3_N9, n.P3_N10) IS NOT NULL) AS ing3,
           (SELECT count(*)::integer FROM Alumnos_Notas n
             INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = n.aspecto_mat_id
             INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
             WHERE gma.asignacion_id = gm.asignacion_id AND i.seccion = gmm.seccion AND i.estatus_id = 'AC'
               AND COALESCE(n.P4_N1, n.P4_N2, n.P4_N3, n.P4_N4, n.P4_N5, n.P4_N6, n.P4_N7, n.P4_N8, n.P4_N9, n.P4_N10) IS NOT NULL) AS ing4
    FROM Grupos_Materias_Maestros gmm
    INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gmm.asignacion_id
    INNER JOIN Grupos g ON g.grupo_id = gm.grupo_id
    INNER JOIN Materias m ON m.materia_id = gm.materia_id
    LEFT JOIN Maestros ma ON ma.maestro_id = gmm.maestro_id
) b
LEFT JOIN Maestros_Coordinadores mc ON mc.maestro_id = b.maestro_id
LEFT JOIN Maestros co ON co.maestro_id = mc.coordinador_id;

-- ---------------------------------------------------------------- tasks

-- Tasks with each section they were given to (the sections of their tracking rows).
CREATE VIEW Vw_Consulta_Alumnos_Tareas AS
SELECT DISTINCT t.tarea_id, t.aspecto_mat_id, ae.aspecto_dsc, t.descripcion, t.fecha_entrega,
       t.clave, i.seccion, g.grupo_dsc, e.estatus_dsc
FROM Alumnos_Tareas t
INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = t.aspecto_mat_id
INNER JOIN Aspectos_Evaluacion ae ON ae.aspecto_id = gma.aspecto_id
INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id
INNER JOIN Grupos g ON g.grupo_id = gm.grupo_id
INNER JOIN Estatus e ON e.estatus_id = t.estatus_id
LEFT JOIN Alumnos_Tareas_Tracking tr ON tr.tarea_id = t.tarea_id
LEFT JOIN Alumnos_Inscripciones i ON i.inscripcion_id = tr.inscripcion_id;

-- A student's answer to the task of a grade column (clave).
CREATE VIEW Vw_Consulta_Alumnos_Tareas_Asignadas_Respuestas AS
SELECT tr.tracking_id, tr.inscripcion_id, tr.archivo, tr.comentario, tr.archivo_dsc,
       tr.fecha_tracking, t.clave, t.aspecto_mat_id, tr.url
FROM Alumnos_Tareas_Tracking tr
INNER JOIN Alumnos_Tareas t ON t.tarea_id = tr.tarea_id;

CREATE VIEW Vw_Consulta_Estadistica_Tareas AS
SELECT tr.tracking_id, tr.inscripcion_id,
       COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, '') AS Nombre_Alumno,
       tr.tarea_id,
       (CASE WHEN tr.archivo IS NULL THEN 'NO TIENE ARCHIVO' ELSE 'TIENE ARCHIVO' END)::varchar(16) AS archivo,
       tr.archivo_dsc, tr.comentario, tr.fecha_tracking,
       (CASE WHEN COALESCE(tr.url, '') = '' THEN 'NO TIENE URL' ELSE 'TIENE URL' END)::varchar(12) AS url,
       tr.entregada
FROM Alumnos_Tareas_Tracking tr
INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = tr.inscripcion_id
INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id;

-- Per grade row: 1 where the student delivered the task of that grade column, else 0.
CREATE VIEW Vw_Consulta_Alumnos_Tareas_Entregadas AS
SELECT n.evaluacion_id, n.aspecto_mat_id, n.inscripcion_id,
       max(CASE WHEN t.clave = 'P1_N1' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N1,
       max(CASE WHEN t.clave = 'P1_N2' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N2,
       max(CASE WHEN t.clave = 'P1_N3' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N3,
       max(CASE WHEN t.clave = 'P1_N4' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N4,
       max(CASE WHEN t.clave = 'P1_N5' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N5,
       max(CASE WHEN t.clave = 'P1_N6' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N6,
       max(CASE WHEN t.clave = 'P1_N7' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N7,
       max(CASE WHEN t.clave = 'P1_N8' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N8,
       max(CASE WHEN t.clave = 'P1_N9' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N9,
       max(CASE WHEN t.clave = 'P1_N10' AND tr.entregada THEN 1 ELSE 0 END) AS P1_N10,
       max(CASE WHEN t.clave = 'P2_N1' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N1,
       max(CASE WHEN t.clave = 'P2_N2' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N2,
       max(CASE WHEN t.clave = 'P2_N3' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N3,
       max(CASE WHEN t.clave = 'P2_N4' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N4,
       max(CASE WHEN t.clave = 'P2_N5' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N5,
       max(CASE WHEN t.clave = 'P2_N6' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N6,
       max(CASE WHEN t.clave = 'P2_N7' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N7,
       max(CASE WHEN t.clave = 'P2_N8' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N8,
       max(CASE WHEN t.clave = 'P2_N9' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N9,
       max(CASE WHEN t.clave = 'P2_N10' AND tr.entregada THEN 1 ELSE 0 END) AS P2_N10,
       max(CASE WHEN t.clave = 'P3_N1' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N1,
       max(CASE WHEN t.clave = 'P3_N2' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N2,
       max(CASE WHEN t.clave = 'P3_N3' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N3,
       max(CASE WHEN t.clave = 'P3_N4' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N4,
       max(CASE WHEN t.clave = 'P3_N5' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N5,
       max(CASE WHEN t.clave = 'P3_N6' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N6,
       max(CASE WHEN t.clave = 'P3_N7' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N7,
       max(CASE WHEN t.clave = 'P3_N8' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N8,
       max(CASE WHEN t.clave = 'P3_N9' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N9,
       max(CASE WHEN t.clave = 'P3_N10' AND tr.entregada THEN 1 ELSE 0 END) AS P3_N10,
       max(CASE WHEN t.clave = 'P4_N1' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N1,
       max(CASE WHEN t.clave = 'P4_N2' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N2,
       max(CASE WHEN t.clave = 'P4_N3' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N3,
       max(CASE WHEN t.clave = 'P4_N4' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N4,
       max(CASE WHEN t.clave = 'P4_N5' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N5,
       max(CASE WHEN t.clave = 'P4_N6' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N6,
       max(CASE WHEN t.clave = 'P4_N7' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N7,
       max(CASE WHEN t.clave = 'P4_N8' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N8,
       max(CASE WHEN t.clave = 'P4_N9' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N9,
       max(CASE WHEN t.clave = 'P4_N10' AND tr.entregada THEN 1 ELSE 0 END) AS P4_N10,
       COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, '') AS Nombre_Alumno,
       i.grupo_id, i.seccion, g.grupo_dsc
FROM Alumnos_Notas n
INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = n.inscripcion_id
INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
LEFT JOIN Alumnos_Tareas t ON t.aspecto_mat_id = n.aspecto_mat_id
LEFT JOIN Alumnos_Tareas_Tracking tr ON tr.tarea_id = t.tarea_id AND tr.inscripcion_id = n.inscripcion_id
GROUP BY n.evaluacion_id, n.aspecto_mat_id, n.inscripcion_id, a.alumno_apellidos, a.alumno_nombres,
         i.grupo_id, i.seccion, g.grupo_dsc;

-- Tasks of the teachers a coordinator follows (one row per task, teacher of its first section
-- and coordinator of that teacher).
CREATE VIEW Vw_Consulta_Maestros_Coordinadores_Tareas AS
SELECT gm.materia_id, m.materia_dsc, t.tarea_id, t.descripcion, t.archivo, t.archivo_dsc, t.url,
       t.aspecto_mat_id, t.fecha_entrega, gmm.maestro_id, sec.seccion, ma.maestro_nombre,
       mc.coordinador_id, co.maestro_nombre AS coordinador_nombre, co.usuario AS coordinador_usuario,
       g.grupo_dsc
FROM Alumnos_Tareas t
INNER JOIN Grupos_Materias_Aspectos gma ON gma.aspecto_mat_id = t.aspecto_mat_id
INNER JOIN Grupos_Materias gm ON gm.asignacion_id = gma.asignacion_id
INNER JOIN Materias m ON m.materia_id = gm.materia_id
INNER JOIN Grupos g ON g.grupo_id = gm.grupo_id
LEFT JOIN LATERAL (
    SELECT min(i.seccion) AS seccion
    FROM Alumnos_Tareas_Tracking tr
    INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = tr.inscripcion_id
    WHERE tr.tarea_id = t.tarea_id
) sec ON true
LEFT JOIN Grupos_Materias_Maestros gmm ON gmm.asignacion_id = gm.asignacion_id AND gmm.seccion = sec.seccion
LEFT JOIN Maestros ma ON ma.maestro_id = gmm.maestro_id
LEFT JOIN Maestros_Coordinadores mc ON mc.maestro_id = gmm.maestro_id
LEFT JOIN Maestros co ON co.maestro_id = mc.coordinador_id;

-- ---------------------------------------------------------------- receivables and documents

CREATE VIEW Vw_Consulta_Cuenta_Por_Cobrar AS
SELECT app.cuenta_por_cobrar_id, app.inscripcion_id, i.alumno_id, a.codigo_alterno AS cod_alumno,
       COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, '') AS Alumno_Nombre,
       i.grupo_id, g.grupo_dsc, c.ciclo_dsc, co.concepto_dsc, co.concepto_caja, app.monto,
       app.fecha_inicio, app.fecha_vencimiento, a.familia_id, f.codigo_alterno AS cod_fam,
       app.estatus_id, e.estatus_dsc, app.observaciones, us.usuario, app.concepto_id,
       g.ciclo_id, app.fecha_pago, app.documento_pago,
       dv.numero_documento, h.no_documento AS Recibo_Factura, h.serie,
       COALESCE(h.usuario_id, 0) AS Cajero, ca.usuario AS Cajero1,
       h.tipo_doc_id AS Tipo_Doc_Pago, app.transaccion_id
FROM Alumnos_Plan_Pagos app
INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = app.inscripcion_id
INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
LEFT JOIN Familias f ON f.familia_id = a.familia_id
LEFT JOIN Conceptos co ON co.concepto_id = app.concepto_id
LEFT JOIN Estatus e ON e.estatus_id = app.estatus_id
LEFT JOIN Maestros us ON us.maestro_id = app.usuario_id
LEFT JOIN Facturas_Recibos_Encabezado h ON h.transaccion_id = app.transaccion_id
LEFT JOIN Documentos_Validos dv ON dv.documento_id = h.documento_id
LEFT JOIN Maestros ca ON ca.maestro_id = h.usuario_id;

-- Fel_Descarga: where the certifier publishes the certified document (stubs/FEL, loaded before).
CREATE VIEW Vw_Consulta_Facturas_Recibos AS
SELECT h.transaccion_id, h.fecha, COALESCE(h.familia_id, 0) AS familia_id, f.madre_nombres,
       f.padre_nombres, h.no_documento, h.documento_id AS documento_valido, h.documento_nombre,
       h.documento_nit, h.estatus_id, e.estatus_dsc, h.usuario_id, u.usuario, h.tipo_doc_id,
       h.serie, h.total, dv.numero_documento, COALESCE(em.empresa_dsc, '') AS empresa_dsc,
       f.codigo_alterno, h.Fel_Serie, h.Fel_Documento, h.Fel_Response,
       CASE WHEN h.Fel_Documento IS NULL THEN NULL ELSE fel_certificador_descarga(h.Fel_Documento) END AS Fel_Descarga,
       COALESCE(h.empresa_id, 0)::smallint AS empresa_id
FROM Facturas_Recibos_Encabezado h
INNER JOIN Estatus e ON e.estatus_id = h.estatus_id
LEFT JOIN Familias f ON f.familia_id = h.familia_id
LEFT JOIN Maestros u ON u.maestro_id = h.usuario_id
LEFT JOIN Documentos_Validos dv ON dv.documento_id = h.documento_id
LEFT JOIN Empresas em ON em.empresa_id = h.empresa_id;

-- One row per line (transaccion_detalle_id) of an invoice or receipt, for printing.
CREATE VIEW Vw_Consulta_Facturas_Recibos_Impresion AS
SELECT h.transaccion_id, h.fecha, COALESCE(h.familia_id, 0) AS familia_id, f.madre_nombres,
       f.padre_nombres, h.no_documento, h.tipo_doc_id, h.documento_id AS documento_valido,
       h.documento_nombre, h.documento_nit, h.estatus_id, e.estatus_dsc, h.usuario_id, u.usuario,
       h.serie, h.total, d.transaccion_detalle_id, COALESCE(co.concepto_caja, co.concepto_dsc, '') AS concepto_dsc,
       d.monto AS total_detalle, f.codigo_alterno AS codigo_alterno_fam,
       a.codigo_alterno AS codigo_alterno_alu,
       CASE WHEN a.alumno_id IS NULL THEN NULL
            ELSE COALESCE(a.alumno_apellidos, '') || ' ' || COALESCE(a.alumno_nombres, '') END AS Nombre_Alumno,
       d.observaciones
FROM Facturas_Recibos_Encabezado h
INNER JOIN Facturas_Recibos_Detalle d ON d.transaccion_id = h.transaccion_id
INNER JOIN Estatus e ON e.estatus_id = h.estatus_id
LEFT JOIN Conceptos co ON co.concepto_id = d.concepto_id
LEFT JOIN Familias f ON f.familia_id = h.familia_id
LEFT JOIN Alumnos a ON a.alumno_id = d.alumno_id
LEFT JOIN Maestros u ON u.maestro_id = h.usuario_id
LEFT JOIN Empresas em ON em.empresa_id = h.empresa_id;

CREATE VIEW Vw_Consulta_Notas_Credito AS
SELECT nc.nota_id, nc.nota_fecha, nc.nota_serie, nc.nota_numero, nc.nota_monto,
       nc.nota_observaciones, nc.no_factura, nc.serie AS serie_factura, nc.empresa_id,
       em.empresa_dsc, nc.Fel_Documento, nc.Fel_Message, nc.Fel_Serie
FROM Facturas_Notas_Credito nc
INNER JOIN Empresas em ON em.empresa_id = nc.empresa_id;

-- ---------------------------------------------------------------- transport

-- The inscriptions with a transport charge (the concepts frmAlumnosTransporteAddShort knows:
-- 2 complete, 3 and 11 half) or a bus assignment, with their assignment.
CREATE VIEW Vw_Consulta_Alumnos_Transporte AS
SELECT g.ciclo_id, c.ciclo_dsc, a.codigo_alterno AS Codigo, i.inscripcion_id, a.alumno_apellidos,
       a.alumno_nombres, g.grupo_dsc, i.seccion,
       ta.direccion1, h1.horario_dsc AS horario_dsc1,
       (b1.bus_dsc || COALESCE(' ' || b1.bus_placa, ''))::varchar(125) AS bus_dsc1,
       ta.direccion2, h2.horario_dsc AS horario_dsc2,
       (b2.bus_dsc || COALESCE(' ' || b2.bus_placa, ''))::varchar(125) AS bus_dsc2,
       ta.asignacion_bus_id, co.concepto_dsc, x.concepto_id
FROM (
    SELECT DISTINCT app.inscripcion_id, app.concepto_id
    FROM Alumnos_Plan_Pagos app
    WHERE app.concepto_id IN (2, 3, 11) AND app.estatus_id <> 'AN'
      AND NOT EXISTS (SELECT 1 FROM Transporte_Asignaciones t2 WHERE t2.inscripcion_id = app.inscripcion_id)
    UNION
    SELECT t.inscripcion_id, t.concepto_id
    FROM Transporte_Asignaciones t
) x
INNER JOIN Alumnos_Inscripciones i ON i.inscripcion_id = x.inscripcion_id
INNER JOIN Alumnos a ON a.alumno_id = i.alumno_id
INNER JOIN Grupos g ON g.grupo_id = i.grupo_id
INNER JOIN Ciclos c ON c.ciclo_id = g.ciclo_id
LEFT JOIN Transporte_Asignaciones ta ON ta.inscripcion_id = x.inscripcion_id
                                    AND ta.concepto_id IS NOT DISTINCT FROM x.concepto_id
LEFT JOIN Transporte_Horarios h1 ON h1.horario_id = ta.horario_id1
LEFT JOIN Transporte_Horarios h2 ON h2.horario_id = ta.horario_id2
LEFT JOIN Transporte_Buses b1 ON b1.bus_id = ta.bus_id1
LEFT JOIN Transporte_Buses b2 ON b2.bus_id = ta.bus_id2
LEFT JOIN Conceptos co ON co.concepto_id = x.concepto_id;

-- ---------------------------------------------------------------- banks

CREATE VIEW Vw_Consulta_Movimientos_Bancos AS
SELECT mv.banco_movimiento_id, b.banco_dsc, bc.cuenta_no, mv.fecha, t.tercero_dsc, mv.monto,
       mv.observaciones, mv.no_documento, mv.transaccion, e.estatus_dsc
FROM Bancos_Movimientos_Enc mv
INNER JOIN Bancos_Cuentas bc ON bc.cuenta_id = mv.cuenta_id
INNER JOIN Bancos b ON b.banco_id = bc.banco_id
INNER JOIN Bancos_Terceros t ON t.tercero_id = mv.tercero_id
INNER JOIN Estatus e ON e.estatus_id = mv.estatus_id;

-- The cheque of a movement (one row per movement), with the bank account's accounting
-- account, the totals of its accounting lines and the amount in words.
CREATE VIEW Vw_Consulta_Impresion_Cheques AS
SELECT '01'::varchar(2) AS id_empresa,
       lpad(bc.banco_id::text, 3, '0')::varchar(3) AS id_banco,
       bc.cuenta_no::varchar(30) AS id_cuenta,
       'CH'::varchar(2) AS id_tipo_movimiento,
       mv.no_documento::text::varchar(15) AS no_documento,
       mv.fecha AS fecha_registro,
       left(t.tercero_dsc, 75)::varchar(75) AS NombreProveedor,
       NULL::varchar(75) AS NombreEmpleado,
       NULL::varchar(75) AS NombreOtros,
       mv.monto AS Monto,
       1 AS imprimir,
       bc.cuenta_contable_id::varchar(30) AS id_cuenta_contable,
       (SELECT COALESCE(sum(d.DEBE), 0) FROM Bancos_Movimientos_Det d
         WHERE d.banco_movimiento_id = mv.banco_movimiento_id) AS DEBE,
       (SELECT COALESCE(sum(d.HABER), 0) FROM Bancos_Movimientos_Det d
         WHERE d.banco_movimiento_id = mv.banco_movimiento_id) AS HABER,
       (CASE WHEN mv.estatus_id = 'AN' THEN 'N' ELSE 'A' END)::varchar(1) AS estatus,
       left(cc.cuenta_contable_dsc, 100)::varchar(100) AS descripcion,
       left(numero_a_letras(mv.monto), 300)::varchar(300) AS letras,
       left(b.banco_dsc, 75)::varchar(75) AS Categoria,
       left(bc.cuenta_dsc, 75)::varchar(75) AS SubCategoria,
       left(mv.observaciones, 100)::varchar(100) AS observaciones,
       mv.banco_movimiento_id
FROM Bancos_Movimientos_Enc mv
INNER JOIN Bancos_Cuentas bc ON bc.cuenta_id = mv.cuenta_id
INNER JOIN Bancos b ON b.banco_id = bc.banco_id
INNER JOIN Bancos_Terceros t ON t.tercero_id = mv.tercero_id
LEFT JOIN Cuentas_Contables cc ON cc.cuenta_contable_id = bc.cuenta_contable_id;
