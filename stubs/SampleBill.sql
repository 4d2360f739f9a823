-- Sample shop data for the start: one store, one customer, a customer bill (SA 42) with three
-- lines and the sale's text feedback and address lines, and a walk-in bill (SA 43).
INSERT INTO store VALUES (1, 'Fennoren Fashions', '12 Brigade Road', 'Ashok Nagar', 'Near Rex Theatre',
    'Bangalore', '560025', 'India', '080-25581234', 'DL-KA-2291', '29AABCF1234K1Z5');

INSERT INTO customer VALUES ('C001', 'Asha Rao', '45 Park Street', '2nd Cross', 'Indiranagar',
    'Bangalore', '560038', '98450-11111', 'Mysore', '570001', '98450-22222', '29AAGPR5678L1Z2');

INSERT INTO billheader VALUES (1, '2026-12-01', 'SA', 42, 'C001', 50.00, 20.00, 118.09, 0.50, 2550.50, 4,
    2550.00, 'Ravi Kumar', 'REF-7', '', 'Vikram Rao|98860-33333|98450-11111|Asha Rao|45 Park Street|Indiranagar|Bangalore 560038',
    '8 Temple Road', 'Lakshmipuram', 'Mysore 570004');
INSERT INTO billline VALUES
    (1, '2026-12-01', 'SA', 42, 1, 'P1001', 'Cotton Shirt', 2, 50.00, 500.00, 950.00, 5.00),
    (1, '2026-12-01', 'SA', 42, 2, 'P2002', 'Denim Jeans', 1, 0.00, 1200.00, 1200.00, 12.00),
    (1, '2026-12-01', 'SA', 42, 3, 'P3003', 'Leather Belt', 1, 20.00, 350.00, 330.00, 12.00);

INSERT INTO billheader (storecode, billdate, billseries, billnumber, totalvat, billamount, totalquantity, mrpvalue, salesmanname, manualbillnumber)
    VALUES (1, '2026-12-01', 'SA', 43, 14.14, 297.00, 3, 297.00, 'Ravi Kumar', 'M-118');
INSERT INTO billline VALUES (1, '2026-12-01', 'SA', 43, 1, 'P4004', 'Cotton Socks', 3, 0.00, 99.00, 297.00, 5.00);
