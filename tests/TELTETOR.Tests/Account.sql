-- One active account on a fresh database: buyer Smith, co-buyer Doe, a vehicle, four monthly
-- payments of 270.00 (250.00 principal, 20.00 interest) all due, and a 500.00 deferred down.
INSERT INTO tblCustomers (CustomerID, ContactFirstName, ContactLastName, PhoneNumber) VALUES (1, 'John', 'Smith', '5551234567');
INSERT INTO tblCustomers (CustomerID, ContactFirstName, ContactLastName) VALUES (2, 'Jane', 'Doe');
INSERT INTO tblVehicles (VehicleID, StockNumber, VinNumber, VehicleYear, Make, Model) VALUES (1, 'S100', '1FAFP40634F100001', '2004', 'Ford', 'Mustang');
INSERT INTO tblAccounts (AcctID, AcctNumber, DealID, VehicleID, CustomerID, CoCustomerID, AcctStatus, SalesDate, LoanFreq, LoanTerm, LoanIntRate, LoanAddOnRate, TDefeeredDown, TotalAmtFinanced, TotalFinanceCharge, PaymentAmount, TotalofPayments)
  VALUES (1, 'A1001', 0, 1, 1, 2, 1, '2009-01-15 00:00:00', 'Monthly', 4, 12, 0, 500, 1000, 80, 270, 1080);
INSERT INTO tblAcctAmort (AcctID, DueDate, PmtNo, PaymentAmount, Principle, Interest, TPrinciple, TInterest, PrincipleBalance) VALUES
  (1, '2009-02-15 00:00:00', 1, 270, 250, 20, 250, 20, 750),
  (1, '2009-03-15 00:00:00', 2, 270, 250, 20, 500, 40, 500),
  (1, '2009-04-15 00:00:00', 3, 270, 250, 20, 750, 60, 250),
  (1, '2009-05-15 00:00:00', 4, 270, 250, 20, 1000, 80, 0);
INSERT INTO tblDealDefferedDown (AcctID, DefInDays, DefDateDue, DefAmount, DefStatus, DealID) VALUES (1, 30, '2009-02-15 00:00:00', 500, 'Open', 0);
