-- Master database (ALNC_Database): states and counties of the map, and the crop list.
BEGIN TRANSACTION;
CREATE TABLE ltblStateCnty (
  STATE TEXT,
  COUNTY TEXT,
  FIPS TEXT
);
INSERT INTO ltblStateCnty (STATE, COUNTY, FIPS) VALUES
  ('North Plains', 'Alder', '91001'),
  ('North Plains', 'Birch', '91003'),
  ('North Plains', 'Cedar', '91005'),
  ('North Plains', 'Dunmore', '91007'),
  ('Red River', 'Elk Valley', '92001'),
  ('Red River', 'Fairview', '92003');
CREATE TABLE tblCROP (
  CPNM TEXT PRIMARY KEY,
  CROPNAME TEXT
);
INSERT INTO tblCROP (CPNM, CROPNAME) VALUES
  ('CORN', 'Corn'),
  ('SOYB', 'Soybean'),
  ('WWHT', 'Winter Wheat'),
  ('GRSG', 'Grain Sorghum');
COMMIT;
