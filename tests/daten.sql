DELETE FROM protokoll;
DELETE FROM schluessel;
DELETE FROM benutzer;
INSERT INTO benutzer (gui_id, benutzer, passwort, name, email) VALUES (10001, 'garleto', SHA2('Alt-Passwort1', 256), 'Test', 'garleto@example.org');
INSERT INTO schluessel (gui_id, passwort) VALUES (10001, '');
