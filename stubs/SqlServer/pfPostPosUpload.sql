-- Stand-in for the back office's stored procedure pfPostPosUpload (Exec pfPostPosUpload): moves
-- the POS documents uploaded into AcCSMPOSUpload that are not posted yet into the sales table
-- AcCsm, and marks them posted (IsSync = 'Y').
INSERT INTO AcCsm (DocumentNo, DocumentDate, CardID, Terminal, Counter, Cashier, Amount, NetAmount)
    SELECT DocumentNo, DocumentDate, CardID, Terminal, Counter, Cashier, Amount, NetAmount FROM AcCSMPOSUpload
    WHERE IFNULL(IsSync, 'N') <> 'Y' AND DocumentNo NOT IN (SELECT DocumentNo FROM AcCsm);
UPDATE AcCSMPOSUpload SET IsSync = 'Y' WHERE DocumentNo IN (SELECT DocumentNo FROM AcCsm);
