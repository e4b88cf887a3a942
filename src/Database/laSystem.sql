-- Table of laSystem.sdf as laSystemDataSet declares it, and its first-use row (trial not started, no key).
CREATE TABLE [SysID] (
    [c_keyid] NVARCHAR(4) NOT NULL PRIMARY KEY,
    [c_pmak01] NVARCHAR(1),
    [c_pmak02] NVARCHAR(8),
    [c_pmak03] NVARCHAR(20),
    [c_pmak04] NVARCHAR(20),
    [c_pmak05] NVARCHAR(1)
);
INSERT INTO [SysID] ([c_keyid], [c_pmak01], [c_pmak02], [c_pmak03], [c_pmak04], [c_pmak05]) VALUES ('LA01', '3', '', 'NOACTIVATIONKEY', '001', '3');
