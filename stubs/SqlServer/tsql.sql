-- Stands in for SQL Server: the T-SQL built-ins and conversions that RecordImport's given SQL
-- uses and PostgreSQL lacks. The stand-in rewrites CONVERT(char(n)/nvarchar(n), x, style) to
-- tsql_convert(n, x, style), CONVERT(Datetime, x) to tsql_datetime(x) and DATEADD(day, n, x)
-- to tsql_dateadd_day(n, x).
CREATE FUNCTION tsql_convert(n int, x varchar, style int) RETURNS varchar
    LANGUAGE sql IMMUTABLE AS $$ SELECT left(x, n) $$;
CREATE FUNCTION tsql_convert(n int, x timestamp, style int) RETURNS varchar
    LANGUAGE sql IMMUTABLE AS $$
    SELECT left(to_char(x, CASE style WHEN 111 THEN 'YYYY/MM/DD' ELSE 'YYYY-MM-DD HH24:MI:SS' END), n) $$;
CREATE FUNCTION tsql_datetime(x timestamp) RETURNS timestamp
    LANGUAGE sql IMMUTABLE AS $$ SELECT x $$;
CREATE FUNCTION tsql_dateadd_day(n int, x timestamp) RETURNS timestamp
    LANGUAGE sql IMMUTABLE AS $$ SELECT x + n * interval '1 day' $$;
-- SQL Server compares a varchar date with a datetime as datetimes.
CREATE CAST (varchar AS timestamp) WITH INOUT AS IMPLICIT;
