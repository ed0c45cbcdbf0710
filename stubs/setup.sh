#!/usr/bin/env bash
# Setup for the Oracle stand-in (MariaDB): the user for tries and tests, a schema (MariaDB database)
# for it and for the operating-system user (the "Windows user", signed in over MariaDB's Unix socket),
# and Oracle's dictionary views USER_TABLES, USER_TAB_COLUMNS and USER_TABLESPACES in each schema.
set -euo pipefail
user=${NORVEDEX_USER:-norvedex}
password=${NORVEDEX_PASSWORD:-norvedex}
osuser=$(id -un)

{
  echo "CREATE USER IF NOT EXISTS '$user'@'localhost' IDENTIFIED BY '$password';"
  echo "CREATE USER IF NOT EXISTS '$osuser'@'localhost' IDENTIFIED VIA unix_socket;"
  for schema in "$user" "$osuser"; do
    echo "GRANT ALL PRIVILEGES ON *.* TO '$schema'@'localhost';"
    echo "CREATE DATABASE IF NOT EXISTS \`$schema\`;"
    # Oracle's unquoted names know no case, MariaDB's table names here do: each view is made under
    # both spellings.
    for view in USER_TABLES user_tables; do
      echo "CREATE OR REPLACE VIEW \`$schema\`.$view AS
              SELECT TABLE_NAME FROM information_schema.TABLES
              WHERE TABLE_SCHEMA = '$schema' AND TABLE_TYPE = 'BASE TABLE';"
    done
    for view in USER_TAB_COLUMNS user_tab_columns; do
      echo "CREATE OR REPLACE VIEW \`$schema\`.$view AS
              SELECT TABLE_NAME, COLUMN_NAME, UPPER(DATA_TYPE) AS DATA_TYPE,
                     COALESCE(CHARACTER_MAXIMUM_LENGTH, NUMERIC_PRECISION, 0) AS DATA_LENGTH,
                     CASE IS_NULLABLE WHEN 'YES' THEN 'Y' ELSE 'N' END AS NULLABLE
              FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = '$schema';"
    done
    for view in USER_TABLESPACES user_tablespaces; do
      echo "CREATE OR REPLACE VIEW \`$schema\`.$view AS
              SELECT SCHEMA_NAME AS TABLESPACE_NAME FROM information_schema.SCHEMATA
              WHERE SCHEMA_NAME NOT IN ('information_schema', 'mysql', 'performance_schema', 'sys');"
    done
  done
} | mariadb
