-- Schema of the MySQL database the database workflows reach through the ODBC DSN UIPATH_MYSQL
-- (here MariaDB): the tables and columns their queries use, and a few rows to start from.
-- Run by db/setup.sh; it can be run again (tables are created if missing, seed rows inserted once).
CREATE DATABASE IF NOT EXISTS uipath CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;
USE uipath;

-- Read by TeldeNex (select *; column 1 is the last name, column 2 the first name), GalmeZa and
-- ElnoZa; GalmeZa and ZalraVik insert into it (ZalraVik with the two sport fields of its form).
CREATE TABLE IF NOT EXISTS personnes (
    id INT AUTO_INCREMENT PRIMARY KEY,
    nom VARCHAR(100) NOT NULL,
    prenom VARCHAR(100) NOT NULL,
    age INT,
    genre VARCHAR(20),
    sport_favori VARCHAR(100),
    sports_pratiques VARCHAR(255)
);

-- NorlaLio inserts the persons its Python script lists.
CREATE TABLE IF NOT EXISTS personnes_webscraping (
    id INT AUTO_INCREMENT PRIMARY KEY,
    nom VARCHAR(100) NOT NULL,
    prenom VARCHAR(100) NOT NULL,
    age INT,
    genre VARCHAR(20)
);

-- MiteTro sends its invitation to each row (its loop takes 9 columns; it reads nom, prenom, mail).
CREATE TABLE IF NOT EXISTS invitations_webinaire (
    id INT AUTO_INCREMENT PRIMARY KEY,
    civilite VARCHAR(10),
    nom VARCHAR(100) NOT NULL,
    prenom VARCHAR(100) NOT NULL,
    mail VARCHAR(255) NOT NULL,
    entreprise VARCHAR(100),
    fonction VARCHAR(100),
    ville VARCHAR(100),
    date_inscription DATE
);

INSERT IGNORE INTO personnes (id, nom, prenom, age, genre) VALUES
    (1, 'DUPONT', 'Jean', 45, 'M'),
    (2, 'MARTIN', 'Marie', 32, 'F'),
    (3, 'DURAND', 'Pierre', 28, 'M'),
    (4, 'LEFEBVRE', 'Sophie', 51, 'F');

INSERT IGNORE INTO invitations_webinaire (id, civilite, nom, prenom, mail, entreprise, fonction, ville, date_inscription) VALUES
    (1, 'M.', 'BERNARD', 'Luc', 'luc.bernard@example.com', 'Exemple SA', 'Responsable RPA', 'Lyon', '2024-03-04'),
    (2, 'Mme', 'PETIT', 'Claire', 'claire.petit@example.org', 'Démo SARL', 'Analyste', 'Nantes', '2024-03-05');
