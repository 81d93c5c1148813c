-- The part of the AdventureWorks database that the reports read, with a small sample of products.
-- db/setup.sh loads it into a new database AdventureWorks.

CREATE SCHEMA production;

CREATE TABLE production.productcategory (
    productcategoryid integer PRIMARY KEY,
    name varchar(50) NOT NULL
);

CREATE TABLE production.productsubcategory (
    productsubcategoryid integer PRIMARY KEY,
    productcategoryid integer NOT NULL REFERENCES production.productcategory,
    name varchar(50) NOT NULL
);

CREATE TABLE production.product (
    productid integer PRIMARY KEY,
    name varchar(50) NOT NULL,
    productsubcategoryid integer REFERENCES production.productsubcategory,
    listprice numeric(19, 4) NOT NULL
);

INSERT INTO production.productcategory (productcategoryid, name) VALUES
    (1, 'Bikes'),
    (2, 'Components'),
    (3, 'Clothing'),
    (4, 'Accessories');

INSERT INTO production.productsubcategory (productsubcategoryid, productcategoryid, name) VALUES
    (1, 1, 'Mountain Bikes'),
    (2, 1, 'Road Bikes'),
    (3, 1, 'Cargo Bikes'),
    (4, 2, 'Cranksets'),
    (5, 2, 'Chains'),
    (6, 2, 'Brakes'),
    (7, 3, 'Caps'),
    (8, 3, 'Jerseys'),
    (9, 4, 'Cleaners'),
    (10, 4, 'Bike Racks');

INSERT INTO production.product (productid, name, productsubcategoryid, listprice) VALUES
    (1, 'Mountain-100 Silver, 38', 1, 3399.99),
    (2, 'Road-150 Red, 62', 2, 3578.27),
    (3, 'Cargo-200 Black', 3, 1899.00),
    (4, 'Cargo-300 Blue', 3, 2299.50),
    (5, 'HL Crankset', 4, 404.99),
    (6, 'ML Crankset', 4, 256.49),
    (7, 'LL Crankset', 4, 175.49),
    (8, 'Touring Crankset', 4, 100.00),
    (9, 'Chain', 5, 20.24),
    (10, 'Front Brakes', 6, 106.50),
    (11, 'Rear Brakes', 6, 106.50),
    (12, 'AWC Logo Cap', 7, 8.99),
    (13, 'Long-Sleeve Logo Jersey, M', 8, 49.99),
    (14, 'Bike Wash - Dissolver', 9, 7.95),
    (15, 'Hitch Rack - 4-Bike', 10, 120.00),
    (16, 'Adjustable Race', NULL, 0.00);
