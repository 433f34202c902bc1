-- Customer database of the administration client.
CREATE DATABASE IF NOT EXISTS verwaltung;
USE verwaltung;

CREATE TABLE IF NOT EXISTS benutzer (
  gui_id INT NOT NULL PRIMARY KEY,
  benutzer VARCHAR(64) NOT NULL,
  passwort VARCHAR(128) NOT NULL,
  name VARCHAR(128),
  dn_liste INT,
  email VARCHAR(128),
  mail_domain INT,
  mail_konto INT,
  dns INT,
  mysql INT,
  web INT,
  sub_domain INT,
  ftp INT,
  kunden_info INT,
  limit_ftp INT,
  limit_mailkonto INT,
  limit_web INT,
  limit_subdomain INT,
  limit_aliasdomain INT,
  limit_mysql INT,
  limit_dns INT
);

CREATE TABLE IF NOT EXISTS schluessel (
  gui_id INT NOT NULL PRIMARY KEY,
  passwort VARCHAR(64) NOT NULL,
  schluessel BLOB
);

CREATE TABLE IF NOT EXISTS protokoll (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  gui_id INT,
  wer VARCHAR(64),
  was TEXT,
  zeit DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);

-- Database of the website assignment window; its benutzer is not the customer database's.
CREATE DATABASE IF NOT EXISTS webseiten;
USE webseiten;

CREATE TABLE IF NOT EXISTS benutzer (
  GUID INT NOT NULL PRIMARY KEY,
  UserName VARCHAR(64) NOT NULL,
  Gruppe INT NOT NULL DEFAULT 0
);

CREATE TABLE IF NOT EXISTS webseiten (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  GUID INT NOT NULL,
  Webseite VARCHAR(255) NOT NULL
);

CREATE TABLE IF NOT EXISTS seiten (
  SeitenName VARCHAR(255) NOT NULL
);
