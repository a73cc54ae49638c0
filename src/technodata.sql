-- Schema of the Tecno Inventory database file (SQLite), with the tables and columns of
-- technodataDataSet. pcinventory.ID holds a serial or tag text, and a repeated one must fail the
-- insert, so it is a text primary key.
CREATE TABLE pcfix (ID INTEGER PRIMARY KEY, pcid TEXT, fixdate DATETIME, fixissue TEXT, fixnotes TEXT);
CREATE TABLE pcinventory (ID TEXT PRIMARY KEY, pcname TEXT, pcdomain TEXT, pcsitename TEXT, pcrole TEXT,
  pcdescription TEXT, pcos TEXT, pcManufacturer TEXT, pcmake TEXT, pcserial TEXT, pcassettag TEXT,
  pcprocessor TEXT, pcpromake TEXT, pcmemory TEXT, pcharddrive TEXT, pcdisplay TEXT, pcbios TEXT,
  pcusername TEXT, pcmfgdate TEXT, pcwarranty TEXT, pcwarrexpire TEXT);
CREATE TABLE pcdrivers (ID INTEGER PRIMARY KEY, drmodel TEXT, drhardware TEXT, drlocation TEXT);
CREATE TABLE knowledge (knownum INTEGER PRIMARY KEY, knowdate TEXT, knowtype TEXT, knowtitle TEXT, knowdescription TEXT);
CREATE TABLE Perlist (ID INTEGER PRIMARY KEY, permanu TEXT, permodel TEXT, perclass TEXT, perlocation TEXT,
  perassigned TEXT, perserial TEXT);
CREATE TABLE vendors (venum INTEGER PRIMARY KEY, vename TEXT, vecontact TEXT, veaddress TEXT, vecity TEXT,
  vestate TEXT, vezip TEXT, vephone TEXT, vecell TEXT, vefax TEXT, vesite TEXT, vesiteuser TEXT,
  vesitepass TEXT, veproduct TEXT);
CREATE TABLE settings (setkey TEXT, setaudit TEXT);
INSERT INTO settings (setkey, setaudit) VALUES ('3trial5', 'FREE');
