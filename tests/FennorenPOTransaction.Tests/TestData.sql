-- The tests' orders, loaded by tests/run.sh after src/Shopaid.sql.
INSERT INTO client VALUES ('Fennoren Retail');

INSERT INTO store (store_code, brand_name, address1, address2, city_name, pincode, landline, tin_number, cst_number)
    VALUES (1, 'Brinelor Foods', '12 Mill Road', 'Harbour Side', 'Portvale', '560001', '080-2345678', 'TIN-S1', 'CST-S1');
INSERT INTO store (store_code, address1, city_name, mobile) VALUES (2, '4 Lake Street', 'Eastwick', '9876543210');
INSERT INTO store (store_code, brand_name) VALUES (3, 'Brinelor Express');

INSERT INTO supplier (warehouse_code, supplier_code, supplier_name, address1, city_name, pincode, landline,
        tin_number, lead_time_days, po_validity_days)
    VALUES ('W01', 'SUP-7', 'Greenfield Traders', '9 Depot Lane', 'Millbrook', '560099', '080-1112223', 'TIN-W01', 3, 30);

INSERT INTO store_option VALUES (1, 118, 1, '1'), (1, 119, 1, 'Approved'), (1, 118, 2, '1'),
    (1, 118, 3, '0'), (1, 119, 3, 'Approved');

INSERT INTO ipo_header (ipo_date, ipo_series, ipo_number, store_code, pending, warehouse_code, status_desc, remarks, valid)
    VALUES ('2026-12-01', 'IP', 42, 1, false, 'W01', 'Approved', 'Deliver before noon', true),
           ('2026-12-01', 'IP', 42, 1, true, 'W01', 'Pending', '', true),
           ('2026-12-01', 'IP', 43, 1, false, 'W01', 'Cancelled', '', false),
           ('2026-12-01', 'IP', 44, 2, false, 'W01', 'Approved', '', true),
           ('2026-12-01', 'IP', 45, 3, false, 'W01', 'Approved', '', true),
           ('2026-12-01', 'IP', 46, 9, false, 'W01', 'Approved', '', true),
           ('2026-12-01', 'IP', 47, 0, false, 'W01', 'Approved', '', true),
           ('2026-12-01', 'IP', 48, 1, false, '', 'Approved', '', true);

INSERT INTO ipo_line VALUES
    ('2026-12-01', 'IP', 42, 1, false, 1, '8901000000011', 'P100', 'Basmati Rice 5kg', 5, 'BAG', 12.50, 3.13, 'VAT 5%'),
    ('2026-12-01', 'IP', 42, 1, false, 2, '8901000000028', 'P200', 'Sunflower Oil 1L', 10, 'BTL', 2.50, 1.25, 'VAT 5%'),
    ('2026-12-01', 'IP', 42, 1, true, 1, '8901000000035', 'P300', 'Green Tea 100g', 3, 'BOX', 4.00, 0.60, 'VAT 5%');
