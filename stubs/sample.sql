-- Sample data: a branded store that sends stock to a store without a brand, and a bill of each.
INSERT INTO Store (StoreCode, StoreName, StoreBrandName, Address1, Address2, Address3, CityName, Pincode,
                   Email, LandLine, Fax, TINNumber, CSTNumber, Precision)
VALUES (1, 'Fennoren Cafe MG Road', 'Fennoren Cafe', '12 MG Road', 'Ground Floor', NULL, 'Bengaluru', '560001',
        'mgroad@cafe.example', '080-2555 0101', NULL, '29AAB1234C', 'CST-77', 2),
       (2, 'Lakeside Coffee House', NULL, '5 Lake View', NULL, NULL, 'Mysuru', '570001',
        NULL, '0821-244 0202', NULL, '29LKC5678D', NULL, 2);

INSERT INTO Setup (SetupId, Information) VALUES (1, 'For Local Franchisee');

INSERT INTO BillHeader (StoreCode, BillSeries, BillNumber, BillDate, CustomerCode, Transport, GrossAmount, ROD,
                        TotalQuantity, BillAmount, DiscountAmount, TotalVAT)
VALUES (1, 'IS', 42, '2026-12-01', 2, 'Road, KA-01-AB-1234', 1234.40, 0.40, 23, 1234.00, 10.00, 61.72),
       (2, 'IS', 7, '2026-12-02', 0, 'Hand delivery', 220.00, 0.00, 4, 220.00, 0.00, 11.00);

INSERT INTO BillDetail (StoreCode, BillSeries, BillNumber, BillDate, LineNumber, ProductCode, ProductName, MRP,
                        Quantity, UnitDescription, Tax, TaxAmount, Price, PDiscountPer, GrossAmount)
VALUES (1, 'IS', 42, '2026-12-01', 1, 'C101', 'Arabica Beans 1kg', 650, 1, 'Pack', 'VAT 5%', 28.57, 600, 0, 600.00),
       (1, 'IS', 42, '2026-12-01', 2, 'C205', 'Filter Coffee Powder 250g', 120, 2, 'Pack', 'VAT 5%', 10.95, 115, 0, 230.00),
       (1, 'IS', 42, '2026-12-01', 3, 'S300', 'Sugar Sachets', 20.5, 20, 'Box', 'VAT 14.5%', 22.20, 20.225, 1.25, 404.40),
       (2, 'IS', 7, '2026-12-02', 1, 'T010', 'Masala Tea 500g', 60, 4, 'Pack', 'VAT 5%', 10.48, 55, 0, 220.00);
