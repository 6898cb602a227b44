-- Conf.mdb: the configuration the program reads at start (frmMain Form1_Load) and saves from the
-- configuration page (picConfSave_Click). Made into <StartupPath>\Conf.mdb by the OleDb stand-in
-- (stubs/OleDb) the first time it is opened. Lingua is the language of the screens, Stampa the
-- language of the print; both hold one of the names SharedFunctions.GetLanguageTable and
-- frmMain.GetLanguageCode know (Italiano, English, Svenska, Deutsch, Espanol, Slovensky, Polski,
-- Russian, Français). Utente only orders the rows; the first row is used.

CREATE TABLE [Configurazione] (
  Utente TEXT,
  Lingua TEXT NOT NULL,
  Stampa TEXT NOT NULL
);

INSERT INTO [Configurazione] (Utente, Lingua, Stampa) VALUES ('admin', 'English', 'English');
