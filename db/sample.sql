-- Sample bills for the start command and the tests: two invoices of customers with and without a
-- delivery address, a bill without a customer at a store without a pincode, and two credit notes.
INSERT INTO store VALUES
    (1, 'Northwind Fashions', '12 MG Road', 'Camp', 'Opp. Central Mall', 'Pune', '411001', '27551234567V', '27551234567C', 'AAACN1234F'),
    (2, 'Northwind Outlet', '5 Station Road', '', '', 'Nashik', '', '27559876543V', '27559876543C', 'AAACN5678K');

INSERT INTO customer VALUES
    ('C001', 'Sharma Garments', '14 Laxmi Road', 'Sadashiv Peth', '', 'Pune', '411030', '020-24471234',
     'Plot 7, MIDC', 'Bhosari', '', 'PUN', 'Pune', '411026', '', '27660011223V', 'ABCPS1234K'),
    ('C002', 'Patil Traders', '22 Main Bazaar', '', '', 'Satara', '415001', '02162-234567',
     '', '', '', '', '', '', '', '', '');

INSERT INTO bill_header VALUES
    (1, 'WS', 101, '2026-12-01', '11:30', 1, 'C001', 'PO-4471'),
    (1, 'WS', 102, '2026-12-01', '12:45', 1, 'C002', ''),
    (2, 'WS', 103, '2026-12-02', '10:05', 1, '0', ''),
    (1, 'CN', 1, '2026-12-05', '16:20', 2, 'C001', ''),
    (1, 'CN', 2, '2026-12-05', '17:10', 2, 'C002', '');

INSERT INTO bill_item VALUES
    (1, 'WS', 101, '2026-12-01', 1, '8901234500011', 'Cotton Shirt Slim Fit Blue', 'Blue', 3, 899.00, 2697.00, 269.70, 2427.30, 5.00, 115.59, 2427.30, 'U1001', 'U0901', 'SH-220', 'SH-120', ''),
    (1, 'WS', 101, '2026-12-01', 2, '8901234500028', 'Denim Jeans', 'Indigo', 2, 1499.00, 2998.00, 0, 2998.00, 12.00, 321.21, 2998.00, 'U1002', 'U0902', 'JN-310', 'JN-210', ''),
    (1, 'WS', 102, '2026-12-01', 1, '8901234500035', 'Kurta', 'White', 4, 650.00, 2600.00, 0, 2600.00, 5.00, 123.81, 2600.00, 'U1003', '', 'KT-105', '', ''),
    (2, 'WS', 103, '2026-12-02', 1, '8901234500042', 'Leather Belt', 'Brown', 2, 499.00, 998.00, 49.90, 948.10, 12.00, 101.58, 948.10, 'U1004', '', 'BL-044', '', ''),
    (1, 'CN', 1, '2026-12-05', 1, '8901234500011', 'Cotton Shirt Slim Fit Blue', 'Blue', 1, 899.00, 899.00, 89.90, 809.10, 5.00, 38.53, 809.10, 'U1001', 'U0901', 'SH-220', 'SH-120', 'WS101'),
    (1, 'CN', 2, '2026-12-05', 1, '8901234500035', 'Kurta', 'White', 1, 650.00, 650.00, 0, 650.00, 5.00, 30.95, 650.00, 'U1003', '', 'KT-105', '', 'WS102');
