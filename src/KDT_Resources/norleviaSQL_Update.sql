-- Norlevia update script, run by General.ExecuteSQLScript ("Update") in one transaction,
-- batch by batch (a line GO between batches). It leaves the data as it is and switches the
-- triggers back on.
EXEC dbo._spNorleviaDB_EnableAllTriggers;
GO
