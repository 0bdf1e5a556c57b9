-- The database that VeldaTor reads: load it once with  mysql -u root < src/playerdb.sql
CREATE DATABASE IF NOT EXISTS playerdb;
USE playerdb;

CREATE TABLE IF NOT EXISTS clubs (
  club_ID INT NOT NULL PRIMARY KEY,
  clubName VARCHAR(100) NOT NULL
);

CREATE TABLE IF NOT EXISTS players (
  player_ID INT NOT NULL PRIMARY KEY,
  firstName TEXT,
  surname TEXT,
  position VARCHAR(45),
  wage VARCHAR(45),
  dateOfBirth DATE,
  playerNumber INT
);

INSERT IGNORE INTO clubs (club_ID, clubName) VALUES
  (1, 'Aduana Stars FC'), (2, 'Asante Kotoko SC'), (3, 'Bechem United FC'),
  (4, 'Techiman Eleven Wonders FC'), (5, 'Accra Hearts of Oak SC'), (6, 'Accra Great Olympics FC'),
  (7, 'King Faisal FC'), (8, 'Legon Cities FC'), (9, 'Liberty Professionals FC'),
  (10, 'Ebusua Dwarfs FC'), (11, 'Medeama FC'), (12, 'Elmina Sharks FC'),
  (13, 'West Africa Football Academy'), (14, 'Karela United FC'), (15, 'Inter Allies FC'),
  (16, 'Dreams FC'), (17, 'Berekum Chelsea FC'), (18, 'Ashanti Gold SC');

-- The program's own account, named in App.config.
CREATE USER IF NOT EXISTS 'veldator'@'localhost' IDENTIFIED BY 'veldator';
CREATE USER IF NOT EXISTS 'veldator'@'127.0.0.1' IDENTIFIED BY 'veldator';
GRANT SELECT, INSERT, UPDATE, DELETE ON playerdb.* TO 'veldator'@'localhost';
GRANT SELECT, INSERT, UPDATE, DELETE ON playerdb.* TO 'veldator'@'127.0.0.1';
