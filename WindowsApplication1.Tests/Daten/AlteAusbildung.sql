-- Eine alte Ausbildung.mdb mit Sätzen in jeder Tabelle, einige Felder leer.
INSERT INTO "Kurse" ("Kursbezeichnung", "Fahrtbereich", "Preis1", "Kursbeginn") VALUES ('FB2 Frühjahr', 'FB2', 390, '2024-03-04 00:00:00'), ('FB3 Herbst', 'FB3', NULL, NULL);
INSERT INTO "Teilnehmer" ("VZName", "Kurs", "KursPreis") VALUES ('Hansi', 'FB2 Frühjahr', 390);
INSERT INTO "Termine" ("Kursbezeichnung", "VZName", "Datum", "Anwesend") VALUES ('FB2 Frühjahr', 'Hansi', '2024-03-04 00:00:00', 1);
INSERT INTO "Kontakte" ("VZName", "emailAdresse") VALUES ('Evi', 'evi@example.org');
INSERT INTO "Listbox" ("FormularName", "feld1") VALUES ('Kurse', 'FB2');
INSERT INTO "Werbemassnahme" ("Kurs", "Werbeart") VALUES ('FB2 Frühjahr', 'Aushang');
INSERT INTO "Kursmaterial" ("Material", "Listenpreis") VALUES ('Seekarte', 25.9);
INSERT INTO "MaterialKurs" ("Kurs", "Material", "Verkaufspreis") VALUES ('FB2 Frühjahr', 'Seekarte', 25.9);
INSERT INTO "Veranstaltungen" ("Veranstaltung", "Datum") VALUES ('Clubabend', '2024-01-19 00:00:00');
INSERT INTO "VeranstalTeilnehmer" ("VZname", "Veranstaltung") VALUES ('Evi', 'Clubabend');
INSERT INTO "Standort" ("Bezeichnung", "Plz", "Ort") VALUES ('Clubheim', 1220, 'Wien'), ('Hafen', NULL, 'Neusiedl');
