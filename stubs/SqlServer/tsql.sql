-- Stands in for SQL Server: the built-in functions and operators the program's T-SQL uses, as
-- PostgreSQL functions and operators. The SQL Server stand-in loads this file into the database.
-- (CONVERT(char(n), x, style) is rewritten by the stand-in into tsql_convert_char(n, x, style).)

-- ISNULL(a, b)
CREATE OR REPLACE FUNCTION isnull(anycompatible, anycompatible) RETURNS anycompatible
    LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2)';

-- SCOPE_IDENTITY(): the identity value this session generated last.
CREATE OR REPLACE FUNCTION scope_identity() RETURNS bigint
    LANGUAGE sql STABLE AS 'SELECT lastval()';

-- IDENT_CURRENT('table'): the identity value last generated for the table, by any session.
CREATE OR REPLACE FUNCTION ident_current(table_name text) RETURNS numeric
    LANGUAGE plpgsql STABLE AS $$
DECLARE seq text; v numeric;
BEGIN
    SELECT pg_get_serial_sequence(a.attrelid::regclass::text, a.attname) INTO seq
      FROM pg_attribute a
     WHERE a.attrelid = to_regclass(lower(regexp_replace(table_name, '^\[?dbo\]?\.|[\[\]]', '', 'gi')))
       AND a.attnum > 0 AND NOT a.attisdropped
       AND pg_get_serial_sequence(a.attrelid::regclass::text, a.attname) IS NOT NULL
     LIMIT 1;
    IF seq IS NULL THEN RETURN NULL; END IF;
    EXECUTE 'SELECT last_value FROM ' || seq INTO v;
    RETURN v;
END $$;

-- CONVERT(char(n), datetime, 112) gives yyyymmdd; a string stays itself. Both cut to n characters.
CREATE OR REPLACE FUNCTION tsql_convert_char(len int, v timestamp, style int DEFAULT 0) RETURNS text
    LANGUAGE sql STABLE AS $$ SELECT left(to_char(v, CASE style WHEN 112 THEN 'YYYYMMDD' ELSE 'YYYY-MM-DD HH24:MI:SS' END), len) $$;
CREATE OR REPLACE FUNCTION tsql_convert_char(len int, v text, style int DEFAULT 0) RETURNS text
    LANGUAGE sql IMMUTABLE AS $$ SELECT left(v, len) $$;

-- string + string
CREATE OR REPLACE FUNCTION tsql_concat(text, text) RETURNS text
    LANGUAGE sql IMMUTABLE AS 'SELECT $1 || $2';
DO $$ BEGIN
    IF NOT EXISTS (SELECT 1 FROM pg_operator WHERE oprname = '+' AND oprleft = 'text'::regtype AND oprright = 'text'::regtype) THEN
        CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = tsql_concat);
    END IF;
END $$;

-- MONTH(date), YEAR(date)
CREATE OR REPLACE FUNCTION month(timestamp) RETURNS int
    LANGUAGE sql IMMUTABLE AS 'SELECT extract(month FROM $1)::int';
CREATE OR REPLACE FUNCTION year(timestamp) RETURNS int
    LANGUAGE sql IMMUTABLE AS 'SELECT extract(year FROM $1)::int';
