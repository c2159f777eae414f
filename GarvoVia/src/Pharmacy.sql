-- The schema of Pharmacy.mdb for the OleDb stand-in (stubs/OleDb), which makes Pharmacy.mdb,
-- an SQLite file, from this script when it is missing. Columns follow PharmacyDataSet's order,
-- since "insert into T values (?,...)" depends on it.

CREATE TABLE DamageStock (AdjustmentId INTEGER PRIMARY KEY, AdjustmentDate TEXT, Description TEXT, EnteredBy TEXT);
CREATE TABLE DamageStockItem (ItemAdjustmentId INTEGER, ItemNo INTEGER, MedicineName TEXT, DamageQty INTEGER, Reason TEXT);
CREATE TABLE ItemTypes (ItemTypesId INTEGER PRIMARY KEY, Name TEXT, Notes TEXT);
CREATE TABLE UserAccount (UserName TEXT PRIMARY KEY, FirstName TEXT, LastName TEXT, Designation TEXT, Gender TEXT, Email TEXT, Password TEXT);
CREATE TABLE PurchaseItem (ItemPurchaseNo INTEGER, ItemNo INTEGER, MedicineName TEXT, Qty INTEGER, Price REAL, ItemAmount REAL);
CREATE TABLE TaxGroup (TaxId INTEGER PRIMARY KEY, TaxName TEXT, TaxRate REAL, Description TEXT);
CREATE TABLE CustomerTypes (CustomerTypes TEXT, AdditionalNotes TEXT);
CREATE TABLE Vendor (VendorNo INTEGER PRIMARY KEY, VendorName TEXT, Address TEXT, City TEXT, State TEXT, Zip TEXT, Country TEXT, PhoneNo TEXT);
CREATE TABLE Customer (CustomerNo INTEGER PRIMARY KEY, CustomerTypes TEXT, CustomerName TEXT, Address TEXT, City TEXT, State TEXT, Zip TEXT, Country TEXT, PhoneNo TEXT);
CREATE TABLE SalesReturn (SalesReturnNo INTEGER PRIMARY KEY, ReturnDate TEXT, SalesNo INTEGER, SalesDate TEXT, CustomerNo INTEGER, CustomerName TEXT, Address TEXT, SoldBy TEXT, AmountReturn REAL, Tax REAL, AdditionalTax REAL, TotalAmountReturn REAL, Notes TEXT);
CREATE TABLE StoreInfo (StoreName TEXT, Address TEXT, Address2 TEXT, City TEXT, State TEXT, Zip TEXT, Country TEXT, PhoneNo TEXT, TinNo TEXT, DrugLicense TEXT, Tax TEXT, TaxRate REAL, AdditionalTax TEXT, AdditionalTaxRate REAL, Email TEXT);
CREATE TABLE Purchase (PurchaseNo INTEGER PRIMARY KEY, PurchaseDate TEXT, Vendor INTEGER, VendorName TEXT, Address TEXT, Amount REAL, Tax REAL, AdditionalTax REAL, Discount REAL, TotalAmount REAL);
CREATE TABLE PurchaseReturn (PurchaseReturnNo INTEGER PRIMARY KEY, ReturnDate TEXT, PurchaseNo INTEGER, PurchaseDate TEXT, VendorNo INTEGER, VendorName TEXT, Address TEXT, AmountReturn REAL, Tax REAL, AdditionalTax REAL, TotalAmountReturn REAL, Notes TEXT);
CREATE TABLE PurchaseOrder (OrderNo INTEGER PRIMARY KEY, Date TEXT, VendorNo INTEGER, VendorName TEXT, Address TEXT, Description TEXT);
CREATE TABLE PurchaseOrderItem (ItemOrderNo INTEGER, ItemNo INTEGER, ItemName TEXT, Qty INTEGER);
CREATE TABLE Manufacturer (ManufacturerId INTEGER PRIMARY KEY, ManufacturerName TEXT, ManufacturerCity TEXT);
CREATE TABLE Items (ItemNo INTEGER PRIMARY KEY, ItemTypes TEXT, ManufactruerName TEXT, MedicineName TEXT, BatchNo TEXT, CostPrice REAL, SellPrice REAL, QtyAvailable INTEGER, StockValue REAL, AdditionalNotes TEXT, ExpiryDate TEXT);
CREATE TABLE SalesItem (ItemSalesNo INTEGER, ItemNo INTEGER, ManufacturerName TEXT, MedicineName TEXT, Qty INTEGER, Price REAL, ItemAmount REAL);
CREATE TABLE SalesReturnItem (ItemReturnNo INTEGER, ItemNo INTEGER, ManufacturerName TEXT, MedicineName TEXT, Qty INTEGER, Price REAL, Amount REAL);
CREATE TABLE VendorTypes (VendorTypes TEXT, Description TEXT);
CREATE TABLE PurchaseReturnItem (PurchaseReturnItemNo INTEGER, ItemNo INTEGER, MedicineName TEXT, Qty INTEGER, Price REAL, ItemAmount REAL);
CREATE TABLE Sales (SalesNo INTEGER PRIMARY KEY, SalesDate TEXT, CustomerTypes TEXT, Customer INTEGER, CustomerName TEXT, Address TEXT, SoldBy TEXT, Amount REAL, Tax REAL, AdditionalTax REAL, Discount REAL, TotalAmount REAL);

-- Read by frmValidate by position: 0 the activation id, 2 the customer reference, 3 the
-- activation key, 4 the validation status, 5 the activation date. It ships empty.
CREATE TABLE Validation (ActivationId INTEGER, CustomerName TEXT, CustomerRef TEXT, ActivationKey TEXT, ValidationStatus TEXT, ActivationDate TEXT);

-- The login that ships (the README names it), and the store's details, which Store Info changes.
INSERT INTO UserAccount VALUES ('admin', 'Store', 'Manager', 'Administrator', 'Male', 'admin@example.com', 'admin');
INSERT INTO StoreInfo VALUES ('My Pharmacy', '1 Main Street', '', 'Springfield', 'State', '10001', 'Country', '555-0100', 'TIN-0001', 'DL-0001', 'VAT', 5, 'Surcharge', 1, 'store@example.com');
