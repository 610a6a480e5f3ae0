-- The MDT2010_Prod database (the GarraNor model MDT2010_ProdEntities): locations with their maintenance mode (YES/NO) and
-- the default gateways that identify them.
USE MDT2010_Prod
GO
CREATE TABLE dbo.LocationIdentity (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Location nvarchar(255) NULL,
    Maintenance nvarchar(255) NULL
)
GO
CREATE TABLE dbo.LocationIdentity_DefaultGateway (
    ID int NOT NULL,
    DefaultGateway nvarchar(255) NOT NULL,
    PRIMARY KEY (ID, DefaultGateway),
    CONSTRAINT FK_LocationIdentity FOREIGN KEY (ID) REFERENCES dbo.LocationIdentity (ID)
)
GO
