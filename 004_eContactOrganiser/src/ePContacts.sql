-- The contacts database ePContacts.ePDB: the table ePContacts and a few sample contacts.
-- The build makes the file from this text with the sqlite3 program.
CREATE TABLE [ePContacts] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [Group] TEXT, [Name] TEXT, [Designation] TEXT, [Company] TEXT,
  [City] TEXT, [State] TEXT, [Country] TEXT, [Zip] DOUBLE, [Address] TEXT,
  [Website] TEXT, [Email-1] TEXT, [Email-2] TEXT,
  [Phone-1] DOUBLE, [Fax] DOUBLE, [Mobile-1] DOUBLE, [Mobile-2] DOUBLE,
  [Note] TEXT, [Products] TEXT, [Brands] TEXT,
  [Photo] BLOB, [Visiting Card] BLOB,
  [Created] DATETIME, [Modified] DATETIME, [Database Owner] TEXT
);
INSERT INTO [ePContacts] ([Group], [Name], [Designation], [Company], [City], [State], [Country], [Zip], [Address], [Website], [Email-1], [Email-2], [Phone-1], [Fax], [Mobile-1], [Mobile-2], [Note], [Products], [Brands], [Created], [Modified], [Database Owner]) VALUES
  ('Vendor', 'Asha Mehta', 'Sales Manager', 'Sample Pumps Ltd', 'Ahmedabad', 'Gujarat', 'India', 380061, '12, Sample Estate', 'www.example.com', 'asha@example.com', '', 7926000001, 0, 9800000001, 0, 'Meets on Mondays', 'PUMPS', 'AQUAFLOW', '2024-01-15 00:00:00', NULL, 'eProjects'),
  ('Client', 'Ravi Shah', 'Purchase Officer', 'Example Traders', 'Surat', 'Gujarat', 'India', 395003, '4, Test Road', 'www.example.org', 'ravi@example.org', 'purchase@example.org', 2612000002, 2612000003, 9800000002, 9800000003, '', 'VALVES', 'FLOWSAFE', '2024-02-20 00:00:00', '2024-03-01 00:00:00', 'eProjects'),
  ('Vendor', 'Meera Iyer', 'Director', 'Demo Motors', 'Pune', 'Maharashtra', 'India', 411001, '7, Demo Park', 'www.example.net', 'meera@example.net', '', 2026000004, 0, 9800000004, 0, '', 'MOTORS', 'AQUAFLOW', '2024-03-10 00:00:00', NULL, 'eProjects');
