-- One sample transfer-in, TI1 of 2026-08-01, sent by store 20 to store 10, with what CreatePrint reads
-- beside it. It replaces every row of the tables.
DELETE FROM TransferInDetail;
DELETE FROM TransferInHeader;
DELETE FROM Option4Store;
DELETE FROM OptionParameter;
DELETE FROM Tax;
DELETE FROM Setup;
DELETE FROM Store;

INSERT INTO Store VALUES
    (10, 'Central Warehouse', 'CW', '1 Dock Road', 'Harbour Area', 'Port City', '044-123456', 'TIN10', 'CIN10', 2),
    (20, 'Mall Outlet', NULL, '5 Mall Street', NULL, 'Town', '044-654321', 'TIN20', NULL, 2);
INSERT INTO Setup VALUES ('Acme Retail');
INSERT INTO OptionParameter VALUES (1, 7, 'TOutFooterMsg', 'Thank you for your business', true);
INSERT INTO Option4Store VALUES (1, 7, 20, 'Mall Outlet thanks you');
INSERT INTO Tax VALUES ('VAT 5', 5, 0);

INSERT INTO TransferInHeader VALUES (10, 20, 1, '2026-08-01', 0, 'INV-1001', 'asha', 'Two cartons, sealed');
INSERT INTO TransferInDetail VALUES
    (10, 20, 1, '2026-08-01', 1, 'P100', 'Shirts', 'Linen shirt', 'Blue', 'M', 4, 250, 1000, 'VAT 5', 50),
    (10, 20, 1, '2026-08-01', 2, 'P200', 'Trousers', 'Chino trousers', 'Khaki', '32', 2, 450, 900, 'VAT 5', 45),
    (10, 20, 1, '2026-08-01', 3, 'P300', 'Socks', 'Cotton socks', 'Black', 'Free', 6, 40.5, 243, 'VAT 5', 12.15);
