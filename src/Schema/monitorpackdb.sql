-- The Scan table of monitorpackdb.accdb that the control centre lists.
CREATE TABLE Scan (id INTEGER PRIMARY KEY, IpAddress TEXT, Name TEXT, NetBIOSName TEXT, MacAddress TEXT, UpTime TEXT, CpuName TEXT, CpuCore TEXT, CpuUsage TEXT, MemoryUsage TEXT);
