-- Schema of DDVehImg.vdb3, the vehicle pictures, for SQLite (through the VistaDB stand-in).

CREATE TABLE tblVehImages (
  VehImgID INTEGER PRIMARY KEY AUTOINCREMENT,
  VehID INTEGER,
  VehImgName TEXT COLLATE NOCASE,
  VehImgDesc TEXT COLLATE NOCASE,
  VehImage BLOB
);
