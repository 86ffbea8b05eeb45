-- First rows for an empty Soldavo database (load after schema.sql). Placeholder organisation.
-- Working date 2081.04.01 (BS); its DateSN is computed from the text by MoreJOBs.DateSN.
USE Soldavo;

INSERT INTO voucherno (voucherno, DayOpen, TheDate) VALUES (1, 1, '2081.04.01');
INSERT INTO daystart (daystart, TheDate, CloseBy, BrNo1) VALUES (1, '2081.04.01', NULL, 1);
INSERT INTO companyinfo (CName, CAdd, EngName, EngAdd, Estd, Regd, Phone, Email, FstDate, MaxDayPayBack, ConvCode, RegdAct, MsgCode, phploc)
  VALUES ('नमुना बचत तथा ऋण सहकारी संस्था लि.', 'नमुना नगरपालिका-१, नमुना जिल्ला', 'Example Savings and Credit Cooperative Ltd.',
  'Example Municipality-1, Example District', '2070.01.01', '000/070-71', '01-0000000', 'info@example.org', '2081.04.01',
  3654, 1, '२०७४', 0, 'http://127.0.0.1:8765/sms');
INSERT INTO branches (brcode, brname) VALUES (1, 'प्रधान कार्यालय'), (2, 'शाखा कार्यालय');

-- Administrator: every right on, StatCode 0 = "सक्रिय" (active), plain-text password (AEVal 0).
INSERT INTO userlist (IDNO, UserName, UserPword, UserPwHint, MembID, DepLevel, LonLevel, ShrLevel, RepLevel, SetLevel, OthLevel,
  AdmLevel, SpcLevel, BrCode, MadeAt, UCount, StatCode, AEVal, EntryBy)
  VALUES (1, 'admin', 'admin', 'admin', 0, '111111111111111', '111111111111111', '111111111111111', '111111111111111',
  '111111111111111', '111111111111111', '111111111111111', '111111111111111', 1, '2081.04.01', 0, 0, 0, 'admin');

-- Groups 1-9 expense (150.x), 10-18 income (160.x), 19-24 assets (80-140), 25-28 liabilities (10-70), as Frmsubledger checks.
INSERT INTO subledggroup (LedgCode, LedgTitle) VALUES (1, 'खर्च समूह १'), (2, 'खर्च समूह २'), (3, 'खर्च समूह ३'), (4, 'खर्च समूह ४'),
  (5, 'खर्च समूह ५'), (6, 'खर्च समूह ६'), (7, 'खर्च समूह ७'), (8, 'खर्च समूह ८'), (9, 'खर्च समूह ९'), (10, 'आम्दानी समूह १'),
  (11, 'आम्दानी समूह २'), (12, 'आम्दानी समूह ३'), (13, 'आम्दानी समूह ४'), (14, 'आम्दानी समूह ५'), (15, 'आम्दानी समूह ६'),
  (16, 'आम्दानी समूह ७'), (17, 'आम्दानी समूह ८'), (18, 'आम्दानी समूह ९'), (19, 'सम्पत्ति समूह १'), (20, 'सम्पत्ति समूह २'),
  (21, 'सम्पत्ति समूह ३'), (22, 'सम्पत्ति समूह ४'), (23, 'सम्पत्ति समूह ५'), (24, 'सम्पत्ति समूह ६'), (25, 'दायित्व समूह १'),
  (26, 'दायित्व समूह २'), (27, 'दायित्व समूह ३'), (28, 'दायित्व समूह ४');

-- LedgerNo = Frmsubledger's main-ledger index + 2 (2 expense, 3 income, 4 assets, 5 liabilities);
-- LedgNat = index in Frmsubledger's sub-type list for the code's whole part.
INSERT INTO subledgers (LedgerNo, TitleNo, TitleText, LedgName, DefIntPct, Defminbal, GrpCode, LedgNat) VALUES
  (5, 10.01, 'साधारण शेयर', 'Share capital', 0, 0, 25, 0),
  (5, 20.01, 'जगेडा कोष', 'Reserve fund', 0, 0, 26, 0),
  (5, 30.01, 'नियमित बचत', 'Regular saving', 6, 100, 27, 0),
  (5, 30.02, 'आवधिक बचत', 'Fixed deposit', 10, 0, 27, 1),
  (5, 50.01, 'मुल्तवी व्याज', 'Interest suspense', 0, 0, 28, 1),
  (5, 60.01, 'तलव भुक्तानी दिनुपर्ने', 'Salary payable', 0, 0, 28, 0),
  (5, 60.02, 'संचय कोष', 'Provident fund', 0, 0, 28, 1),
  (5, 60.03, 'सामाजिक सुरक्षा कर', 'Social security tax', 0, 0, 28, 2),
  (5, 60.04, 'पारिश्रमिक कर', 'Salary tax', 0, 0, 28, 4),
  (5, 60.05, 'नागरिक लगानी कोष', 'Citizen investment fund', 0, 0, 28, 7),
  (5, 60.06, 'कर्मचारी कल्याण कोष', 'Staff welfare fund', 0, 0, 28, 7),
  (5, 60.07, 'मु.अ. कर दिनुपर्ने', 'VAT payable', 0, 0, 28, 7),
  (5, 60.08, 'धरौटी', 'Security deposit', 0, 0, 28, 7),
  (5, 60.09, 'व्याज कर दिनुपर्ने', 'Tax on interest payable', 0, 0, 28, 5),
  (5, 70.01, 'विक्री मुलतवी', 'Sales pending', 0, 0, 28, 7),
  (5, 70.02, 'दुध विक्री मुलतवी', 'Milk sales pending', 0, 0, 28, 7),
  (4, 80, 'नगद', 'Cash in hand', 0, 0, 19, 0),
  (4, 110.01, 'व्यापार कर्जा', 'Business loan', 14, 0, 20, 4),
  (4, 110.02, 'कृषि कर्जा', 'Agriculture loan', 12, 0, 20, 6),
  (4, 120.01, 'पाउनुपर्ने व्याज', 'Interest receivable', 0, 0, 21, 0),
  (4, 120.02, 'सामान विक्री पाउनुपर्ने', 'Sales receivable', 0, 0, 21, 1),
  (4, 120.03, 'दुध विक्री पाउनुपर्ने', 'Milk sales receivable', 0, 0, 21, 1),
  (4, 130.01, 'स्टक', 'Stock', 0, 0, 22, 4),
  (2, 150.01, 'सामान खरिद खर्च', 'Cost of goods sold', 0, 0, 1, 0),
  (2, 150.02, 'विक्री छुट खर्च', 'Sales discount', 0, 0, 2, 1),
  (2, 150.03, 'व्याज छुट खर्च', 'Interest discount', 0, 0, 3, 2),
  (2, 150.04, 'व्याज खर्च', 'Interest expense', 0, 0, 4, 3),
  (2, 150.05, 'तलव खर्च', 'Salary expense', 0, 0, 5, 5),
  (2, 150.06, 'ग्रेड खर्च', 'Grade expense', 0, 0, 5, 5),
  (2, 150.07, 'भत्ता खर्च', 'Allowance expense', 0, 0, 5, 5),
  (2, 150.08, 'संचय कोष थप खर्च', 'Provident fund expense', 0, 0, 5, 5),
  (3, 160.01, 'सामान विक्री', 'Sales income', 0, 0, 10, 0),
  (3, 160.02, 'ऋणबाट व्याज', 'Loan interest income', 0, 0, 11, 2),
  (3, 160.03, 'हर्जाना प्राप्त', 'Penalty income', 0, 0, 12, 4),
  (3, 160.04, 'दुध विक्री', 'Milk sales income', 0, 0, 10, 0),
  (3, 160.05, 'खाता बन्द शुल्क', 'Account closing fee', 0, 0, 13, 4);

-- MainGrid settings cells (RowNo, ColNo, NarratText), copied into MainGrid.Cell(RowNo, ColNo) at start.
INSERT INTO autonarration (RowNo, ColNo, NarratText) VALUES
  (48, 1, 'कारोवार सफलतापूर्वक सेभ भयो ।'), (41, 2, 'http://127.0.0.1:8765/sms'),
  (50, 3, 'Example Savings and Credit Cooperative Ltd.'),
  (18, 5, 'पुरानो व्याज प्राप्त'), (19, 5, 'पुरानो व्याज आम्दानीमा'), (20, 5, 'ऋणको व्याज प्राप्त'), (22, 5, 'हर्जाना आम्दानी'), (23, 5, 'व्याज/हर्जाना छुट'),
  (3, 6, '1'), (4, 6, '1'), (5, 6, '1'), (6, 6, '1'), (8, 6, '25'), (11, 6, '1'),
  (17, 6, '80'), (18, 6, '120.01'), (19, 6, '50.01'), (20, 6, '160.02'), (21, 6, '150.04'), (22, 6, '160.03'), (23, 6, '150.03'),
  (24, 6, '60.09'), (25, 6, '160.05'),
  (29, 6, '150.05'), (30, 6, '60.01'), (31, 6, '60.06'), (32, 6, '60.03'), (43, 6, '150.06'), (44, 6, '150.07'), (45, 6, '60.02'),
  (47, 6, 'import'),
  (5, 4, '150.07'), (6, 4, '150.08'), (7, 4, '60.02'), (28, 4, '60.01'),
  (4, 8, 'जम्मा: '), (5, 8, 'औसत: '), (6, 8, 'संख्या: '), (12, 8, ' देखि '), (17, 8, '500'), (19, 8, '500'),
  (3, 10, '120.02'), (4, 10, '70.01'), (6, 10, '150.01'), (7, 10, '160.01'), (8, 10, '150.02'), (10, 10, '60.07'),
  (11, 10, '130.01'), (14, 10, '0'), (27, 10, '160.04'), (29, 10, '120.03'), (39, 10, '70.02'),
  (3, 11, 'तलव'), (3, 12, '150.05'), (4, 11, 'भत्ता'), (4, 12, '150.07'), (5, 11, 'ग्रेड'), (5, 12, '150.06'),
  (6, 12, '60.01'), (7, 11, 'संचय कोष कट्टी'), (7, 12, '60.02'), (8, 11, 'संचय कोष थप'), (8, 12, '150.08'),
  (10, 11, 'नागरिक लगानी थप'), (10, 12, '60.05'), (11, 11, 'नागरिक लगानी कट्टी'), (11, 12, '60.05'),
  (12, 11, 'कल्याण कोष थप'), (12, 12, '60.06'), (13, 11, 'कल्याण कोष कट्टी'), (13, 12, '60.06'),
  (14, 11, 'धरौटी थप'), (14, 12, '60.08'), (15, 11, 'धरौटी कट्टी'), (15, 12, '60.08'),
  (16, 11, 'पारिश्रमिक कर'), (16, 12, '60.04'), (17, 11, 'सामाजिक सुरक्षा कट्टी'), (17, 12, '60.03');
