#!/usr/bin/env bash
# Installs what the program needs (when missing), starts PostgreSQL 15 and makes curricula_db.
# RESET_DB=1 drops curricula_db and loads src/curricula_db.sql anew (the test command does this).
set -euo pipefail
cd "$(dirname "$0")/.."

missing=()
for p in mono-devel xvfb xauth postgresql; do
  dpkg-query -W -f='${Status}' "$p" 2>/dev/null | grep -q "ok installed" || missing+=("$p")
done
if [ ${#missing[@]} -gt 0 ]; then
  export DEBIAN_FRONTEND=noninteractive
  apt-get update
  apt-get install -y "${missing[@]}"
fi

pg_ctlcluster 15 main status >/dev/null 2>&1 || pg_ctlcluster 15 main start
for _ in $(seq 30); do pg_isready -q && break; sleep 1; done

pgsu() { (cd / && runuser -u postgres -- psql -X -q -v ON_ERROR_STOP=1 "$@"); }

if [ -z "$(pgsu -tAc "SELECT 1 FROM pg_roles WHERE rolname = 'curricula_user'")" ]; then
  pgsu -c "CREATE ROLE curricula_user LOGIN PASSWORD 'curricula_pass'"
fi
if [ "${RESET_DB:-0}" = 1 ]; then
  pgsu -c "DROP DATABASE IF EXISTS curricula_db WITH (FORCE)"
fi
if [ -z "$(pgsu -tAc "SELECT 1 FROM pg_database WHERE datname = 'curricula_db'")" ]; then
  pgsu -c "CREATE DATABASE curricula_db OWNER curricula_user ENCODING 'UTF8' TEMPLATE template0"
  PGPASSWORD=curricula_pass psql -X -q -v ON_ERROR_STOP=1 -h localhost -U curricula_user -d curricula_db \
    -f src/curricula_db.sql
  echo "curricula_db: created and loaded from src/curricula_db.sql"
fi
