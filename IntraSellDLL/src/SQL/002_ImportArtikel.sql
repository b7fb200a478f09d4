-- The article each product of an outside system (delivery platform) was imported as
-- (IntraSell_Net_Base.ImportArtikel).
CREATE TABLE IF NOT EXISTS `grArtikel-Extern` (
  System VARCHAR(50) NOT NULL,
  ExterneId VARCHAR(255) NOT NULL,
  ArtNr INT NOT NULL,
  PRIMARY KEY (System, ExterneId)
);
