-- Setup window (issue 4): the kinds of paper invoice a department can choose (Afdeling.AnvendtPapirFaktura,
-- default 1), listed by formSetupAfdeling and named in the Setup window's department overview.
INSERT INTO System_Girokort (FIK_ID, Betegnelse) VALUES
    (1, N'Faktura'),
    (2, N'Girokort'),
    (3, N'FIK-kort')
GO
