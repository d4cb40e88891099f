CREATE TABLE dbo.Rider_Stacker_Sales_Tool_Translation (
    ID int NOT NULL PRIMARY KEY,
    Page nvarchar(255) NULL,
    PageID int NULL,
    EN nvarchar(4000) NULL,
    FR nvarchar(4000) NULL,
    IT nvarchar(4000) NULL,
    DE nvarchar(4000) NULL,
    ES nvarchar(4000) NULL
);
