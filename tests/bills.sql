-- The tests' rows: store 901, with a brand, sends stock to store 902; store 903 has no brand and a bill to
-- no store (customer code 0). Rows of an earlier run go first.
DELETE FROM BillDetail WHERE StoreCode BETWEEN 901 AND 903;
DELETE FROM BillHeader WHERE StoreCode BETWEEN 901 AND 903;
DELETE FROM Store WHERE StoreCode BETWEEN 901 AND 903;
DELETE FROM Setup WHERE SetupId = 1;

INSERT INTO Store VALUES
    (901, 'Cafe Central', 'Bean There', '1 Church St', NULL, 'Near Park', 'Pune', '411001',
     'central@bean.example', '020-111', '020-112', 'TIN901', 'CST901', 2),
    (902, 'Cafe North', NULL, '9 Hill Rd', 'Block B', NULL, 'Nashik', '422001',
     NULL, '0253-222', NULL, 'TIN902', NULL, 2),
    (903, 'Corner Kiosk', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 3);

INSERT INTO Setup VALUES (1, 'For Local Franchisee');

INSERT INTO BillHeader VALUES
    (901, 'IS', 42, '2026-11-30', 902, 'Lorry MH-12', 123700.40, 0.40, 31, 123449.75, 250.00, 617.28),
    (903, 'TR', 5, '2026-12-01', 0, NULL, 100.00, 0, 3, 100.00, 0, 4.76);

INSERT INTO BillDetail VALUES
    (901, 'IS', 42, '2026-11-30', 1, 'A1', 'Espresso Beans', 900, 10, 'Kg', 'VAT 5%', 428.571, 857.146, 2.5, 8571.456),
    (901, 'IS', 42, '2026-11-30', 2, 'B2', 'Paper Cups', 2, 20, 'Nos', 'VAT 12.5%', 4.44, 1.6, 0, 32),
    (901, 'IS', 42, '2026-11-30', 3, 'C3', 'Milk Powder', 400, 1, 'Kg', 'VAT 5%', 19.05, 380.95, 0, 380.95),
    (903, 'TR', 5, '2026-12-01', 1, 'D4', 'Green Tea', 35, 3, 'Box', 'VAT 5%', 4.7619, 33.3333, 0, 100);
