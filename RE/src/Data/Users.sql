-- Users.mdb: the users of the program and what each may do. Made into <StartupPath>\Users.mdb by
-- the OleDb stand-in (stubs/OleDb) the first time it is opened. Utente is the user named in
-- Conf.mdb (Configurazione.Utente); PermCanSeePrice (1 = yes, 0 = no) is GlobalVars.PermCanSeePrice,
-- which enables the price buttons.

CREATE TABLE [Users] (
  Utente TEXT COLLATE NOCASE,
  PermCanSeePrice INTEGER
);

INSERT INTO [Users] (Utente, PermCanSeePrice) VALUES ('admin', 1);
