-- Database of PodatciDataSet (MariaDB): the tables Kupci, Predracun and Vrata, and the account
-- that My.Settings.PodatciConnectionString logs in with.
CREATE DATABASE IF NOT EXISTS podatci;
USE podatci;

CREATE TABLE IF NOT EXISTS Kupci (
    KupacID INT AUTO_INCREMENT PRIMARY KEY,
    Ime VARCHAR(50),
    Prezime VARCHAR(50),
    Adresa VARCHAR(50),
    Telefon VARCHAR(50),
    Grad VARCHAR(50),
    Email VARCHAR(50)
);

CREATE TABLE IF NOT EXISTS Predracun (
    RacunID INT AUTO_INCREMENT PRIMARY KEY,
    KupacID INT,
    Datum DATETIME,
    DatumIsporuke DATETIME,
    Iznos DECIMAL(18, 2),
    Popust FLOAT
);

CREATE TABLE IF NOT EXISTS Vrata (
    RacunID INT,
    NazivVrata VARCHAR(50),
    VisinaVrata INT,
    SirinaVrata INT,
    BrojHorizontala INT
);

CREATE USER IF NOT EXISTS 'podatci'@'localhost' IDENTIFIED BY 'podatci';
GRANT ALL PRIVILEGES ON podatci.* TO 'podatci'@'localhost';
