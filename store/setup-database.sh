#!/usr/bin/env bash
# Sets the eBook database up afresh on this machine's PostgreSQL 15: the role and database that
# src/App.config names, the dashboards table and one example dashboard (Id 1).
set -euo pipefail
cd "$(dirname "$0")"
runuser -u postgres -- psql -q -v ON_ERROR_STOP=1 -c "DROP DATABASE IF EXISTS ebook" -c "DROP ROLE IF EXISTS ebook" \
    -c "CREATE ROLE ebook LOGIN PASSWORD 'ebook'" -c "CREATE DATABASE ebook OWNER ebook"
PGPASSWORD=ebook psql -q -v ON_ERROR_STOP=1 -h localhost -U ebook -d ebook -f dashboards.sql \
    -c "INSERT INTO dashboards (name, xml_name, xml_content) VALUES ('Ventas', 'Ventas.xml', '<Dashboard><Title Text=\"Ventas\" /><Items><Chart Name=\"Mensual\"><Pane>Total</Pane></Chart></Items></Dashboard>')"
