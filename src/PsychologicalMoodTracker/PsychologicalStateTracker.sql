-- Schema of PsychologicalStateTracker.mdb, as the typed DataSets describe its tables. The OleDb
-- stand-in runs it when it creates the database file.
CREATE TABLE tblNotes (
    fldDate TEXT,
    fldTime TEXT,
    fldThoughts TEXT,
    fldEmotions TEXT,
    fldPhysicalConsequences TEXT,
    fldScore INTEGER
);
CREATE TABLE tblComparison (
    fldDate TEXT,
    fldAverage TEXT,
    fldMorning8am TEXT,
    fldMorning11am TEXT,
    fldLunch2pm TEXT,
    fldAfternoon6pm TEXT,
    fldNight1159pm TEXT
);
