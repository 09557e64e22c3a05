-- The database behind datafileDataSet. The build makes datafile.sdf beside the program from this
-- file when there is none.
CREATE TABLE tblCustomerInfo (clmGUID uniqueidentifier NOT NULL PRIMARY KEY, clmCustomerName nvarchar(125), clmCustomerLocaion nvarchar(125), clmCustomerStreet nvarchar(100), clmCustomerCity nvarchar(100), clmCustomerState nvarchar(25), clmCustomerZip nvarchar(10), clmCustomerPhone1 nvarchar(25), clmCustomerPhone2 nvarchar(25), clmCustomerNotes nvarchar(2500), clmCustomerActive bit, clmCustomerEmail nvarchar(100));
CREATE TABLE tblProducts (clmGUID uniqueidentifier NOT NULL PRIMARY KEY, clmProductID nvarchar(15), clmProductDescription nvarchar(100), clmProductCost nvarchar(15), clmProductPage nvarchar(5), clmTaxable bit);
CREATE TABLE tblOrders (clmGUID uniqueidentifier NOT NULL PRIMARY KEY, clmOwnerPK uniqueidentifier, clmCampaign nvarchar(5), clmYear nvarchar(10), clmCreated datetime);
CREATE TABLE tblOrderData (clmGUID uniqueidentifier NOT NULL PRIMARY KEY, clmOrderIDGPK uniqueidentifier, clmProductID nvarchar(15), clmProductDescription nvarchar(100), clmProductCost nvarchar(15), clmProductPage nvarchar(5), clmTaxable bit, clmQuantity nvarchar(10), clmTotal nvarchar(15));
CREATE TABLE tblOrderNotes (clmGUID uniqueidentifier NOT NULL PRIMARY KEY, clmOrderPK uniqueidentifier, clmNote nvarchar(255));
CREATE TABLE tblOrderTotal (clmGUID uniqueidentifier NOT NULL PRIMARY KEY, clmOrderPK uniqueidentifier, clmSubTotal nvarchar(15), clmTax nvarchar(15), clmOrderProcessingFee nvarchar(15), clmTotal nvarchar(15));
CREATE TABLE tblPrintQue (clmGUID uniqueidentifier NOT NULL PRIMARY KEY, clmOrderPK uniqueidentifier, clmDescription nvarchar(150), clmDateAndTime datetime, clmName nvarchar(125), clmLocation nvarchar(150), clmCampaign nvarchar(100));
