-- Procedure sp_InsertVehImage: adds one picture of a vehicle; its result is the new VehImgID.
INSERT INTO tblVehImages (VehID, VehImgName, VehImgDesc, VehImage) VALUES (@VehID, @VehImgName, @VehImgDesc, @VehImage);
SELECT last_insert_rowid();
