-- Schema and seed data of the databases that the forms' connection strings name.
-- Loaded by setup.sh when db_konstruktion is missing.

CREATE DATABASE IF NOT EXISTS db_konstruktion CHARACTER SET utf8mb4;

CREATE DATABASE IF NOT EXISTS db303800x3048251 CHARACTER SET utf8mb4;

CREATE DATABASE IF NOT EXISTS motor_db CHARACTER SET utf8mb4;

CREATE DATABASE IF NOT EXISTS biege_db CHARACTER SET utf8mb4;

CREATE DATABASE IF NOT EXISTS werkstoffdb CHARACTER SET utf8mb4;


USE db_konstruktion;

CREATE TABLE tbl_werkstoffe (
  ID_Werkstoff INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Typ` VARCHAR(255) NOT NULL DEFAULT '',
  `Werkstoff` VARCHAR(255) NOT NULL DEFAULT '',
  `Werkstoff_Nr` VARCHAR(255) NOT NULL DEFAULT '',
  `Norm` VARCHAR(255) NOT NULL DEFAULT '',
  `Dichte` VARCHAR(255) NOT NULL DEFAULT '',
  `Gruppe` VARCHAR(255) NOT NULL DEFAULT '',
  `Gruppe2` VARCHAR(255) NOT NULL DEFAULT '',
  `Schmelzpunkt` VARCHAR(255) NOT NULL DEFAULT '',
  `Re` VARCHAR(255) NOT NULL DEFAULT '',
  `Rm` VARCHAR(255) NOT NULL DEFAULT '',
  `Bruchdehnung` VARCHAR(255) NOT NULL DEFAULT '',
  `E_Modul` VARCHAR(255) NOT NULL DEFAULT '',
  `Eigenschaften` VARCHAR(255) NOT NULL DEFAULT '',
  `Verwendung` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_werkstoffe (`Typ`, `Werkstoff`, `Werkstoff_Nr`, `Norm`, `Dichte`, `Gruppe`, `Gruppe2`, `Schmelzpunkt`, `Re`, `Rm`, `Bruchdehnung`, `E_Modul`, `Eigenschaften`, `Verwendung`) VALUES
  ('M', 'C45', '1.0503', 'DIN EN 10083-2', '7.85', 'Vergütungsstahl', 'Vergütungsstahl', '1500', '>=  490', '>=  700', '14', '210000', 'gut vergütbar, mittlere Festigkeit', 'Wellen, Achsen, Bolzen'),
  ('M', 'S235JR', '1.0038', 'DIN EN 10025-2', '7.85', 'Baustahl', 'allgemein', '1500', '>=  235', '360 - 510', '26', '210000', 'gut schweißbar', 'Stahlbau, Gestelle'),
  ('M', '11SMn30', '1.0715', 'DIN EN ISO 683-4', '7.85', 'Automatenstahl', 'Automatenstahl', '1500', '>=  255', '380 - 570', '22', '210000', 'sehr gut zerspanbar', 'Drehteile'),
  ('M', '16MnCr5', '1.7131', 'DIN EN ISO 683-3', '7.85', 'Einsatzstahl', 'Einsatzstahl', '1500', '>=  590', '780 - 1080', '10', '210000', 'einsatzhärtbar', 'Zahnräder, Nockenwellen'),
  ('M', 'AlMg3', '3.3535', 'DIN EN 573-3', '2.66', 'Nichteisenmetalle', 'Nichteisenmetalle', '640', '>=  80', '190 - 240', '17', '70000', 'seewasserbeständig', 'Bootsbau, Behälter'),
  ('K', 'PA6', '-', 'DIN EN ISO 1874', '1.14', 'Thermoplast', 'Polyamid', '220', '≈  70', '≈  80', '50', '3000', 'zäh, verschleißfest', 'Gleitlager, Zahnräder');

CREATE TABLE tbl_bleche (
  ID_Blech INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Blechart` VARCHAR(255) NOT NULL DEFAULT '',
  `Dicke` VARCHAR(255) NOT NULL DEFAULT '',
  `Info` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_bleche (`Blechart`, `Dicke`, `Info`) VALUES
  ('DC01', '0,35 - 3,0 mm', 'Kaltgewalztes Feinblech aus weichem Stahl nach DIN EN 10130, gut kaltumformbar.'),
  ('DC04', '0,35 - 3,0 mm', 'Kaltgewalztes Feinblech zum Tiefziehen nach DIN EN 10130.'),
  ('S235JR', '1,5 - 20 mm', 'Warmgewalztes Blech aus Baustahl nach DIN EN 10025-2, gut schweißbar.'),
  ('DX51D+Z', '0,4 - 3,0 mm', 'Feuerverzinktes Blech nach DIN EN 10346, korrosionsgeschützt.');

CREATE TABLE tbl_00 (
  ID_Login INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `User` VARCHAR(255) NOT NULL DEFAULT '',
  `PW` VARCHAR(255) COLLATE utf8mb4_bin NOT NULL DEFAULT '',
  `Firma` VARCHAR(255) NOT NULL DEFAULT '',
  `App` VARCHAR(255) NOT NULL DEFAULT '',
  `Lesen` VARCHAR(255) NOT NULL DEFAULT '',
  `Erstellen` VARCHAR(255) NOT NULL DEFAULT '',
  `Aendern` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_00 (`User`, `PW`, `Firma`, `App`, `Lesen`, `Erstellen`, `Aendern`) VALUES
  ('admin', 'admin', 'Musterfirma', 'Konstruktionstool', 'True', 'True', 'True');

CREATE TABLE tbl_normen (
  ID_Norm INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Norm_KZ` VARCHAR(255) NOT NULL DEFAULT '',
  `Norm` VARCHAR(255) NOT NULL DEFAULT '',
  `Thema` VARCHAR(255) NOT NULL DEFAULT '',
  `Ausgabe` VARCHAR(255) NOT NULL DEFAULT '',
  `Status` VARCHAR(255) NOT NULL DEFAULT '',
  `Ersatz` VARCHAR(255) NOT NULL DEFAULT '',
  `Ersetzt` VARCHAR(255) NOT NULL DEFAULT '',
  `Pfad` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_normen (`Norm_KZ`, `Norm`, `Thema`, `Ausgabe`, `Status`, `Ersatz`, `Ersetzt`, `Pfad`) VALUES
  ('DIN', '6935', 'Kaltbiegen von Flacherzeugnissen aus Stahl', '1975-10', 'ersetzt', 'DIN 6935:2011-10', '', 'ftp://files.example/normen/DIN6935_1975.pdf'),
  ('DIN', '6935', 'Kaltbiegen von Flacherzeugnissen aus Stahl', '2011-10', 'gültig', '', 'DIN 6935:1975-10', 'ftp://files.example/normen/DIN6935_2011.pdf'),
  ('DIN EN', '10083-2', 'Vergütungsstähle - Unlegierte Stähle', '2006-10', 'gültig', '', '', 'ftp://files.example/normen/KeineVorschau.pdf'),
  ('DIN EN ISO', '4762', 'Zylinderschrauben mit Innensechskant', '2004-06', 'gültig', '', 'DIN 912', 'ftp://files.example/normen/KeineVorschau.pdf');

CREATE TABLE tbl_vokabeln (
  ID_Vokabel INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Englisch` VARCHAR(255) NOT NULL DEFAULT '',
  `Deutsch` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_vokabeln (`Englisch`, `Deutsch`) VALUES
  ('screw', 'Schraube'),
  ('nut', 'Mutter'),
  ('washer', 'Unterlegscheibe'),
  ('thread', 'Gewinde'),
  ('bearing', 'Lager'),
  ('sheet metal', 'Blech');

CREATE TABLE tbl_irregular_verbs (
  ID_Verb INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Verb1` VARCHAR(255) NOT NULL DEFAULT '',
  `Verb2` VARCHAR(255) NOT NULL DEFAULT '',
  `Verb3` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_irregular_verbs (`Verb1`, `Verb2`, `Verb3`) VALUES
  ('bend', 'bent', 'bent'),
  ('cut', 'cut', 'cut'),
  ('draw', 'drew', 'drawn'),
  ('drive', 'drove', 'driven'),
  ('grind', 'ground', 'ground'),
  ('hold', 'held', 'held'),
  ('make', 'made', 'made'),
  ('wind', 'wound', 'wound');

CREATE TABLE tbl_reibung (
  ID_Reibung INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Werkstoffe` VARCHAR(255) NOT NULL DEFAULT '',
  `Haftreibung_trocken` VARCHAR(255) NOT NULL DEFAULT '',
  `Haftreibung_wenig_Fett` VARCHAR(255) NOT NULL DEFAULT '',
  `Haftreibung_geschmiert` VARCHAR(255) NOT NULL DEFAULT '',
  `Haftreibung_Wasser` VARCHAR(255) NOT NULL DEFAULT '',
  `Gleitreibung_trocken` VARCHAR(255) NOT NULL DEFAULT '',
  `Gleitreibung_wenig_Fett` VARCHAR(255) NOT NULL DEFAULT '',
  `Gleitreibung_geschmiert` VARCHAR(255) NOT NULL DEFAULT '',
  `Gleitreibung_Wasser` VARCHAR(255) NOT NULL DEFAULT '',
  `Rollreibung` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_reibung (`Werkstoffe`, `Haftreibung_trocken`, `Haftreibung_wenig_Fett`, `Haftreibung_geschmiert`, `Haftreibung_Wasser`, `Gleitreibung_trocken`, `Gleitreibung_wenig_Fett`, `Gleitreibung_geschmiert`, `Gleitreibung_Wasser`, `Rollreibung`) VALUES
  ('Stahl / Stahl', '0.2', '0.15', '0.1', '-', '0.15', '0.1', '0.05', '-', '0.0005'),
  ('Stahl / Grauguss', '0.2', '0.15', '0.1', '-', '0.18', '0.1', '0.02', '-', '-'),
  ('Gummi / Asphalt', '0.8', '-', '-', '0.5', '0.6', '-', '-', '0.3', '0.015');


USE db303800x3048251;

CREATE TABLE tbl_schraubenarten (
  ID_Schraubenart INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Schraubenart` VARCHAR(255) NOT NULL DEFAULT '',
  `Norm` VARCHAR(255) NOT NULL DEFAULT '',
  `Ausgabe` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_schraubenarten (ID_Schraubenart, Schraubenart, Norm, Ausgabe) VALUES
  (1, 'Zylinderschraube mit Innensechskant', 'ISO 4762', 'DIN EN ISO 4762 :2004-06'),
  (2, 'Sechskantschraube', 'ISO 4017', 'DIN EN ISO 4017 :2015-05'),
  (5, 'Senkschraube mit Innensechskant', 'ISO 10 642', 'DIN EN ISO 10642 :2004-06');

CREATE TABLE tbl_schrauben (
  ID_Schraube INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `ID_Schraubenart` VARCHAR(255) NOT NULL DEFAULT '',
  `Gewinde` VARCHAR(255) NOT NULL DEFAULT '',
  `Laenge` VARCHAR(255) NOT NULL DEFAULT '',
  `Gewicht` VARCHAR(255) NOT NULL DEFAULT '',
  `dk_e` VARCHAR(255) NOT NULL DEFAULT '',
  `k` VARCHAR(255) NOT NULL DEFAULT '',
  `s` VARCHAR(255) NOT NULL DEFAULT '',
  `b_a` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_schrauben (`ID_Schraubenart`, `Gewinde`, `Laenge`, `Gewicht`, `dk_e`, `k`, `s`, `b_a`) VALUES
  ('1', 'M6', '16', '0.0055', '10', '6', '5', '24'),
  ('1', 'M6', '20', '0.0063', '10', '6', '5', '24'),
  ('1', 'M6', '25', '0.0072', '10', '6', '5', '24'),
  ('1', 'M8', '20', '0.0124', '13', '8', '6', '28'),
  ('1', 'M8', '30', '0.0157', '13', '8', '6', '28'),
  ('2', 'M8', '25', '0.0155', '14.38', '5.3', '13', '3'),
  ('2', 'M10', '30', '0.0277', '17.77', '6.4', '16', '3.5'),
  ('5', 'M6', '20', '0.0046', '12', '3.3', '4', '24');

CREATE TABLE tbl_gewinde (
  ID_Gewinde INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Gewinde` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_gewinde (`Gewinde`) VALUES
  ('M3'),
  ('M4'),
  ('M5'),
  ('M6'),
  ('M8'),
  ('M10'),
  ('M12');

CREATE TABLE tbl_laenge (
  `ID_Länge` INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Laenge` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_laenge (`Laenge`) VALUES
  ('6'),
  ('8'),
  ('10'),
  ('12'),
  ('16'),
  ('20'),
  ('25'),
  ('30'),
  ('35'),
  ('40'),
  ('50'),
  ('60');

CREATE TABLE tbl_durchgangsbohrung (
  ID_Reihe INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Reihe_DB` VARCHAR(255) NOT NULL DEFAULT '',
  `M3` VARCHAR(255) NOT NULL DEFAULT '',
  `M4` VARCHAR(255) NOT NULL DEFAULT '',
  `M5` VARCHAR(255) NOT NULL DEFAULT '',
  `M6` VARCHAR(255) NOT NULL DEFAULT '',
  `M8` VARCHAR(255) NOT NULL DEFAULT '',
  `M10` VARCHAR(255) NOT NULL DEFAULT '',
  `M12` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_durchgangsbohrung (`Reihe_DB`, `M3`, `M4`, `M5`, `M6`, `M8`, `M10`, `M12`) VALUES
  ('fein', '3,2', '4,3', '5,3', '6,4', '8,4', '10,5', '13'),
  ('mittel', '3,4', '4,5', '5,5', '6,6', '9', '11', '13,5'),
  ('grob', '3,6', '4,8', '5,8', '7', '10', '12', '14,5');

CREATE TABLE tbl_din974_1 (
  ID_Senk INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Reihe_Senk` VARCHAR(255) NOT NULL DEFAULT '',
  `M3` VARCHAR(255) NOT NULL DEFAULT '',
  `M4` VARCHAR(255) NOT NULL DEFAULT '',
  `M5` VARCHAR(255) NOT NULL DEFAULT '',
  `M6` VARCHAR(255) NOT NULL DEFAULT '',
  `M8` VARCHAR(255) NOT NULL DEFAULT '',
  `M10` VARCHAR(255) NOT NULL DEFAULT '',
  `M12` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_din974_1 (`Reihe_Senk`, `M3`, `M4`, `M5`, `M6`, `M8`, `M10`, `M12`) VALUES
  ('Reihe 1', '6,5', '8', '10', '11', '15', '18', '20'),
  ('Reihe 2', '7', '9', '11', '13', '16', '20', '24'),
  ('Reihe 3', '7', '9', '11', '13', '18', '24', '26'),
  ('Reihe 4', '7', '10', '13', '15', '18', '24', '26'),
  ('Reihe 5', '8', '10', '13', '15', '20', '24', '33'),
  ('Reihe 6', '9', '10', '13', '15', '20', '24', '33'),
  ('ISO 4762', '3,4', '4,4', '5,4', '6,4', '8,6', '10,6', '12,6'),
  ('ISO 10 642', '1,7', '2,3', '2,8', '3,3', '4,4', '5,5', '6,5');


USE motor_db;

CREATE TABLE tbl_begriffe_motor (
  ID_Begriffe INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Begriff` VARCHAR(255) NOT NULL DEFAULT '',
  `Beschreibung` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_begriffe_motor (`Begriff`, `Beschreibung`) VALUES
  ('Asynchronmotor', 'Drehstrommotor, dessen Läufer langsamer dreht als das Drehfeld des Ständers.'),
  ('Schlupf', 'Unterschied zwischen Drehfeld- und Läuferdrehzahl, bezogen auf die Drehfelddrehzahl.'),
  ('Bemessungsleistung', 'Mechanische Leistung P2 an der Welle, die der Motor dauernd abgeben kann.');


USE biege_db;

CREATE TABLE tbl_biegeradius_St (
  ID_Radius INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `s` VARCHAR(255) NOT NULL DEFAULT '',
  `0-390` VARCHAR(255) NOT NULL DEFAULT '',
  `390-490` VARCHAR(255) NOT NULL DEFAULT '',
  `490-640` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_biegeradius_St (`s`, `0-390`, `390-490`, `490-640`) VALUES
  ('1', '1', '1,2', '1,6'),
  ('1,5', '1,6', '2', '2,5'),
  ('2', '2,5', '3', '4'),
  ('2,5', '3', '4', '5'),
  ('3', '4', '5', '6'),
  ('4', '5', '6', '8'),
  ('5', '6', '8', '10'),
  ('6', '8', '10', '12'),
  ('8', '12', '16', '20'),
  ('10', '16', '20', '25');

CREATE TABLE tbl_ausgleichwert_v (
  ID_v INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `r` VARCHAR(255) NOT NULL DEFAULT '',
  `0,4` VARCHAR(255) NOT NULL DEFAULT '',
  `0,6` VARCHAR(255) NOT NULL DEFAULT '',
  `0,8` VARCHAR(255) NOT NULL DEFAULT '',
  `1` VARCHAR(255) NOT NULL DEFAULT '',
  `1,5` VARCHAR(255) NOT NULL DEFAULT '',
  `2` VARCHAR(255) NOT NULL DEFAULT '',
  `2,5` VARCHAR(255) NOT NULL DEFAULT '',
  `3` VARCHAR(255) NOT NULL DEFAULT '',
  `3,5` VARCHAR(255) NOT NULL DEFAULT '',
  `4` VARCHAR(255) NOT NULL DEFAULT '',
  `4,5` VARCHAR(255) NOT NULL DEFAULT '',
  `5` VARCHAR(255) NOT NULL DEFAULT '',
  `6` VARCHAR(255) NOT NULL DEFAULT '',
  `8` VARCHAR(255) NOT NULL DEFAULT '',
  `10` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_ausgleichwert_v (`r`, `0,4`, `0,6`, `0,8`, `1`, `1,5`, `2`, `2,5`, `3`, `3,5`, `4`, `4,5`, `5`, `6`, `8`, `10`) VALUES
  ('1', '1,0', '1,3', '1,6', '1,9', '2,8', '-', '-', '-', '-', '-', '-', '-', '-', '-', '-'),
  ('1,6', '1,2', '1,5', '1,8', '2,1', '2,9', '3,7', '-', '-', '-', '-', '-', '-', '-', '-', '-'),
  ('2,5', '1,6', '1,8', '2,1', '2,4', '3,2', '4,0', '4,8', '5,6', '6,5', '-', '-', '-', '-', '-', '-'),
  ('4', '2,2', '2,4', '2,7', '3,0', '3,7', '4,5', '5,2', '6,0', '6,9', '7,7', '8,5', '9,4', '11,1', '-', '-'),
  ('6', '3,1', '3,3', '3,5', '3,8', '4,5', '5,2', '5,9', '6,7', '7,5', '8,3', '9,1', '9,9', '11,5', '14,9', '-'),
  ('10', '4,8', '5,0', '5,3', '5,5', '6,1', '6,7', '7,4', '8,1', '8,9', '9,6', '10,4', '11,1', '12,7', '15,9', '19,2');


USE werkstoffdb;

CREATE TABLE tbl_werkstoffe (
  ID_Werkstoff INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  `Werkstoff` VARCHAR(255) NOT NULL DEFAULT '',
  `Dichte` VARCHAR(255) NOT NULL DEFAULT ''
);

INSERT INTO tbl_werkstoffe (`Werkstoff`, `Dichte`) VALUES
  ('Stahl', '7,85'),
  ('Aluminium', '2,70'),
  ('Kupfer', '8,96'),
  ('Messing', '8,50'),
  ('Grauguss', '7,25'),
  ('Titan', '4,51');


-- The accounts of the connection strings, each with rights on the databases its forms use.
CREATE USER IF NOT EXISTS 'DB_USER'@'%' IDENTIFIED BY 'DB_PASSWORD';
GRANT ALL ON db_konstruktion.* TO 'DB_USER'@'%';
GRANT ALL ON db303800x3048251.* TO 'DB_USER'@'%';
CREATE USER IF NOT EXISTS 'YOUR_USER_ID'@'%' IDENTIFIED BY 'YOUR_PASSWORD';
GRANT ALL ON biege_db.* TO 'YOUR_USER_ID'@'%';
GRANT ALL ON db_konstruktion.* TO 'YOUR_USER_ID'@'%';
CREATE USER IF NOT EXISTS '<db-user>'@'%' IDENTIFIED BY '<db-password>';
GRANT ALL ON motor_db.* TO '<db-user>'@'%';
CREATE USER IF NOT EXISTS 'DB_USER_PLACEHOLDER'@'%' IDENTIFIED BY 'DB_PASSWORD_PLACEHOLDER';
GRANT ALL ON werkstoffdb.* TO 'DB_USER_PLACEHOLDER'@'%';
