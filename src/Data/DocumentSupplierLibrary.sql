-- Archive of DocumentSupplierLibrary: one table per typed DataTable of the datasets in this folder.
-- A history row keeps the Id of its document, so the history tables have no key of their own.
CREATE TABLE Settings (SettingsName TEXT PRIMARY KEY, SettingsValue TEXT);
INSERT INTO Settings VALUES ('VersionMajor', '1');
INSERT INTO Settings VALUES ('VersionMinor', '0');
INSERT INTO Settings VALUES ('VersionBuild', '0');
INSERT INTO Settings VALUES ('VersionRevision', '0');
CREATE TABLE DDT (Id INTEGER PRIMARY KEY AUTOINCREMENT, DocumentNumber TEXT, DocumentDate DATETIME, IdPeople INTEGER, PeopleName TEXT, Quantity REAL, Total REAL, IsTrashed BOOLEAN, Reference TEXT, IdInvoice INTEGER, IsClosed BOOLEAN);
CREATE TABLE DDT_Details (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdDocument INTEGER, IdProduct INTEGER, Code TEXT, Description TEXT, IVA INTEGER, Price REAL, Quantity REAL, Total REAL);
CREATE TABLE DDT_Feature (IdDocument INTEGER, IdFeature TEXT, FeatureValue TEXT, PRIMARY KEY (IdFeature, IdDocument));
CREATE TABLE DDT_History (Id INTEGER, DocumentNumber TEXT, DocumentDate DATETIME, IdPeople INTEGER, PeopleName TEXT, Quantity REAL, Total REAL, IsTrashed BOOLEAN, Reference TEXT, IdInvoice INTEGER, IsClosed BOOLEAN, HistoryUser TEXT, HistoryDate DATETIME, HistoryIdAction INTEGER, HistoryAction TEXT);
CREATE TABLE NC (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdInvoice INTEGER, DocumentNumber TEXT, DocumentDate DATETIME, IdPeople INTEGER, PeopleName TEXT, Quantity REAL, Total REAL, Tax REAL, IsTrashed BOOLEAN, Reference TEXT);
CREATE TABLE NC_Details (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdDocument INTEGER, IdProduct INTEGER, Code TEXT, Description TEXT, IVA INTEGER, Price REAL, Quantity REAL, Total REAL);
CREATE TABLE NC_Feature (IdDocument INTEGER, IdFeature TEXT, FeatureValue TEXT, PRIMARY KEY (IdFeature, IdDocument));
CREATE TABLE NC_History (Id INTEGER, IdInvoice INTEGER, DocumentNumber TEXT, DocumentDate DATETIME, IdPeople INTEGER, PeopleName TEXT, Quantity REAL, Total REAL, Tax REAL, IsTrashed BOOLEAN, Reference TEXT, HistoryUser TEXT, HistoryDate DATETIME, HistoryIdAction INTEGER, HistoryAction TEXT);
CREATE TABLE Invoice (Id INTEGER PRIMARY KEY AUTOINCREMENT, TotalPayment REAL, DocumentNumber TEXT, DocumentDate DATETIME, IdPeople INTEGER, PeopleName TEXT, Quantity REAL, Total REAL, Tax REAL, IsTrashed BOOLEAN, Reference TEXT);
CREATE TABLE Invoice_Details (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdDocument INTEGER, IdProduct INTEGER, Code TEXT, Description TEXT, IVA INTEGER, Price REAL, Quantity REAL, Total REAL);
CREATE TABLE Invoice_Feature (IdDocument INTEGER, IdFeature TEXT, FeatureValue TEXT, PRIMARY KEY (IdFeature, IdDocument));
CREATE TABLE Invoice_History (Id INTEGER, TotalPayment REAL, DocumentNumber TEXT, DocumentDate DATETIME, IdPeople INTEGER, PeopleName TEXT, Quantity REAL, Total REAL, Tax REAL, IsTrashed BOOLEAN, Reference TEXT, HistoryUser TEXT, HistoryDate DATETIME, HistoryIdAction INTEGER, HistoryAction TEXT);
