-- Sample store rows for the example, loaded after stubs/StoreDatabase.sql: store 1, customer 501,
-- and bill B101 of 2026-12-01 from terminal 1 with two products, its tax and payment rows.
INSERT INTO Setup VALUES ('DemoAgro');

INSERT INTO Store VALUES (1, 'Demo Agro Centre', '45 Cherry Road', 'Near Bus Stand', '', 'Salem', '636007',
    '9443000001', '0427-2400001', 'salem@demoagro.example', 'TIN33012345', 'DL-SLM-118');

INSERT INTO Customer VALUES (501, 'Selvam Farms', '3/12 Temple Street', 'Omalur', '', 'Salem', '636455',
    '9865000501', 'selvam@farms.example', 'TIN33099881', NULL);

INSERT INTO BillHeader VALUES (1, '2026-12-01', 'B', 101, 1, 501, 'Kannan',
    2150, 40, 30, 0, -0.2, 1952.38, 97.62, 2139.8);

INSERT INTO BillDetail VALUES
    (1, '2026-12-01', 'B', 101, 1, 'Hybrid Maize Seed 4kg', 'KSC', 'HM2611', '10/27', 1, 1350, 25, 0, 1350, 64.29, 1285.71),
    (1, '2026-12-01', 'B', 101, 2, 'Neem Cake 50kg', 'TNA', 'NC0912', '09/27', 2, 400, 0, 15, 800, 33.33, 666.67);

INSERT INTO BillTax VALUES (1, '2026-12-01', 'B', 101, 'VAT 5%', 'LST', 97.62);

INSERT INTO BillPayment VALUES
    (1, '2026-12-01', 'B', 101, 1, 'Cash', 1500),
    (1, '2026-12-01', 'B', 101, 1, 'Card', 639.8);

INSERT INTO OptionGroup VALUES (1, 'Bill');
INSERT INTO OptionParameter VALUES
    ('BillFormat', 1, 1, 'CalmeNo'),
    ('BillHeaderMessage1', 1, 1, 'Seeds, Fertilisers and Pesticides'),
    ('BillHeaderMessage2', 1, 1, ''),
    ('BillHeaderFooter1', 1, 1, 'Thank you, visit again'),
    ('BillHeaderFooter2', 1, 1, 'Check seeds and batch numbers '),
    ('BillHeaderFooter3', 1, 1, 'before you leave the counter'),
    ('Precision4Trans', 0, 1, '2'),
    ('Precision4Reports', 0, 1, '2');

INSERT INTO NumberSeries VALUES ('B', 1, 101);
