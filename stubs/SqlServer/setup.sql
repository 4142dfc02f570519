-- Run by the SQL Server stand-in into template1: schema tsql holds citext and the T-SQL functions/operators
-- the rewritten statements call, so every database created afterwards (one per SQL Server database) has them.
CREATE SCHEMA tsql;
CREATE EXTENSION citext SCHEMA tsql;
SET search_path = tsql, public;
-- '' converts to 0 / 1900-01-01 as in SQL Server
CREATE FUNCTION tsql_num(x text) RETURNS numeric LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT CASE WHEN btrim(x) = '' THEN 0 ELSE btrim(x)::numeric END $$;
CREATE FUNCTION tsql_ts(x text) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT CASE WHEN btrim(x) = '' THEN '1900-01-01'::timestamp ELSE x::timestamp END $$;
CREATE FUNCTION ci_int(x citext) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT round(tsql_num(x::text))::int $$;
CREATE FUNCTION ci_bigint(x citext) RETURNS bigint LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT round(tsql_num(x::text))::bigint $$;
CREATE FUNCTION ci_smallint(x citext) RETURNS smallint LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT round(tsql_num(x::text))::smallint $$;
CREATE FUNCTION ci_numeric(x citext) RETURNS numeric LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_num(x::text) $$;
CREATE FUNCTION ci_float(x citext) RETURNS float8 LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_num(x::text)::float8 $$;
CREATE FUNCTION ci_ts(x citext) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_ts(x::text) $$;
CREATE FUNCTION ci_date(x citext) RETURNS date LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_ts(x::text)::date $$;
CREATE FUNCTION ci_bool(x citext) RETURNS boolean LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT CASE WHEN btrim(x::text) = '' THEN false ELSE btrim(x::text)::boolean END $$;
CREATE CAST (citext AS int) WITH FUNCTION ci_int(citext) AS ASSIGNMENT;
CREATE CAST (citext AS bigint) WITH FUNCTION ci_bigint(citext) AS ASSIGNMENT;
CREATE CAST (citext AS smallint) WITH FUNCTION ci_smallint(citext) AS ASSIGNMENT;
CREATE CAST (citext AS numeric) WITH FUNCTION ci_numeric(citext) AS ASSIGNMENT;
CREATE CAST (citext AS float8) WITH FUNCTION ci_float(citext) AS ASSIGNMENT;
CREATE CAST (citext AS timestamp) WITH FUNCTION ci_ts(citext) AS ASSIGNMENT;
CREATE CAST (citext AS date) WITH FUNCTION ci_date(citext) AS ASSIGNMENT;
-- bit columns are boolean; 1/0 may be stored into them
UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'int'::regtype AND casttarget = 'bool'::regtype;
-- text compared with numbers converts the text (TCRegister Between 1 And 100, IsNull(TCSerialNo,0)=0)
DO $$
DECLARE n text; o text; f text; ops text[] := ARRAY['=','<>','<','>','<=','>=']; fs text[] := ARRAY['eq','ne','lt','gt','le','ge'];
BEGIN
  FOREACH n IN ARRAY ARRAY['int','bigint','numeric'] LOOP
    FOR i IN 1..6 LOOP
      o := ops[i]; f := fs[i];
      EXECUTE format('CREATE FUNCTION op_%s(a text, b %s) RETURNS boolean LANGUAGE sql IMMUTABLE STRICT AS $f$ SELECT tsql_num(a) %s b $f$', f, n, o);
      EXECUTE format('CREATE FUNCTION op_%s(a %s, b text) RETURNS boolean LANGUAGE sql IMMUTABLE STRICT AS $f$ SELECT a %s tsql_num(b) $f$', f, n, o);
      EXECUTE format('CREATE OPERATOR %s (LEFTARG = text, RIGHTARG = %s, FUNCTION = op_%s)', o, n, f);
      EXECUTE format('CREATE OPERATOR %s (LEFTARG = %s, RIGHTARG = text, FUNCTION = op_%s)', o, n, f);
    END LOOP;
  END LOOP;
  FOREACH o IN ARRAY ARRAY['=','<>'] LOOP
    f := CASE o WHEN '=' THEN 'eq' ELSE 'ne' END;
    EXECUTE format('CREATE FUNCTION op_%s(a boolean, b int) RETURNS boolean LANGUAGE sql IMMUTABLE STRICT AS $f$ SELECT a::int %s b $f$', f, o);
    EXECUTE format('CREATE FUNCTION op_%s(a int, b boolean) RETURNS boolean LANGUAGE sql IMMUTABLE STRICT AS $f$ SELECT a %s b::int $f$', f, o);
    EXECUTE format('CREATE OPERATOR %s (LEFTARG = boolean, RIGHTARG = int, FUNCTION = op_%s)', o, f);
    EXECUTE format('CREATE OPERATOR %s (LEFTARG = int, RIGHTARG = boolean, FUNCTION = op_%s)', o, f);
  END LOOP;
END $$;
-- '+' joins text (NULL when a part is NULL, as in SQL Server)
CREATE FUNCTION tsql_concat(a text, b text) RETURNS text LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT a || b $$;
CREATE FUNCTION tsql_concat(a citext, b citext) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT (a::text || b::text)::citext $$;
CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = tsql_concat);
CREATE OPERATOR + (LEFTARG = citext, RIGHTARG = citext, FUNCTION = tsql_concat);
-- ISNULL(a, b): the result has a's type, b is converted to it
DO $$
DECLARE t text;
BEGIN
  FOREACH t IN ARRAY ARRAY['citext','text','int','bigint','smallint','numeric','float8','timestamp','date','boolean','bytea'] LOOP
    EXECUTE format('CREATE FUNCTION tsql_isnull(a %1$s, b %1$s) RETURNS %1$s LANGUAGE sql IMMUTABLE AS $f$ SELECT coalesce(a, b) $f$', t);
  END LOOP;
  FOREACH t IN ARRAY ARRAY['int','bigint','smallint','numeric','float8'] LOOP
    EXECUTE format('CREATE FUNCTION tsql_isnull(a %1$s, b text) RETURNS %1$s LANGUAGE sql IMMUTABLE AS $f$ SELECT coalesce(a, tsql_num(b)::%1$s) $f$', t);
  END LOOP;
  FOREACH t IN ARRAY ARRAY['timestamp','date'] LOOP
    EXECUTE format('CREATE FUNCTION tsql_isnull(a %1$s, b text) RETURNS %1$s LANGUAGE sql IMMUTABLE AS $f$ SELECT coalesce(a, tsql_ts(b)::%1$s) $f$', t);
  END LOOP;
END $$;
CREATE FUNCTION tsql_isnull(a boolean, b text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(a, ci_bool(b::citext)) $$;
CREATE FUNCTION tsql_isnull(a citext, b numeric) RETURNS citext LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(a, b::text::citext) $$;
CREATE FUNCTION tsql_isnull(a text, b numeric) RETURNS text LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(a, b::text) $$;
CREATE FUNCTION tsql_isnull(a boolean, b int) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT coalesce(a, b <> 0) $$;
-- text functions keeping case-insensitive text
CREATE FUNCTION lower(a citext) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT pg_catalog.lower(a::text)::citext $$;
CREATE FUNCTION upper(a citext) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT pg_catalog.upper(a::text)::citext $$;
CREATE FUNCTION "left"(a citext, n int) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT pg_catalog.left(a::text, n)::citext $$;
CREATE FUNCTION "right"(a citext, n int) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT pg_catalog.right(a::text, n)::citext $$;
CREATE FUNCTION tsql_len(a text) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT length(rtrim(a)) $$;
CREATE FUNCTION tsql_len(a numeric) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT length(a::text) $$;
CREATE FUNCTION tsql_charindex(a text, b text) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT strpos(pg_catalog.lower(b), pg_catalog.lower(a)) $$;
CREATE FUNCTION tsql_isnumeric(a text) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN a ~ '^\s*[-+]?([0-9]+\.?[0-9]*|\.[0-9]+)([eE][-+]?[0-9]+)?\s*$' THEN 1 ELSE 0 END $$;
CREATE FUNCTION tsql_isnumeric(a numeric) RETURNS int LANGUAGE sql IMMUTABLE AS $$ SELECT CASE WHEN a IS NULL THEN 0 ELSE 1 END $$;
CREATE FUNCTION removechar(a text) RETURNS citext LANGUAGE sql IMMUTABLE AS $$ SELECT regexp_replace(coalesce(a, ''), '[^0-9]', '', 'g')::citext $$;
-- dates
CREATE FUNCTION tsql_getdate() RETURNS timestamp LANGUAGE sql STABLE AS $$ SELECT localtimestamp(3)::timestamp $$;
CREATE FUNCTION tsql_datepart(p text, d timestamp) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$
  SELECT CASE p WHEN 'weekday' THEN extract(dow FROM d)::int + 1 WHEN 'dayofyear' THEN extract(doy FROM d)::int
    WHEN 'millisecond' THEN extract(milliseconds FROM d)::int % 1000 WHEN 'second' THEN floor(extract(second FROM d))::int
    ELSE date_part(p, d)::int END $$;
CREATE FUNCTION tsql_datename(p text, d timestamp) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$
  SELECT (CASE p WHEN 'month' THEN to_char(d, 'FMMonth') WHEN 'weekday' THEN to_char(d, 'FMDay') ELSE tsql_datepart(p, d)::text END)::citext $$;
CREATE FUNCTION tsql_datediff(p text, a timestamp, b timestamp) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$
  SELECT CASE p WHEN 'year' THEN date_part('year', b) - date_part('year', a)
    WHEN 'quarter' THEN (date_part('year', b) - date_part('year', a)) * 4 + date_part('quarter', b) - date_part('quarter', a)
    WHEN 'month' THEN (date_part('year', b) - date_part('year', a)) * 12 + date_part('month', b) - date_part('month', a)
    WHEN 'week' THEN ((b::date - extract(dow FROM b)::int) - (a::date - extract(dow FROM a)::int)) / 7
    WHEN 'hour' THEN floor(extract(epoch FROM date_trunc('hour', b)) / 3600) - floor(extract(epoch FROM date_trunc('hour', a)) / 3600)
    WHEN 'minute' THEN floor(extract(epoch FROM date_trunc('minute', b)) / 60) - floor(extract(epoch FROM date_trunc('minute', a)) / 60)
    WHEN 'second' THEN floor(extract(epoch FROM date_trunc('second', b))) - floor(extract(epoch FROM date_trunc('second', a)))
    WHEN 'millisecond' THEN floor(extract(epoch FROM b) * 1000) - floor(extract(epoch FROM a) * 1000)
    ELSE b::date - a::date END::int $$;
CREATE FUNCTION tsql_dateadd(p text, n numeric, d timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$
  SELECT d + trunc(n) * (CASE p WHEN 'year' THEN interval '1 year' WHEN 'quarter' THEN interval '3 months' WHEN 'month' THEN interval '1 month'
    WHEN 'week' THEN interval '1 week' WHEN 'hour' THEN interval '1 hour' WHEN 'minute' THEN interval '1 minute' WHEN 'second' THEN interval '1 second'
    WHEN 'millisecond' THEN interval '1 millisecond' ELSE interval '1 day' END) $$;
CREATE FUNCTION tsql_year(d timestamp) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT date_part('year', d)::int $$;
CREATE FUNCTION tsql_month(d timestamp) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT date_part('month', d)::int $$;
CREATE FUNCTION tsql_day(d timestamp) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT date_part('day', d)::int $$;
-- CONVERT(nvarchar, x, style)
CREATE FUNCTION tsql_convert(d timestamp, s int) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$
  SELECT to_char(d, CASE s WHEN 103 THEN 'DD/MM/YYYY' WHEN 3 THEN 'DD/MM/YY' WHEN 101 THEN 'MM/DD/YYYY' WHEN 1 THEN 'MM/DD/YY'
    WHEN 104 THEN 'DD.MM.YYYY' WHEN 4 THEN 'DD.MM.YY' WHEN 105 THEN 'DD-MM-YYYY' WHEN 5 THEN 'DD-MM-YY' WHEN 106 THEN 'DD Mon YYYY'
    WHEN 23 THEN 'YYYY-MM-DD' WHEN 112 THEN 'YYYYMMDD' WHEN 108 THEN 'HH24:MI:SS' WHEN 111 THEN 'YYYY/MM/DD'
    WHEN 100 THEN 'Mon DD YYYY HH12:MIAM' WHEN 0 THEN 'Mon DD YYYY HH12:MIAM'
    WHEN 121 THEN 'YYYY-MM-DD HH24:MI:SS.MS' ELSE 'YYYY-MM-DD HH24:MI:SS' END)::citext $$;
CREATE FUNCTION tsql_convert(d text, s int) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT d::citext $$;
CREATE FUNCTION tsql_convert(d numeric, s int) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT d::text::citext $$;
-- the same date functions on text ('' is 1900-01-01)
CREATE FUNCTION tsql_datepart(p text, d text) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_datepart(p, tsql_ts(d)) $$;
CREATE FUNCTION tsql_datename(p text, d text) RETURNS citext LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_datename(p, tsql_ts(d)) $$;
CREATE FUNCTION tsql_datediff(p text, a text, b text) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_datediff(p, tsql_ts(a), tsql_ts(b)) $$;
CREATE FUNCTION tsql_dateadd(p text, n numeric, d text) RETURNS timestamp LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_dateadd(p, n, tsql_ts(d)) $$;
CREATE FUNCTION tsql_year(d text) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_year(tsql_ts(d)) $$;
CREATE FUNCTION tsql_month(d text) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_month(tsql_ts(d)) $$;
CREATE FUNCTION tsql_day(d text) RETURNS int LANGUAGE sql IMMUTABLE STRICT AS $$ SELECT tsql_day(tsql_ts(d)) $$;
CREATE FUNCTION tsql_identity() RETURNS numeric LANGUAGE plpgsql AS $$ BEGIN RETURN lastval(); EXCEPTION WHEN OTHERS THEN RETURN NULL; END $$;
