-- Oracle's NVL and DECODE, which the program's SQL uses, for the PostgreSQL server that stands in
-- for the Oracle server here.
create or replace function NVL(anycompatible, anycompatible) returns anycompatible
  as 'select coalesce($1, $2)' language sql immutable;
create or replace function DECODE(numeric, numeric, anycompatible, anycompatible) returns anycompatible
  as 'select case when $1 = $2 then $3 else $4 end' language sql immutable;
