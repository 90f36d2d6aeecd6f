#!/usr/bin/env bash
# Prepares the local PostgreSQL database named in App.config (run as root).
set -e
cd "$(dirname "$0")"
pg_lsclusters -h | grep -q '^15 *main .* online' || pg_ctlcluster 15 main start
as_postgres() { runuser -u postgres -- psql -v ON_ERROR_STOP=1 -tAc "$1"; }
[ "$(as_postgres "SELECT 1 FROM pg_roles WHERE rolname = 'vdbshelves'")" = 1 ] ||
    as_postgres "CREATE ROLE vdbshelves LOGIN PASSWORD 'vdbshelves'"
[ "$(as_postgres "SELECT 1 FROM pg_database WHERE datname = 'vdbshelves'")" = 1 ] ||
    as_postgres "CREATE DATABASE vdbshelves OWNER vdbshelves"
PGPASSWORD=vdbshelves PGOPTIONS=--client-min-messages=warning psql -q -v ON_ERROR_STOP=1 -h localhost -U vdbshelves -d vdbshelves -f schema.sql
