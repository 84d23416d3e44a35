-- Stand-in for the tax authority's electronic invoicing certifier (FEL), the outside web
-- service that SP_FEL_REQUEST, SP_FEL_ANREQUEST and SP_FEL_NCREQUEST send documents to and
-- that answers with the document's authorisation. It cannot be reached from here, so these
-- PostgreSQL functions answer in its place: the authorisation number is a UUID derived from
-- the document itself (issuer, type, series, number, date, receiver and amount), the DTE
-- series is its first 8 characters and the DTE number the decimal value of the next 8, as the
-- certifier gives them. Loaded by database/load.sh before the database's own views and
-- functions, which call it.

CREATE FUNCTION fel_certificador_autorizacion(
    p_nit_emisor   text,
    p_tipo_dte     text,
    p_serie        text,
    p_numero       numeric,
    p_fecha        timestamp,
    p_nit_receptor text,
    p_monto        numeric)
RETURNS TABLE (autorizacion text, serie_dte text, numero_dte text, respuesta text)
LANGUAGE plpgsql STABLE AS $$
DECLARE
    h text;
BEGIN
    IF COALESCE(btrim(p_nit_receptor), '') = '' THEN
        autorizacion := NULL;
        serie_dte := NULL;
        numero_dte := NULL;
        respuesta := 'RECHAZADO: el NIT del receptor es obligatorio';
        RETURN NEXT;
        RETURN;
    END IF;
    h := upper(md5(concat_ws('|', p_nit_emisor, p_tipo_dte, p_serie, p_numero::text,
                             to_char(p_fecha, 'YYYY-MM-DD'), upper(btrim(p_nit_receptor)),
                             round(COALESCE(p_monto, 0), 2)::text)));
    autorizacion := substr(h, 1, 8) || '-' || substr(h, 9, 4) || '-' || substr(h, 13, 4) || '-'
                    || substr(h, 17, 4) || '-' || substr(h, 21, 12);
    serie_dte := substr(h, 1, 8);
    numero_dte := ('x' || substr(h, 9, 8))::bit(32)::bigint::text;
    respuesta := 'CERTIFICADO ' || p_tipo_dte || ' ' || serie_dte || '-' || numero_dte
                 || ' AUTORIZACION ' || autorizacion;
    RETURN NEXT;
END;
$$;

-- Certifies an invoice (FACT) or a credit note (NCRE, which cites the invoice it credits).
CREATE FUNCTION fel_certificador_certificar(
    p_tipo_dte         text,
    p_nit_emisor       text,
    p_serie            text,
    p_numero           numeric,
    p_fecha            timestamp,
    p_nit_receptor     text,
    p_monto            numeric,
    p_autorizacion_ref text DEFAULT NULL)
RETURNS TABLE (autorizacion text, serie_dte text, numero_dte text, respuesta text)
LANGUAGE plpgsql STABLE AS $$
BEGIN
    IF p_tipo_dte = 'NCRE' AND p_autorizacion_ref IS NULL THEN
        autorizacion := NULL;
        serie_dte := NULL;
        numero_dte := NULL;
        respuesta := 'RECHAZADO: la nota de credito debe citar el documento certificado que afecta';
        RETURN NEXT;
        RETURN;
    END IF;
    RETURN QUERY
    SELECT a.autorizacion, a.serie_dte, a.numero_dte,
           a.respuesta || CASE WHEN p_autorizacion_ref IS NULL THEN ''
                               ELSE ' REFERENCIA ' || p_autorizacion_ref END
    FROM fel_certificador_autorizacion(p_nit_emisor, p_tipo_dte, p_serie, p_numero, p_fecha,
                                       p_nit_receptor, p_monto) a;
END;
$$;

-- Annuls a certified document: answers with the annulment's acknowledgement.
CREATE FUNCTION fel_certificador_anular(
    p_autorizacion text,
    p_nit_emisor   text,
    p_fecha        timestamp,
    p_motivo       text)
RETURNS text
LANGUAGE plpgsql STABLE AS $$
BEGIN
    IF p_autorizacion IS NULL THEN
        RETURN 'RECHAZADO: el documento no ha sido certificado';
    END IF;
    RETURN 'ANULADO ' || p_autorizacion || ' EL ' || to_char(p_fecha, 'YYYY-MM-DD')
           || ' MOTIVO ' || COALESCE(p_motivo, '');
END;
$$;

-- Where the certifier publishes the certified document for download.
CREATE FUNCTION fel_certificador_descarga(p_autorizacion text) RETURNS text
LANGUAGE sql IMMUTABLE AS $$
    SELECT 'https://certificador.fel.invalid/descarga/' || p_autorizacion || '.pdf'
$$;
