-- Stand-in for Microsoft SQL Server: the T-SQL built-ins that the program's statements call, as PostgreSQL
-- functions and operators. Loaded before db/SYTEVO.sql. Names the stand-in leaves as they are resolve here
-- (search_path dbo, public); PostgreSQL folds their unquoted spelling (ISNULL, IsNull, Sysdatetime) to lower case.
CREATE SCHEMA IF NOT EXISTS dbo;
SET search_path = dbo, public;
DO $$ BEGIN EXECUTE format('ALTER DATABASE %I SET search_path = dbo, public', current_database()); END $$;

-- ISNULL(a, b): the first argument unless it is NULL.
CREATE FUNCTION dbo.isnull(anycompatible, anycompatible) RETURNS anycompatible
    LANGUAGE sql IMMUTABLE AS 'SELECT coalesce($1, $2)';
-- ISNULL(real, N' '): T-SQL converts the string to the first argument's type, a blank string to 0.
CREATE FUNCTION dbo.isnull(real, text) RETURNS real
    LANGUAGE sql IMMUTABLE AS $$SELECT coalesce($1, coalesce(nullif(trim($2), ''), '0')::real)$$;

-- STR(x, length = 10, decimals = 0): rounded, right-justified; '*' * length when it does not fit.
CREATE FUNCTION dbo.str(double precision, integer DEFAULT 10, integer DEFAULT 0) RETURNS text
    LANGUAGE sql IMMUTABLE AS
$$SELECT CASE WHEN length(s) > $2 THEN repeat('*', $2) ELSE lpad(s, $2) END
  FROM (SELECT round($1::numeric, $3)::text AS s) x$$;

-- string + string
CREATE FUNCTION dbo.tsql_concat(text, text) RETURNS text LANGUAGE sql IMMUTABLE AS 'SELECT $1 || $2';
CREATE OPERATOR dbo.+ (LEFTARG = text, RIGHTARG = text, FUNCTION = dbo.tsql_concat);

-- bit compared with 0/1 (bit columns are boolean here)
CREATE FUNCTION dbo.bool_eq_int(boolean, integer) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT $1 = ($2 <> 0)';
CREATE FUNCTION dbo.int_eq_bool(integer, boolean) RETURNS boolean LANGUAGE sql IMMUTABLE AS 'SELECT ($1 <> 0) = $2';
CREATE OPERATOR dbo.= (LEFTARG = boolean, RIGHTARG = integer, FUNCTION = dbo.bool_eq_int, COMMUTATOR = OPERATOR(dbo.=));
CREATE OPERATOR dbo.= (LEFTARG = integer, RIGHTARG = boolean, FUNCTION = dbo.int_eq_bool, COMMUTATOR = OPERATOR(dbo.=));
-- 0/1 stored into a bit column (INSERT .. VALUES (.., 1), SET Status = 0): PostgreSQL's integer-to-boolean cast,
-- explicit only out of the box, is allowed on assignment in this database as T-SQL allows it.
UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype;

-- ROUND(float, n): PostgreSQL rounds only numeric to n places.
CREATE FUNCTION dbo.round(double precision, integer) RETURNS double precision
    LANGUAGE sql IMMUTABLE AS 'SELECT round($1::numeric, $2)::double precision';

-- Current time as the program's datetime columns hold it: whole milliseconds on the 1/300 s grid of
-- SQL Server's datetime, so a value read back and sent again as a datetime parameter compares equal.
CREATE FUNCTION dbo.tsql_datetime(timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS
$$SELECT date_trunc('day', $1) + floor(round(extract(epoch FROM $1 - date_trunc('day', $1)) * 300) / 0.3 + 0.5)
        * interval '1 millisecond'$$;
CREATE FUNCTION dbo.sysdatetime() RETURNS timestamp LANGUAGE sql STABLE AS 'SELECT dbo.tsql_datetime(localtimestamp)';
CREATE FUNCTION dbo.getdate() RETURNS timestamp LANGUAGE sql STABLE AS 'SELECT dbo.tsql_datetime(localtimestamp)';

CREATE FUNCTION dbo.year(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(year FROM $1)::integer';
CREATE FUNCTION dbo.month(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(month FROM $1)::integer';
CREATE FUNCTION dbo.day(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT extract(day FROM $1)::integer';

-- SCOPE_IDENTITY(): the identity value the last INSERT of this session made (its sequence's last value).
CREATE FUNCTION dbo.scope_identity() RETURNS bigint LANGUAGE sql VOLATILE AS 'SELECT lastval()';
