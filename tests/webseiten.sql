DELETE FROM webseiten;
DELETE FROM seiten;
DELETE FROM benutzer;
INSERT INTO benutzer (GUID, UserName, Gruppe) VALUES (0, 'niemand', 0), (1, 'garleto', 0), (5, 'anna', 1), (7, 'bernd', 2);
INSERT INTO webseiten (GUID, Webseite) VALUES (5, 'anna.example.org'), (7, 'bernd.example.org'), (1, 'admin.example.org');
INSERT INTO seiten (SeitenName) VALUES ('startseite');
