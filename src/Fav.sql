CREATE TABLE Fav (
    ID VARCHAR(50),
    NameStr VARCHAR(255),
    CreatedDate DATETIME,
    DType INTEGER
);
