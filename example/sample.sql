-- Sample rows for the example: a client, a store, a supplier, two departments and one order
-- (store 1, 2026-03-01, number 1001, series A, not pending) with three lines.
DELETE FROM POLine;
DELETE FROM POHeader;
DELETE FROM Product;
DELETE FROM Department;
DELETE FROM Supplier;
DELETE FROM Store;
DELETE FROM City;
DELETE FROM Setup;

INSERT INTO Setup (ClientName, DecimalPlaces) VALUES ('Fennoren Retail', 2);
INSERT INTO City (CityCode, CityName) VALUES (10, 'BANGALORE'), (20, 'Chennai');
INSERT INTO Store (StoreCode, StoreBrandName, Address1, Address2, Address3, CityCode, Pincode, LandLine, TINNumber, CSTNumber, DecimalPlaces)
  VALUES (1, 'Talro Tro', '12 MG Road', 'Ashok Nagar', 'Near Metro', 10, '560001', '080-2555000', 'TIN-29001', 'CST-77001', 2);
INSERT INTO Supplier (SupplierCode, SupplierName, SPAddress1, SPAddress2, SPAddress3, CityCode, SPPinCode, SPLandLine, TDTINNumber, TDCSTNumber, PDCreditTerms)
  VALUES ('S001', 'Kaveri & Sons', '4 Mount Road', 'Anna Salai', '', 20, '600002', '044-2811000', 'TIN-33002', 'CST-88002', '30 days');
INSERT INTO Department (DepartmentID, DepartmentName) VALUES (1, 'Apparel'), (2, 'Footwear');
INSERT INTO Product (ProductCode, EANCode, AlternateProductCodes, ProductName, ToonLabel, Gender, Size, Color, Season, Class, SubClass, DepartmentID) VALUES
  ('P100', '8901000000100', 'ST-100', 'Cotton Shirt', 'TT', 'Men', 'M', 'Blue', 'Summer', 'Shirts', 'Casual', 1),
  ('P200', '8901000000200', 'ST-200', 'Linen Trousers', 'TT', 'Men', '32', 'Beige', 'Summer', 'Trousers', 'Formal', 1),
  ('P300', '8901000000300', 'ST-300', 'Canvas Shoes', 'TT Kids', 'Kids', '5', 'Red', 'All', 'Shoes', 'Sneakers', 2);
INSERT INTO POHeader (StoreCode, POSeries, PONumber, PODate, IsPending, SupplierCode, TransactionValidity, TotalQty, BookedBy, TotalAmount, TotalVAT)
  VALUES (1, 'A', 1001, '2026-03-01', FALSE, 'S001', 0, 25, 'Ravi Kumar', 10000.50, 500.03);
INSERT INTO POLine (StoreCode, POSeries, PONumber, PODate, IsPending, LineNumber, ProductCode, StockOrdered, PurchasePrice, Vat, NetAmount) VALUES
  (1, 'A', 1001, '2026-03-01', FALSE, 1, 'P100', 10, 400.25, 200.01, 4002.50),
  (1, 'A', 1001, '2026-03-01', FALSE, 2, 'P200', 5, 600.00, 150.01, 3000.00),
  (1, 'A', 1001, '2026-03-01', FALSE, 3, 'P300', 10, 299.80, 150.01, 2998.00);
