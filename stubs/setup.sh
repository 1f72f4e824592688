#!/bin/sh
# Stand-in databases for this machine (see README): starts MariaDB when it isn't running,
# serves the Access file Articulos.mdb as database articulos (user jet, no password, with a
# few sample rows) and creates the branch database sucursal1 from src/sucursal1.sql, whose
# user connects only over TLS, as the program asks (a self-signed certificate).
set -e
cd "$(dirname "$0")"
if [ ! -f /etc/mysql/mariadb.conf.d/90-tls.cnf ]; then
  openssl req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=127.0.0.1 \
    -keyout /etc/mysql/tls-key.pem -out /etc/mysql/tls-cert.pem 2>/dev/null
  chown mysql /etc/mysql/tls-key.pem
  printf '[mysqld]\nssl_cert=/etc/mysql/tls-cert.pem\nssl_key=/etc/mysql/tls-key.pem\n' > /etc/mysql/mariadb.conf.d/90-tls.cnf
  service mariadb restart >/dev/null
fi
if ! mysqladmin ping >/dev/null 2>&1; then
  service mariadb start >/dev/null
fi
mysql <<'SQL'
CREATE DATABASE IF NOT EXISTS articulos;
CREATE USER IF NOT EXISTS 'jet'@'127.0.0.1';
GRANT ALL ON articulos.* TO 'jet'@'127.0.0.1';
CREATE DATABASE IF NOT EXISTS sucursal1;
CREATE USER IF NOT EXISTS 'sucursal1'@'127.0.0.1' IDENTIFIED BY 'DB_PASSWORD' REQUIRE SSL;
GRANT ALL ON sucursal1.* TO 'sucursal1'@'127.0.0.1';
SQL
mysql articulos < ../src/sucursal1.sql
mysql sucursal1 < ../src/sucursal1.sql
mysql articulos <<'SQL'
INSERT IGNORE INTO articulos (cod_art, descripcion, codprov, desprov, codrubro, desrubro, stock, stockmin, fechaact, costo, flete, va1, iva1, neto1, va2, iva2, neto2, codbarra, costototal)
VALUES ('0001', 'TORNILLO 4X40', 'P1', 'BULONERA SUR', 'R1', 'FERRETERIA', 120, '20', '01/12/2026', 10, 1, 30, 2.73, 13, 20, 2.52, 12, '7790001000011', 11),
       ('0002', 'CABLE 2.5MM X METRO', 'P2', 'ELECTRO NORTE', 'R2', 'ELECTRICIDAD', 35.5, '10', '01/12/2026', 80, 4, 30, 22.93, 109.2, 20, 21.17, 100.8, '7790001000028', 84),
       ('0003', 'PINTURA LATEX 4L', 'P3', 'PINTURERIA CENTRO', 'R3', 'PINTURERIA', 8, '2', '01/12/2026', 5000, 250, 30, 1433.25, 6825, 20, 1323, 6300, '7790001000035', 5250);
SQL
