-- PrinoRa database schema (SQL Server): every table and column the program's SQL uses.
CREATE TABLE stores (t_storeID int PRIMARY KEY, t_store nvarchar(100) NOT NULL DEFAULT '', t_passcode nvarchar(50), t_location nvarchar(100) NOT NULL DEFAULT '', t_show bit NOT NULL DEFAULT 1);
CREATE TABLE storesLinked (t_storeID int NOT NULL, t_storeIDLinked int NOT NULL);
CREATE TABLE storeHours (t_storeID int NOT NULL, t_day int NOT NULL, t_pickupFromHour int NOT NULL DEFAULT 0, t_pickupFromMinute int NOT NULL DEFAULT 0, t_pickupToHour int NOT NULL DEFAULT 0, t_pickupToMinute int NOT NULL DEFAULT 0, t_deliveryFromHour int NOT NULL DEFAULT 0, t_deliveryFromMinute int NOT NULL DEFAULT 0, t_deliveryToHour int NOT NULL DEFAULT 0, t_deliveryToMinute int NOT NULL DEFAULT 0);
CREATE TABLE users (t_userID int IDENTITY(1,1) PRIMARY KEY, t_name nvarchar(100) NOT NULL DEFAULT '', t_storeID int, t_push bit NOT NULL DEFAULT 0, t_show bit NOT NULL DEFAULT 1);
-- t_delivery: 0 = pick up, otherwise delivery.
CREATE TABLE orders (t_orderID int IDENTITY(1,1) PRIMARY KEY, t_storeID int NOT NULL, t_customerID int, t_date datetime NOT NULL, t_discount float NOT NULL DEFAULT 0, t_delivery int NOT NULL DEFAULT 0, t_deliveryFee float NOT NULL DEFAULT 0, t_total float NOT NULL DEFAULT 0, t_show bit NOT NULL DEFAULT 1);
-- t_card: 'ACCT' = Cash, 'LOYA' = Loyalty, anything else = Credit Card.
CREATE TABLE orderPayment (t_orderID int NOT NULL, t_card nvarchar(10) NOT NULL DEFAULT '');
CREATE TABLE categories (t_categoryID int IDENTITY(1,1) PRIMARY KEY, t_category nvarchar(100) NOT NULL DEFAULT '');
CREATE TABLE products (t_productID int IDENTITY(1,1) PRIMARY KEY, t_storeID int NOT NULL, t_categoryID int NOT NULL, t_product nvarchar(200) NOT NULL DEFAULT '', t_desc nvarchar(max) NOT NULL DEFAULT '', t_priceEx float NOT NULL DEFAULT 0, t_price float NOT NULL DEFAULT 0, t_competition float NOT NULL DEFAULT 0, t_show int NOT NULL DEFAULT 1, t_veg int NOT NULL DEFAULT 0, t_chilli int NOT NULL DEFAULT 0);
CREATE TABLE productTypes (ID int IDENTITY(1,1) PRIMARY KEY, t_productID int NOT NULL, t_type nvarchar(100) NOT NULL DEFAULT '', t_typeDesc nvarchar(max) NOT NULL DEFAULT '', t_min int NOT NULL DEFAULT 0, t_max int NOT NULL DEFAULT 0);
CREATE TABLE productTypeDetails (ID int IDENTITY(1,1) PRIMARY KEY, t_productTypeID int NOT NULL, t_name nvarchar(200) NOT NULL DEFAULT '', t_subName nvarchar(200) NOT NULL DEFAULT '', t_price float NOT NULL DEFAULT 0, t_show bit NOT NULL DEFAULT 1);
-- Pictures hold the base64 text of the image as bytes.
CREATE TABLE productPicturesSmall (t_productID int NOT NULL, t_image varbinary(max), t_date datetime);
CREATE TABLE productPicturesBig (t_productID int NOT NULL, t_image varbinary(max), t_date datetime);
CREATE TABLE inviteStores (t_storeID int NOT NULL, t_basic nvarchar(255) NOT NULL DEFAULT '', t_secret nvarchar(255) NOT NULL DEFAULT '', t_message nvarchar(max) NOT NULL DEFAULT '', t_iOS nvarchar(255) NOT NULL DEFAULT '', t_android nvarchar(255) NOT NULL DEFAULT '', t_store nvarchar(100) NOT NULL DEFAULT '', t_notificationImage nvarchar(255));
CREATE TABLE invites (ID int IDENTITY(1,1) PRIMARY KEY, t_storeID int NOT NULL, t_mobile nvarchar(20) NOT NULL DEFAULT '', t_date datetime NOT NULL);
-- t_couponType: 1 = percentage, 2 = fixed amount, 3 = free delivery.
CREATE TABLE coupons (ID int IDENTITY(1,1) PRIMARY KEY, t_coupon nvarchar(50) NOT NULL DEFAULT '', t_storeID int NOT NULL, t_from datetime NOT NULL, t_until datetime NOT NULL, t_date datetime NOT NULL, t_couponType int NOT NULL DEFAULT 0, t_couponValue float NOT NULL DEFAULT 0, t_minValue float NOT NULL DEFAULT 0);
CREATE TABLE brivovia (t_name nvarchar(100) NOT NULL DEFAULT '', t_mobile nvarchar(20) NOT NULL DEFAULT '');
