CREATE TABLE dbo.DrperProvince (
    ProvinceName nvarchar(50),
    Expr1 int
)
GO
CREATE TABLE dbo.DrperTown (
    tPhAd4 nvarchar(50),
    Expr1 int
)
GO
