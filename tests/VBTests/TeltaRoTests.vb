Imports TeltaRo

''' <summary>Class fixture: the SQL Server stand-in on port 14335 with fresh MDT, MDT2010_Prod and SCCM databases.</summary>
Public Class TeltaRoDatabases
    Inherits StartedApp

    Public Const Server As String = "Data Source=127.0.0.1,14335;User ID=sa;Password=sa;Initial Catalog="

    Public Sub New()
        MyBase.New("teltaro")
    End Sub

    ''' <summary>An EF connection string of a model embedded in TeltaRo, against one database of the stand-in.</summary>
    Public Shared Function Entities(ByVal model As String, ByVal database As String) As String
        Return String.Format("metadata=res://*/{0}.csdl|res://*/{0}.ssdl|res://*/{0}.msl;provider=System.Data.SqlClient;provider connection string=""{1}{2}""", model, Server, database)
    End Function

End Class

''' <summary>TeltaRo's models MDT2010U1Entities and MDT2010_ProdEntities against the SQL Server stand-in.</summary>
Public Class TeltaRoTests
    Implements IClassFixture(Of TeltaRoDatabases)

    Private ReadOnly MdtModel As String = TeltaRoDatabases.Entities("MDT2010U1Model", "MDT")
    Private ReadOnly ProdModel As String = TeltaRoDatabases.Entities("MDT2010_ProdModel", "MDT2010_Prod")

    Public Sub New(ByVal databases As TeltaRoDatabases)
    End Sub

    ' A computer and its settings inserted through the model come back from the ComputerSettings view by MAC address.
    <Fact>
    Public Sub QueriesComputerSettingsByMacAddress()
        Using mdt As New MDT2010U1Entities(MdtModel)
            Dim computer As New ComputerIdentity With {.Description = "PC 1", .MacAddress = "00:15:5D:00:00:11"}
            mdt.ComputerIdentities.AddObject(computer)
            mdt.SaveChanges()
            Dim settings = Setting.CreateSetting("C", computer.ID, "YES")
            settings.OSDComputerName = "PC1"
            mdt.Settings.AddObject(settings)
            mdt.SaveChanges()
        End Using
        Using mdt As New MDT2010U1Entities(MdtModel)
            Dim found = mdt.ComputerSettings.Where(Function(c) c.MacAddress = "00:15:5D:00:00:11").FirstOrDefault()
            Assert.Equal("PC1", found.OSDComputerName)
            Assert.Null(mdt.ComputerSettings.Where(Function(c) c.MacAddress = "00:15:5D:00:00:99").FirstOrDefault())
        End Using
    End Sub

    ' RetrievePackages returns the mappings of the programs the SCCM inventory lists for that MAC address only.
    <Fact>
    Public Sub RetrievePackagesMapsTheInventoriedPrograms()
        Dim sccm = TeltaRoDatabases.Server & "SCCM", mdtDatabase = TeltaRoDatabases.Server & "MDT"
        TeltaRoDatabases.Sql(sccm, "INSERT INTO dbo.v_GS_NETWORK_ADAPTER (ResourceID, MACAddress0) VALUES (@p0, @p1)", 7, "00:15:5D:00:00:21")
        TeltaRoDatabases.Sql(sccm, "INSERT INTO dbo.v_GS_ADD_REMOVE_PROGRAMS (ResourceID, ProdID0) VALUES (@p0, @p1)", 7, "{OFFICE}")
        TeltaRoDatabases.Sql(sccm, "INSERT INTO dbo.v_GS_ADD_REMOVE_PROGRAMS (ResourceID, ProdID0) VALUES (@p0, @p1)", 8, "{VIEWER}")
        TeltaRoDatabases.Sql(mdtDatabase, "INSERT INTO dbo.PackageMapping (ARPName, Packages) VALUES (@p0, @p1)", "{OFFICE}", "PKG00001:Install Office")
        TeltaRoDatabases.Sql(mdtDatabase, "INSERT INTO dbo.PackageMapping (ARPName, Packages) VALUES (@p0, @p1)", "{VIEWER}", "PKG00002:Install Viewer")
        Using mdt As New MDT2010U1Entities(MdtModel)
            Dim packages = mdt.RetrievePackages("00:15:5D:00:00:21").ToList()
            Assert.Equal("{OFFICE}", packages.Single().ARPName)
            Assert.Equal("PKG00001:Install Office", packages.Single().Packages)
            Assert.Empty(mdt.RetrievePackages("00:15:5D:00:00:99"))
        End Using
    End Sub

    ' A location's Maintenance changed through SaveChanges is read back by a new context.
    <Fact>
    Public Sub UpdatesLocationMaintenance()
        Dim id As Integer
        Using prod As New GarraNor.MDT2010_ProdEntities(ProdModel)
            Dim location As New GarraNor.LocationIdentity With {.Location = "Site 1", .Maintenance = "NO"}
            prod.LocationIdentities.AddObject(location)
            prod.SaveChanges()
            id = location.ID
        End Using
        Using prod As New GarraNor.MDT2010_ProdEntities(ProdModel)
            prod.LocationIdentities.Where(Function(l) l.ID = id).First().Maintenance = "YES"
            prod.SaveChanges()
        End Using
        Using prod As New GarraNor.MDT2010_ProdEntities(ProdModel)
            Assert.Equal("YES", prod.LocationIdentities.Where(Function(l) l.ID = id).First().Maintenance)
        End Using
    End Sub

End Class
