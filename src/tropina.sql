-- Datenbank von TropiNa: Tabellen und erste Einträge (der Build macht daraus tropina.sqlite)
CREATE TABLE Pflanzen (
    ID INTEGER PRIMARY KEY,
    dName TEXT, wName TEXT, Familie TEXT, Verwandte TEXT, Botanik TEXT, Geschichte TEXT,
    Herkunft TEXT, "Anbauländer" TEXT, "Ökophysiologie" TEXT, Vermehrung TEXT, "Düngung" TEXT,
    Pflege TEXT, Krankheiten TEXT, Ernte TEXT, "Transport/Lagerung" TEXT, Produkte TEXT,
    Nutzwert TEXT, Inhaltsstoffe TEXT, Wintergarten TEXT, Literatur TEXT);

CREATE TABLE Bilder (
    PflanzenID INTEGER, RubrikID INTEGER, Sortierung INTEGER, Bilder TEXT, Bildbeschreibung TEXT);

CREATE TABLE Lexikon (ID INTEGER PRIMARY KEY, Wort TEXT, "Erklärung" TEXT);

INSERT INTO Pflanzen VALUES (1, 'Mango', 'Mangifera indica', 'Sumachgewächse (Anacardiaceae)',
    'Cashew, Pistazie', 'Immergrüner Baum mit Steinfrüchten.', 'Seit Jahrtausenden in Indien angebaut.',
    'Indien und Myanmar', 'Indien, Mexiko, Thailand', 'Braucht eine Trockenzeit zur Blüte.',
    'Veredelung auf Sämlinge.', 'Stickstoff und Kalium.', 'Schnitt nach der Ernte.',
    'Anthraknose, Fruchtfliegen', 'Von Hand, kurz vor der Reife.', 'Gekühlt bei 13 °C.',
    'Frischfrucht, Saft, Chutney', 'Reich an Provitamin A.', 'Zucker, Vitamin C',
    'Hell und warm halten.', 'Lehrbuch der tropischen Nutzpflanzen');

INSERT INTO Pflanzen VALUES (2, 'Kakao', 'Theobroma cacao', 'Malvengewächse (Malvaceae)',
    'Cupuaçu', 'Kleiner Baum, Blüten am Stamm.', 'Von den Maya als Getränk genutzt.',
    'Amazonasgebiet', 'Elfenbeinküste, Ghana, Indonesien', 'Schatten und hohe Luftfeuchte.',
    'Samen und Stecklinge.', 'Organischer Dünger.', 'Schattenbäume pflegen.',
    'Braunfäule, Hexenbesen', 'Reife Früchte mit dem Messer schneiden.', 'Trocken in Säcken.',
    'Schokolade, Kakaobutter', 'Fett- und energiereich.', 'Theobromin, Fett',
    'Braucht hohe Luftfeuchte.', 'Lehrbuch der tropischen Nutzpflanzen');

INSERT INTO Lexikon VALUES (1, 'Steinfrucht', 'Frucht mit harter innerer Schale um den Samen.');
INSERT INTO Lexikon VALUES (2, 'Kauliflorie', 'Blüten wachsen direkt am Stamm.');
INSERT INTO Lexikon VALUES (3, 'Anthraknose', 'Pilzkrankheit mit dunklen Flecken.');
