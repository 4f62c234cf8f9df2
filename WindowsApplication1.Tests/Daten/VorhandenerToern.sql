-- Der Törn des Exports ist schon da, mit anderen Werten; die Bemerkung fehlt im Export.
INSERT INTO "Toernname" ("Toernbezeichnung", "DatumVon", "DatumBis", "Ausgangsmarina", "EndeMarina", "Bootsname", "Skipper", "smSegel", "Revier", "Bemerkung", "IDToern") VALUES ('Kornati 2025', '2025-06-07 00:00:00', '2025-06-14 00:00:00', 'Marina Kremik', 'ACI Split', 'Seestern', 'Hansi', '100', 'Kornaten', 'Alt', '1');
-- Agentur und Crewmitglied Hansi sind auch schon da; die Ansprechpartnerin der Agentur ist eine andere.
INSERT INTO "Agentur" ("Agentur", "Ort", "Ansprechspartner") VALUES ('Adria Yachting', 'Wien', 'Herr Kovac');
INSERT INTO "CrewAdressen" ("Zuname", "Vorname", "VZname", "Ort", "GebDatum") VALUES ('Huber', 'Hans', 'Hansi', 'Wien', '1970-04-12 00:00:00');
