-- Sample data for the example: two stores with their options, invoice ISR01/101 of four lines from
-- store 9001 to store 9002, and a draft sales return SR01/7. Loading it again replaces them.
DELETE FROM StoreOption WHERE StoreCode IN (9001, 9002);
DELETE FROM ISBill WHERE SCode IN (9001, 9002);
DELETE FROM Store WHERE StoreCode IN (9001, 9002);

INSERT INTO Store (StoreCode, StoreBrandName, Address1, Address2, Address3, Pincode, CityName, LandLine, Fax, Email, TINNumber, CSTNumber, OutletOwnership) VALUES
    (9001, 'Mirevio Namakkal', '18 Salem Road', 'Near Bus Stand', 'Kosavampatti', '637001', 'Namakkal', '04286-220011', '04286-220012', 'namakkal@example.com', '33012345678', '1122334', 0),
    (9002, 'Mirevio Salem', '5 Omalur Main Road', NULL, 'Swarnapuri', '636004', 'Salem', '0427-2441100', NULL, NULL, '33087654321', '4433221', 0);

INSERT INTO StoreOption (StoreCode, OptionType, OptionId, OptionValue) VALUES
    (9001, 1, 118, '1'),
    (9001, 1, 119, 'Draft - not for dispatch'),
    (9002, 1, 118, '0');

INSERT INTO ISBill (SCode, BillDate, BSeries, BNumber, BillTime, CustomerCode, TransId, TransactionValidity, HAbatement, HCenvat, HEduCESS, HShEducess,
                    DiscountPercentage, DiscountAmount, TtlTNGSTAmount, TaxDescription, LRNumber, LRDate, TransportName, DocBy, AgentName, AreaName, BankName, OrderNumber, NotificationNumber) VALUES
    (9001, '2026-05-04', 'ISR01', 101, '11:45', 9002, 0, 0, 60, 8, 2, 1, 5, 117.50, 87.40, '4%', 'LR-5521', '2026-05-05', 'KPN Parcel Service', 'Direct', 'S. Murugan', 'Salem', 'State Bank, Salem', 'PO-88 / 02-05-2026', 'N-14'),
    (9001, '2026-05-06', 'SR01', 7, '16:10', 9002, 56, 1, 60, 8, 2, 1, 0, 0, 9.60, '4%', NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL);

INSERT INTO ISBillLine (SCode, BillDate, BSeries, BNumber, LineNumber, ChapterNumber, Commodity, Quantity, MRPValue, AccessableValue, CenVAT, EduCESS, ShEduCESS, Total) VALUES
    (9001, '2026-05-04', 'ISR01', 101, 1, '6109', 'T-Shirts', 24, 7200.00, 4320.00, 345.60, 6.91, 3.46, 355.97),
    (9001, '2026-05-04', 'ISR01', 101, 2, '6105', 'Shirts', 12, 9000.00, 5400.00, 432.00, 8.64, 4.32, 444.96),
    (9001, '2026-05-04', 'ISR01', 101, 3, NULL, 'Shirts, checked', 6, 4800.00, 2880.00, 230.40, 4.61, 2.30, 237.31),
    (9001, '2026-05-04', 'ISR01', 101, 4, '6203', 'Trousers', 5, 2500.00, 1500.00, 120.00, 2.40, 1.20, 123.60),
    (9001, '2026-05-06', 'SR01', 7, 1, '6109', 'T-Shirts', 2, 600.00, 360.00, 28.80, 0.58, 0.29, 29.67);
