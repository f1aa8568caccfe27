-- The tests' bills, loaded after db/schema.sql.
INSERT INTO client_setup VALUES ('Evri');

INSERT INTO store VALUES (1, 'Evri Fashions', '12 Main St', '', 'Camp', 'Pune', '411001',
    '020-5550100', '020-5550101', 'pune@evri.example', 'TIN27001', 'CST27001');

INSERT INTO customer VALUES (501, 'Asha Rao', '4 Lake Rd', 'Flat 2', 'Near Park', 'Mumbai', '400001',
    'CST-C-501', 'TIN-C-501', '9 Dock St', 'Gate 3', 'Bandra', 'MUM', 'Mumbai', '400050');

-- A bill with a customer: gross 1300, line discounts 100, bill discount 150, VAT 65.50.
INSERT INTO bill_header VALUES ('2026-12-01', 'A', 1001, 1, 501, 1215.50, 150, 3, 65.50, 0);
INSERT INTO bill_line VALUES
    ('2026-12-01', 'A', 1001, 1, 1, '8901000000011', 'ALT-SHIRT-0000011', 'Cotton Shirt', 2, 500, 1000, 50),
    ('2026-12-01', 'A', 1001, 1, 2, '8901000000028', 'ALT-TR-28', 'Trousers', 1, 300, 300, 50);
INSERT INTO bill_tax VALUES
    ('2026-12-01', 'A', 1001, 1, 'VAT 12.5%', 268, 33.50),
    ('2026-12-01', 'A', 1001, 1, 'VAT 4%', 800, 32);
INSERT INTO bill_payment VALUES
    ('2026-12-01', 'A', 1001, 1, 1, 'Cash'),
    ('2026-12-01', 'A', 1001, 1, 2, 'Card');

-- A bill with no customer and four tax rows, of which only the first three print.
INSERT INTO bill_header VALUES ('2026-12-01', 'A', 1002, 1, 0, 105, 0, 1, 5, 0);
INSERT INTO bill_line VALUES ('2026-12-01', 'A', 1002, 1, 1, '8901000000035', 'ALT-CAP', 'Cap', 1, 100, 100, 0);
INSERT INTO bill_tax VALUES
    ('2026-12-01', 'A', 1002, 1, 'CST 2%', 10, 0.20),
    ('2026-12-01', 'A', 1002, 1, 'VAT 12.5%', 20, 2.50),
    ('2026-12-01', 'A', 1002, 1, 'VAT 4%', 30, 1.20),
    ('2026-12-01', 'A', 1002, 1, 'VAT 5%', 40, 2);
INSERT INTO bill_payment VALUES ('2026-12-01', 'A', 1002, 1, 1, 'Cash');

-- A bill with a header and no lines.
INSERT INTO bill_header VALUES ('2026-12-01', 'A', 1003, 1, 0, 0, 0, 0, 0, 0);
