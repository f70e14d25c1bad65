CREATE TABLE Categories (
  RecID INTEGER PRIMARY KEY,
  CategoryID VARCHAR(15),
  CategoryLevel SMALLINT,
  CategoryName VARCHAR(50),
  ParentID VARCHAR(15)
);

CREATE TABLE Motors (
  RecID INTEGER PRIMARY KEY,
  CategoryID VARCHAR(15),
  CategoryLevel SMALLINT,
  CategoryName VARCHAR(50),
  ParentID VARCHAR(15)
);

CREATE TABLE SysSetup (
  RecID INTEGER PRIMARY KEY,
  TokenID TEXT,
  CategoriesVersion VARCHAR(50),
  MotorsVersion VARCHAR(50),
  LastPadCheck DATETIME,
  LasteBayDetailCheck DATETIME
);

INSERT INTO SysSetup (TokenID) VALUES (NULL);
