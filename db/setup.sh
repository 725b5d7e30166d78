#!/bin/sh
# Creates (anew) the gridtest role and database on the local PostgreSQL and loads the Customers table.
cd "$(dirname "$0")"
su postgres -c "psql -q -c 'DROP DATABASE IF EXISTS gridtest' -c 'DROP ROLE IF EXISTS gridtest' \
  -c \"CREATE ROLE gridtest LOGIN PASSWORD 'gridtest'\" -c 'CREATE DATABASE gridtest OWNER gridtest'" &&
PGPASSWORD=gridtest psql -q -v ON_ERROR_STOP=1 -h 127.0.0.1 -U gridtest -d gridtest -f customers.sql
