-- The MDT database's prestaging procedures that Service1.asmx calls; run after the MDT database's own script
-- (src/TeltaRo/Schema/MDT.sql). A configuration is a computer of the MDT database (ComputerIdentity: ID, Description and
-- the identifiers it is known by); its computer settings (Settings, Type C) say whether it may install (OSInstall).
USE MDT
GO
CREATE PROCEDURE dbo.sp_GetConfigurations
AS
SELECT ID, Description AS DESCRIPTION FROM dbo.ComputerIdentity ORDER BY ID
GO
-- The configurations a computer matches by any of its identifiers (an empty one matches nothing).
CREATE PROCEDURE dbo.sp_CheckPrestagedStatus @SerialNumber nvarchar(255), @AssetTag nvarchar(255), @MacAddress nvarchar(255), @UUID nvarchar(255)
AS
SELECT ci.ID, s.OSInstall AS OsInstall, ci.Description
FROM dbo.ComputerIdentity ci LEFT JOIN dbo.Settings s ON s.Type = 'C' AND s.ID = ci.ID
WHERE (ci.SerialNumber = @SerialNumber AND @SerialNumber <> '') OR (ci.AssetTag = @AssetTag AND @AssetTag <> '')
   OR (ci.MacAddress = @MacAddress AND @MacAddress <> '') OR (ci.UUID = @UUID AND @UUID <> '')
GO
-- Gives configuration @IDENT the computer's MAC address and UUID (an empty one leaves the old); answers what it updated.
CREATE PROCEDURE dbo.sp_UpdateConfigurationWithMACUUID @MACAddress nvarchar(255), @UUID nvarchar(255), @IDENT int
AS
UPDATE dbo.ComputerIdentity
SET MacAddress = CASE WHEN @MACAddress = '' THEN MacAddress ELSE @MACAddress END,
    UUID = CASE WHEN @UUID = '' THEN UUID ELSE @UUID END
WHERE ID = @IDENT
SELECT CASE WHEN @@ROWCOUNT = 0 THEN 'NO SUCH CONFIGURATION'
            WHEN @MACAddress <> '' AND @UUID <> '' THEN 'MAC AND UUID UPDATED'
            WHEN @MACAddress <> '' THEN 'MAC UPDATED'
            WHEN @UUID <> '' THEN 'UUID UPDATED'
            ELSE 'NOTHING UPDATED' END AS UPDATED
GO
