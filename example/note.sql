-- An example input: store 1 and goods-received note GR/7 of 2026-12-01 from supplier S1.
INSERT INTO ClientSetup VALUES ('Fennoren Retail');
INSERT INTO City VALUES (1, 'Pune'), (2, 'Nashik');
INSERT INTO Store VALUES (1, '12 MG Road', 'Camp', 1, '411001', '020-2550', '27AB');
INSERT INTO StoreOption VALUES (1, 'InvoicePrintHeaderMessage1', 'Goods Received Note'), (1, 'MarginComputation', '1');
INSERT INTO Supplier VALUES ('S1', 'Deccan Foods', 'Plot 4', 'MIDC', NULL, 2, '422010', '98220', '0253-271', '27XY');
INSERT INTO TransactionHeader VALUES (1, '2026-12-01', 'GR', 7, 3, 'S1', '107', '2026-12-01', 'PO-9', '2026-11-28', 'INV-3', '2026-11-30', 12);
INSERT INTO TransactionDetail VALUES
    (1, '2026-12-01', 'GR', 7, 1, 'Basmati 5kg', '890100', 10, 140, 125, 5, 62.5, 0, 0, 0, 1250, 12, 8),
    (1, '2026-12-01', 'GR', 7, 2, 'Salt 1kg', '890200', 1, 12, 10, 5, 0.5, 0, 0, 1, 10.5, 14, 9),
    (1, '2026-12-01', 'GR', 7, 3, 'Matches', '890300', 1, 0.5, 0.25, 0, 0, 0, 0, 0, 0.25, 50, 33);
