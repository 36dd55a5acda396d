-- The database, user and table that Form1.connStr names; load it as MariaDB's root user.
CREATE DATABASE IF NOT EXISTS szerverek CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'szerverek'@'localhost' IDENTIFIED BY 'szerverek';
GRANT SELECT, INSERT, UPDATE, DELETE ON szerverek.* TO 'szerverek'@'localhost';

-- Codes as Form2.lekerdezes translates them: gyorsindito, aktiv, lista, szerveres "0"/"1";
-- program web, mstsc, putty or vnc; oprendszer aix, linux, windows or "" (Egyéb).
CREATE TABLE IF NOT EXISTS szerverek.szerverek (
    szerver VARCHAR(100) NOT NULL PRIMARY KEY,
    ip VARCHAR(100),
    username VARCHAR(100),
    password VARCHAR(100),
    program VARCHAR(20),
    gyorsindito VARCHAR(20) NOT NULL,
    aktiv VARCHAR(20) NOT NULL,
    lista VARCHAR(20) NOT NULL,
    link VARCHAR(255),
    oprendszer VARCHAR(20) NOT NULL,
    szerveres VARCHAR(20) NOT NULL
);
