-- Sample data for the example: two stores and one transfer of a few lines between them.
INSERT INTO Setup (ClientName) VALUES ('Fennoren Retail Ltd');

INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, LandLine, CityName, Pincode, TINNumber, CSTNumber, AmountPrecision, QtyPrecision)
VALUES (1, 'Anna Nagar Store', 'Fennoren Watches', '12, 2nd Avenue', 'Anna Nagar', '044-26161234', 'Chennai', '600040', '33010203040', 'CST/1029', 2, 0),
       (2, 'T Nagar Store', '', '45, Usman Road', 'T Nagar', '044-24341234', 'Chennai', '600017', '33050607080', 'CST/2044', 2, 0);

INSERT INTO StoreOption (OptionGroup, OptionNumber, StoreCode, OptionValue) VALUES (1, 20, 1, '5');

INSERT INTO Product (ProductCode, Company, Commodity, ProductName, BarCode, MRP)
VALUES (101, 'Titan', 'Watches', 'Titan Edge Slim', '8901234500011', 12995.00),
       (102, 'Titan', 'Watches', 'Titan Neo Classic', '8901234500028', 4495.00),
       (103, 'Fastrack', 'Watches', 'Fastrack Reflex', '8901234500035', 2995.00),
       (201, 'Titan', 'Wall Clocks', 'Titan Wall Clock Round', '8901234500042', 1995.00);

INSERT INTO TransferOut (FromStoreCode, Series, TransferNumber, ToStoreCode, TransferDate, FYear, Remarks)
VALUES (1, 'TO', 125, 2, '2026-12-01', '2026-27', 'Festival stock');

INSERT INTO TransferOutLine (FromStoreCode, Series, TransferNumber, LineNumber, ProductCode, Quantity, Price, Amount)
VALUES (1, 'TO', 125, 1, 101, 2, 10500.00, 21000.00),
       (1, 'TO', 125, 2, 102, 3, 3600.00, 10800.00),
       (1, 'TO', 125, 3, 103, 5, 2400.00, 12000.00),
       (1, 'TO', 125, 4, 201, 4, 1500.00, 6000.00);
