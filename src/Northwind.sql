CREATE TABLE Categories (CategoryID integer PRIMARY KEY, CategoryName nvarchar(15));
CREATE TABLE Products (ProductID integer PRIMARY KEY, ProductName nvarchar(40),
  CategoryID integer NOT NULL REFERENCES Categories (CategoryID));
INSERT INTO Categories VALUES (1, 'Beverages'), (2, 'Condiments');
INSERT INTO Products VALUES (1, 'Chai', 1), (2, 'Chang', 1), (3, 'Aniseed Syrup', 2);
