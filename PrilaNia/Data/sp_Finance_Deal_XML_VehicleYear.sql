-- Procedure sp_Finance_Deal_XML_VehicleYear 'begin', 'end': the deals sold (Completed) from the begin date
-- through the end date, each with its vehicle, ordered by VehicleYear.
SELECT tblDealMain.*, tblVehicles.*, tblCustomers.ContactFirstName, tblCustomers.ContactLastName
FROM tblDealMain INNER JOIN tblVehicles ON tblDealMain.VehID = tblVehicles.VehicleID
  LEFT JOIN tblCustomers ON tblDealMain.CustomerID = tblCustomers.CustomerID
WHERE tblDealMain.DealStatus = 'Completed'
  AND tblDealMain.SalesDate >= @BeginDate AND tblDealMain.SalesDate < datetime(@EndDate, '+1 day')
ORDER BY tblVehicles.VehicleYear;
