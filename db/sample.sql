-- One store, one supplier and one GRN (store 1, series PC, number 27 of 2016-05-12) to try the print on.

INSERT INTO Client (ClientName) VALUES ('Fennoren Stores');
INSERT INTO Store VALUES (1, 'INR', '12 Market Road', 'Gandhi Nagar', '', 5, 'Chennai', '600020', '044 2441 1234',
  'DL-2041', 'TIN-33021', 'CST-77120', 2);
-- Precision 2 (module Material), cancelled watermark on with its text (module Option).
INSERT INTO Options VALUES (1, 1, 1, '2'), (2, 2, 1, '1'), (2, 3, 1, 'Cancelled');
INSERT INTO Supplier VALUES ('S001', 'Green Valley Traders', 'INR', '4 Mill Street', 'Tiruppur', '', 'CST-1100',
  'TIN-2200', 'DL-3300', '0421 220 330', '98400 12345');
INSERT INTO GRNHeader (StoreCode, GRNSeries, GRNNumber, GRNDate, GRNTime, TransID, SupplierCode, InvoiceNumber,
  InvoiceDate, InvoiceAmount, NetAmount, GrossAmount, OtherDebits, OtherCredits, TotalItems, TotalQuantity, DueDate,
  PONumber, PODate, UserName, Remarks)
VALUES (1, 'PC', 27, '2016-05-12', '10:45:00', 1, 'S001', 'INV-881', '2016-05-10', 1020, 1000, 930, 50, 10, 3, 30,
  '2016-06-11', 'PO-15', '2016-05-02', 'admin', 'Delivered by road');
INSERT INTO GRNDetail VALUES
  (1, 'PC', 27, '2016-05-12', 1, 'P100', 'Rice 5kg', 'B1', 10, 0, 40, 40, 45, 400, 400, 20, 420, 'VAT 5%'),
  (1, 'PC', 27, '2016-05-12', 2, 'P200', 'Soap', 'B7', 10, 1, 20, 20, 25, 200, 200, 10, 210, 'VAT 5%'),
  (1, 'PC', 27, '2016-05-12', 3, 'P300', 'Oil 1l', 'B3', 10, 0, 33, 33, 40, 330, 330, 40, 370, 'VAT 12%');
INSERT INTO AdditionalCost VALUES (1, 'PC', 27, '2016-05-12', 'Freight', 25), (1, 'PC', 27, '2016-05-12', 'Loading', 5);
