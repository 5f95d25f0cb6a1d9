-- The sample rows that WebForm1's fixed keys print: transfer TI2 of 2017-04-12 at store 3 from store 6.
INSERT INTO Setup (ClientName) VALUES ('Lorvifen');

INSERT INTO Stores (StoreCode, StoreName, StoreBrandName, Address1, Address2, Address3, CityName, Pincode, LandLine, TINNumber, CSTNumber, Precision, CommissionPercentage, TimeDiff) VALUES
    (3, 'Lorvifen Park Street', 'Lorvifen Fashions', '12 Park Street', 'Second Floor', '', 'Kolkata', '700016', '033-22290011', '19610000001', '19610000002', 2, 10, '+330'),
    (6, 'Lorvifen Central Warehouse', '', 'Plot 7, Industrial Estate', '', 'Sector 5', 'Howrah', '711101', '033-26610022', '19610000006', '', 2, 0, '+330');

INSERT INTO Options (ModuleId, OptionNo, ParamKey, StoreCode, OptionValue) VALUES
    (1, 27, 'Terms', 0, 'Goods once sold will not be taken back.'),
    (NULL, NULL, 'TimeDiff', 0, '+330');

INSERT INTO TransferIn (StoreCode, TransactionDate, TransactionSeries, TransactionNumber, FromStoreCode, IndentNumber, IndentDate) VALUES
    (3, '2017-04-12', 'TI', 2, 6, 'IND-45', '2017-04-10');

INSERT INTO TransferInItems (StoreCode, TransactionDate, TransactionSeries, TransactionNumber, LineNo, AlternateProductCodes, MRP, SizeDetails, Quantity) VALUES
    (3, '2017-04-12', 'TI', 2, 1, 'KRT-1001 - BLUE', 500.00, 'S-1 M-1 L-1', 3),
    (3, '2017-04-12', 'TI', 2, 2, 'KRT-1002 - RED', 1250.00, 'M-2', 2),
    (3, '2017-04-12', 'TI', 2, 3, 'DUP-2001 - WHITE', 799.00, 'FREE-1', 1);
