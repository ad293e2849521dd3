-- Supplemental file migration (Database.MigrateSupplementalFiles): marks, with this run's
-- @batchID, the agency database rows whose files still sit on a local drive or share and were not
-- migrated before. The service then reads the marked Images, agencyInfo (logo) and agentInfo
-- (signPic) rows and adds a tblSupplementals row for each file.
-- The service sends this file as one batch after "USE [<database>];" and fills it in with
-- String.Format, so the file holds no GO line and no curly brace.
UPDATE dbo.Images SET batchID = @batchID
WHERE batchID IS NULL AND (img LIKE '_:\%' OR img LIKE '\\%');

UPDATE dbo.agencyInfo SET batchID = @batchID
WHERE batchID IS NULL AND logo IS NOT NULL AND logo <> '';

UPDATE dbo.agentInfo SET batchID = @batchID
WHERE batchID IS NULL AND signPic IS NOT NULL AND signPic <> '';
