-- Stand-in for Jet's built-in functions that the program's SQL calls (UCase, Format, Month, Year),
-- written as PostgreSQL functions so that the SQL stays as the program writes it.
CREATE OR REPLACE FUNCTION ucase(text) RETURNS text AS $$ SELECT upper($1) $$ LANGUAGE sql IMMUTABLE;
CREATE OR REPLACE FUNCTION year(timestamp) RETURNS integer AS $$ SELECT extract(year FROM $1)::integer $$ LANGUAGE sql IMMUTABLE;
CREATE OR REPLACE FUNCTION month(timestamp) RETURNS integer AS $$ SELECT extract(month FROM $1)::integer $$ LANGUAGE sql IMMUTABLE;
-- Format's .NET-style date pattern is turned into to_char's: MMMM full month, MM month, dd day, yyyy year.
CREATE OR REPLACE FUNCTION format(timestamp, text) RETURNS text AS $$
  SELECT to_char($1, replace(replace(replace($2, 'MMMM', 'FMMonth'), 'yyyy', 'YYYY'), 'dd', 'DD'))
$$ LANGUAGE sql IMMUTABLE;
