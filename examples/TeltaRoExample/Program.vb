Imports System.Data.EntityClient
Imports System.Data.SqlClient
Imports TeltaRo

' Runs TeltaRo's models against a SQL Server: lists the computers of MDT2010U1Entities (database MDT), the packages
' RetrievePackages maps for a MAC address, and the locations of GarraNor's MDT2010_ProdEntities (database MDT2010_Prod).
' Usage: TeltaRoExample.exe [SqlClient connection string | host,port] [MAC address]
Module Program

    Sub Main(args As String())
        ' Without arguments the example targets a local server given in host,port form.
        Dim server As String = If(args.Length > 0, args(0), "127.0.0.1,14335")
        Dim mac As String = If(args.Length > 1, args(1), "00:15:5D:00:00:01")
        ' An argument containing "=" is used as a full connection string; anything else is taken
        ' as a host and the sa login is added to it, so "db,1433" becomes Data Source=db,1433 with
        ' those credentials.
        Dim sql As New SqlConnectionStringBuilder(If(server.Contains("="), server, "Data Source=" & server & ";User ID=sa;Password=sa"))

        ' The same builder serves both databases, and only the catalog changes between the two
        ' contexts.
        sql.InitialCatalog = "MDT"
        Using mdt As New MDT2010U1Entities(EntityConnectionString("MDT2010U1Model", sql.ConnectionString))
            For Each computer In mdt.ComputerIdentities
                Console.WriteLine("Computer {0}: {1}, MAC {2}", computer.ID, computer.Description, computer.MacAddress)
            Next
            ' Each mapping that RetrievePackages returns for the MAC is printed with its ARPName
            ' and Packages.
            For Each packageMapping In mdt.RetrievePackages(mac)
                Console.WriteLine("Package for {0}: {1} -> {2}", mac, packageMapping.ARPName, packageMapping.Packages)
            Next
        End Using

        sql.InitialCatalog = "MDT2010_Prod"
        Using prod As New GarraNor.MDT2010_ProdEntities(EntityConnectionString("MDT2010_ProdModel", sql.ConnectionString))
            For Each location In prod.LocationIdentities
                Console.WriteLine("Location {0}: {1}, maintenance {2}", location.ID, location.Location, location.Maintenance)
            Next
        End Using
    End Sub

    Function EntityConnectionString(model As String, providerConnectionString As String) As String
        Dim builder As New EntityConnectionStringBuilder()
        builder.Metadata = String.Format("res://*/{0}.csdl|res://*/{0}.ssdl|res://*/{0}.msl", model)
        builder.Provider = "System.Data.SqlClient"
        builder.ProviderConnectionString = providerConnectionString
        Return builder.ToString()
    End Function

End Module
