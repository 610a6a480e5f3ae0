Imports System.Collections.Specialized
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

''' <summary>PreStagedComputers (scripts/start.sh prestaged: the SQL Server stand-in with MDT and SCCM, the site on 8084).</summary>
Public Class PreStagedApp
    Inherits StartedApp

    ''' <summary>
    ''' Both connection strings point at the same server and differ only in catalog.
    ''' </summary>
    Public Const Mdt As String = "Data Source=127.0.0.1,14334;Initial Catalog=MDT;User ID=sa;Password=PreStaged1"
    Public Const Sccm As String = "Data Source=127.0.0.1,14334;Initial Catalog=SCCM;User ID=sa;Password=PreStaged1"

    Public Sub New()
        MyBase.New("prestaged")
    End Sub

    ''' <summary>HTTP POST of a web method of Service1.asmx with form fields (name, value, ...); its XML answer.</summary>
    Public Shared Function Post(ByVal method As String, ByVal ParamArray fields() As String) As XElement
        ' Fields come in pairs: a name at an even index followed by its value.
        Dim form As New NameValueCollection()
        For i = 0 To fields.Length - 1 Step 2
            form.Add(fields(i), fields(i + 1))
        Next
        Using client As New WebClient()
            ' UploadValues posts the form URL-encoded; the answer is decoded as UTF-8 and parsed
            ' as one XML element.
            Return XElement.Parse(Encoding.UTF8.GetString(client.UploadValues("http://127.0.0.1:8084/Service1.asmx/" & method, form)))
        End Using
    End Function
End Class

Public Class PreStagedComputersTests
    Implements IClassFixture(Of PreStagedApp)

    ''' <summary>
    ''' The fixture is taken only so the app is started before these tests run, and it is not
    ''' stored.
    ''' </summary>
    Public Sub New(ByVal app As PreStagedApp)
    End Sub

    Private Shared Function Value(ByVal answer As XElement, ByVal name As String) As String
        ' First throws when no element has that name, so a missing field fails the test.
        Return answer.Descendants(name).First().Value
    End Function

    ' Two computers imported into the SCCM site (MACs in 12- and 17-character forms), then associated.
    <Fact>
    Public Sub ImportsAndAssociatesComputers()
        ' A 12-character MAC without separators is returned in upper-case colon form.
        Dim source = PreStagedApp.Post("CreateResourceRecord", "MACAddress", "00155d0000a1", "UUID", "4C4C4544003010398030B4C04F4A0001", "ComputerName", "OLDPC")
        Assert.Equal("00:15:5D:00:00:A1", Value(source, "MAC"))
        Dim sourceID = CInt(Value(source, "ResourceID"))
        ' The stored value in the SCCM view must match the normalized MAC as well.
        Assert.Equal("00:15:5D:00:00:A1", PreStagedApp.Sql(PreStagedApp.Sccm, "SELECT MACAddresses FROM v_R_System WHERE ResourceID = @p0", sourceID))
        ' A 17-character MAC with dashes is normalized the same way, and an empty UUID is
        ' accepted.
        Dim target = PreStagedApp.Post("CreateResourceRecord", "MACAddress", "00-15-5D-00-00-A2", "UUID", "", "ComputerName", "NEWPC")
        Assert.Equal("00:15:5D:00:00:A2", Value(target, "MAC"))
        Dim targetID = CInt(Value(target, "ResourceID"))
        Assert.NotEqual(sourceID, targetID)

        ' The association is made by computer names. The SCCM view must then link the source's
        ' ResourceID to the target's as its restore client.
        Assert.Equal("SUCCESS", Value(PreStagedApp.Post("CreateAssociation", "strSourceComputerName", "OLDPC", "strDestinationComputer", "NEWPC"), "ASSRESULT"))
        Assert.Equal(targetID, PreStagedApp.Sql(PreStagedApp.Sccm, "SELECT RestoreClientResourceID FROM v_StateMigration WHERE SourceClientResourceID = @p0", sourceID))
        ' An unknown computer has no ResourceID: no association, the answer names the values used.
        Assert.Contains("Values Used (strSourceComputerResourceID=" & sourceID & " AND strDestinationComputerResourceID=)",
                        Value(PreStagedApp.Post("CreateAssociation", "strSourceComputerName", "OLDPC", "strDestinationComputer", "NOSUCHPC"), "ASSRESULT"))

        ' A MAC and UUID of the wrong length are stored blank, as the answer says.
        Dim bad = PreStagedApp.Post("CreateResourceRecord", "MACAddress", "00155D", "UUID", "1234", "ComputerName", "BADPC")
        ' "00155D" is neither 12 nor 17 characters long, so the answer reports MAC EMPTY.
        Assert.Equal("MAC EMPTY", Value(bad, "MAC"))
        Dim badID = CInt(Value(bad, "ResourceID"))
        ' Both the MAC and the UUID of this record are stored as empty strings rather than the
        ' given values.
        Assert.Equal("", PreStagedApp.Sql(PreStagedApp.Sccm, "SELECT MACAddresses FROM v_R_System WHERE ResourceID = @p0", badID))
        Assert.Equal("", PreStagedApp.Sql(PreStagedApp.Sccm, "SELECT SMBIOSGUID FROM v_R_System WHERE ResourceID = @p0", badID))
    End Sub

    ' Task-sequence collections from the SCCM views; an imported computer (a member of SMS00001) finds the
    ' task-sequence adverts of its collections by its MAC.
    <Fact>
    Public Sub ListsTaskSequenceCollectionsAndAComputersAdverts()
        ' Before any task-sequence advert exists, the method reports NO_COLLECTIONS_FOUND.
        Assert.Equal("NO_COLLECTIONS_FOUND", Value(PreStagedApp.Post("JarmaDarakowikj"), "TSCOLLECTIONID"))

        ' A task-sequence package plus an advert of it to SMS00001 makes that collection appear in
        ' the list.
        PreStagedApp.Sql(PreStagedApp.Sccm, "INSERT INTO v_TaskSequencePackage (PackageID, Name, Description, Category, TS_Type) VALUES (@p0, @p1, @p2, @p3, @p4)", "PS100001", "Windows 7", "Deploys Windows 7", "OS", 2)
        PreStagedApp.Sql(PreStagedApp.Sccm, "INSERT INTO v_Advertisement (AdvertisementID, AdvertisementName, PackageID, CollectionID) VALUES (@p0, @p1, @p2, @p3)", "PS120001", "Windows 7 to all", "PS100001", "SMS00001")
        Dim collections = PreStagedApp.Post("JarmaDarakowikj")
        Assert.Equal("SMS00001", Value(collections, "TSCOLLECTIONID"))
        ' The collection name comes from the SCCM data already present and is not inserted by this
        ' test.
        Assert.Equal("All Systems", Value(collections, "TSCOLLECTIONNAME"))

        Dim id = Value(PreStagedApp.Post("CreateResourceRecord", "MACAddress", "00155D0000B1", "UUID", "", "ComputerName", "PC-B1"), "ResourceID")
        ' The computer was imported without separators but is looked up in colon form, so both
        ' forms must resolve to the same record.
        Dim info = PreStagedApp.Post("GetComputerInformation", "MACAddress", "00:15:5D:00:00:B1", "UUID", "")
        Assert.Equal(id, Value(info, "RESOURCEID"))
        Assert.Equal("1", Value(info, "NUMRESOURCES"))
        Assert.Equal("Windows 7 to all", Value(info, "ADVERTISEMENTNAME"))
        Assert.Equal("Windows 7", Value(info, "TSNAME"))
        Assert.Equal("1", Value(info, "NUMTSS"))

        ' A task sequence with no description or category.
        PreStagedApp.Sql(PreStagedApp.Sccm, "UPDATE v_TaskSequencePackage SET Description = NULL, Category = NULL WHERE PackageID = @p0", "PS100001")
        ' With Description and Category set to NULL the task sequence is still found, and its
        ' description comes back empty.
        info = PreStagedApp.Post("GetComputerInformation", "MACAddress", "00:15:5D:00:00:B1", "UUID", "")
        Assert.Equal("Windows 7", Value(info, "TSNAME"))
        Assert.Equal("", Value(info, "TSDESCRIPTION"))
    End Sub

    ' A configuration of the MDT database is listed; a MAC is not staged until the configuration gets it.
    <Fact>
    Public Sub PrestagesAConfiguration()
        ' A configuration is a ComputerIdentity row plus a Settings row keyed by its ID.
        PreStagedApp.Sql(PreStagedApp.Mdt, "INSERT INTO ComputerIdentity (Description, AssetTag) VALUES (@p0, @p1)", "Reception PC", "A-1001")
        Dim ident = CInt(PreStagedApp.Sql(PreStagedApp.Mdt, "SELECT ID FROM ComputerIdentity WHERE AssetTag = @p0", "A-1001"))
        PreStagedApp.Sql(PreStagedApp.Mdt, "INSERT INTO Settings (Type, ID, OSInstall) VALUES (@p0, @p1, @p2)", "C", ident, "YES")

        ' Any ITEM that matches is enough, since other tests may have added configurations.
        Assert.Contains(PreStagedApp.Post("GetConfigurations").Elements("ITEM"),
                        Function(item) item.Element("ConfigID").Value = ident.ToString() AndAlso item.Element("ConfigDescription").Value = "Reception PC")

        ' Only the MAC is given, and it belongs to no configuration yet.
        Dim staged = PreStagedApp.Post("CheckStaged", "MACAddress", "00:15:5D:00:00:C1", "AssetTag", "", "SerialNumber", "", "UUID", "")
        Assert.Equal("FALSE", Value(staged, "PRESTAGED"))

        ' Attaches the MAC and UUID to the configuration with this IDENT.
        Dim updated = PreStagedApp.Post("UpdateConfigurationWithMACUUID", "MACAddress", "00:15:5D:00:00:C1", "UUID", "4C4C4544003010398030B4C04F4A00C1", "IDENT", ident.ToString())
        Assert.Equal("MAC AND UUID UPDATED", Value(updated, "UPDATECONFIGRESULT"))

        staged = PreStagedApp.Post("CheckStaged", "MACAddress", "00:15:5D:00:00:C1", "AssetTag", "", "SerialNumber", "", "UUID", "")
        ' The same lookup now succeeds. AUTHORIZED is expected as YES, the value stored as
        ' OSInstall above.
        Assert.Equal("TRUE", Value(staged, "PRESTAGED"))
        Assert.Equal(ident.ToString(), Value(staged, "IDENT"))
        Assert.Equal("YES", Value(staged, "AUTHORIZED"))
        Assert.Equal("Reception PC", Value(staged, "DESCRIPTION"))
    End Sub

End Class
