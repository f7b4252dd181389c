-- Sample data that the handheld receives from the office system (a stand-in for that system's
-- export). Loaded into iPocket.sdf after ../../src/iPocket.sql.
INSERT INTO params (id, idPocketPC, TrackNumber, LocationTravel, DateBegin, DateEnd, TimeBegin, TimeEnd, SalesMan,
    FileName_QuantityOfPruducts, FileName_Invoices, FileName_Receipts, idΕγκρισης)
VALUES (1, 'PDA07', 'ΝΗΒ-4521', 'Θεσσαλονίκη', '2026-12-14', '2026-12-14', '07:00', '17:00', '001',
    'Quantities.txt', 'Invoices.txt', 'Receipts.txt', '1');

-- ElegxosPlafon: 0 no check, 1 warning, 2 cash only over the limit. Aggreament is the payment code:
-- 1 cash, 99 credit.
INSERT INTO Cust (Code, Name, Addr, Town, Tel, TaxNo, TaxOffice, Ypoloipo, ElegxosPlafon, Plafon, Aggreament,
    Dromologio, KatFPA, ArTajinom, LastEdit, Profess) VALUES
('C001', 'Παπαδόπουλος Γεώργιος', 'Εγνατίας 12', 'Θεσσαλονίκη', '2310111222', '012345678', 'Α΄ Θεσσαλονίκης', 150, 0, 0, '1', 1, 1, 1, '2026-12-01 00:00:00', 'Παντοπωλείο'),
('C002', 'Κωνσταντίνου & ΣΙΑ Ο.Ε.', 'Τσιμισκή 40', 'Θεσσαλονίκη', '2310333444', '098765432', 'Δ΄ Θεσσαλονίκης', 800, 1, 1000, '99', 1, 1, 2, '2026-12-01 00:00:00', 'Καφετέρια'),
('C003', 'Μίνι Μάρκετ Δημητρίου', 'Κύπρου 5', 'Καλαμαριά', '2310555666', '111222333', 'Καλαμαριάς', 450, 2, 500, '99', 1, 1, 3, '2026-12-01 00:00:00', 'Μίνι μάρκετ'),
('C004', 'Ταβέρνα Ο''Μήτσος', 'Παραλία 1', 'Περαία', '2392012345', '444555666', 'Ε΄ Θεσσαλονίκης', 0, 0, 0, '1', 2, 1, 4, '2026-12-01 00:00:00', 'Εστιατόριο');

INSERT INTO CustAddrs (id, CustCode, Name, Addr, Town, TaxCode, TaxOffice, Profes) VALUES
(1, 'C001', 'Κατάστημα Κέντρο', 'Βενιζέλου 3', 'Θεσσαλονίκη', '012345678', 'Α΄ Θεσσαλονίκης', 'Παντοπωλείο'),
(2, 'C001', 'Αποθήκη', 'Λαγκαδά 150', 'Σταυρούπολη', '012345678', 'Α΄ Θεσσαλονίκης', 'Παντοπωλείο'),
(3, 'C003', 'Υποκατάστημα', 'Πόντου 20', 'Καλαμαριά', '111222333', 'Καλαμαριάς', 'Μίνι μάρκετ');

-- Prosimo: the document's sign on the customer's balance; ProsimoItems: on the stock (1 lowers it).
INSERT INTO Parast (Code, [Desc], Number, Prosimo, ProsimoItems) VALUES
('TDA', 'Τιμολόγιο - Δελτίο Αποστολής', '100', 1, 1),
('APL', 'Απόδειξη Λιανικής Πώλησης', '200', 1, 1),
('PIS', 'Πιστωτικό Τιμολόγιο', '10', -1, -1),
('AKY', 'Ακυρωτικό', '0', -1, -1);

-- CustCode '0' rows are the van's stock; rows with a customer's code are that customer's price list.
INSERT INTO Prod (Code, [Desc], MM, Price, Vat, Category, Ypoloipo, ArTajinomisis, CustCode, Πωλήσεις, Επιστροφές, Επιστραφέντα) VALUES
('5201', 'Νερό 1,5 λίτρο', 'ΤΕΜ', 0.5, 13, 'Νερά', 100, 1, '0', 0, 0, 0),
('5202', 'Χυμός πορτοκάλι 1 λίτρο', 'ΤΕΜ', 1.2, 13, 'Χυμοί', 50, 2, '0', 0, 0, 0),
('6101', 'Μπύρα 330ml', 'ΤΕΜ', 0.9, 23, 'Μπύρες', 200, 3, '0', 0, 0, 0),
('6102', 'Αναψυκτικό κόλα 330ml', 'ΤΕΜ', 0.7, 23, 'Αναψυκτικά', 120, 4, '0', 0, 0, 0),
('7001', 'Πατατάκια 90g', 'ΤΕΜ', 1.1, 23, 'Σνακ', 0, 5, '0', 0, 0, 0),
('5201', 'Νερό 1,5 λίτρο', 'ΤΕΜ', 0.45, 13, 'Νερά', 0, 1, 'C001', 0, 0, 0),
('6101', 'Μπύρα 330ml', 'ΤΕΜ', 0.8, 23, 'Μπύρες', 0, 3, 'C001', 0, 0, 0),
('6102', 'Αναψυκτικό κόλα 330ml', 'ΤΕΜ', 0.65, 23, 'Αναψυκτικά', 0, 4, 'C003', 0, 0, 0);
