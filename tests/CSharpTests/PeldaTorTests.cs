// PeldaTor through the started site: scripts/start.sh peldator starts the SQL Server stand-in on 14332 (MDT and
// SCCM databases) and the site on 8082. Each test inserts its own rows with SqlClient, then asks MDT.asmx over SOAP or
// MDTWCF.svc over HTTP.
using System;
using System.Data.SqlClient;
using System.Linq;
using System.Net;
using System.Xml.Linq;
using Xunit;

namespace CSharpTests
{
    public class PeldaTorSite : StartedApp
    {
        public PeldaTorSite() : base("peldator") { }
    }

    public class PeldaTorTests : IClassFixture<PeldaTorSite>
    {
        const string Site = "http://127.0.0.1:8082/";
        /// <summary>
        /// The service namespace. It qualifies the SOAP method element, its parameters and its
        /// result elements, and prefixes the SOAPAction header.
        /// </summary>
        static readonly XNamespace Ns = "http://services.example/";
        static readonly XNamespace Atom = "http://www.w3.org/2005/Atom";
        /// <summary>
        /// Namespace of the property elements (ID, MacAddress, Description) inside each Atom
        /// entry's content.
        /// </summary>
        static readonly XNamespace D = "http://schemas.microsoft.com/ado/2007/08/dataservices";

        // Runs one statement on the stand-in's database with the values as @p0, @p1, ...; returns the first column of the first row.
        static object Sql(string database, string statement, params object[] values)
        {
            using (var connection = new SqlConnection("Data Source=127.0.0.1,14332;Initial Catalog=" + database + ";User ID=sa;Password=PeldaTor1"))
            using (var command = new SqlCommand(statement, connection))
            {
                // Parameters are named by position, so the statement must use @p0 for the first
                // value, @p1 for the second, and so on.
                for (int i = 0; i < values.Length; i++) command.Parameters.AddWithValue("@p" + i, values[i]);
                connection.Open();
                // An INSERT yields no row, so callers ignore the result. For a SELECT the first
                // column of the first row is returned, and it is cast by the caller.
                return command.ExecuteScalar();
            }
        }

        /// <summary>
        /// Inserts a ComputerIdentity row described as "PeldaTorTests " plus the MAC. It then reads
        /// that row's ID back by MAC, because the INSERT itself returns nothing.
        /// </summary>
        static int AddComputer(string mac)
        {
            Sql("MDT", "INSERT INTO dbo.ComputerIdentity (Description, MacAddress) VALUES (@p0, @p1)", "PeldaTorTests " + mac, mac);
            return (int)Sql("MDT", "SELECT ID FROM dbo.ComputerIdentity WHERE MacAddress = @p0", mac);
        }

        // A SOAP 1.1 call of MDT.asmx: the method's Result element.
        static XElement Soap(string method, params XElement[] parameters)
        {
            // Builds Envelope > Body > method element in Ns, with the parameters as its children.
            var envelope = new XElement(XNamespace.Get("http://schemas.xmlsoap.org/soap/envelope/") + "Envelope",
                new XElement(XNamespace.Get("http://schemas.xmlsoap.org/soap/envelope/") + "Body", new XElement(Ns + method, parameters)));
            using (var client = new WebClient())
            {
                client.Headers["Content-Type"] = "text/xml; charset=utf-8";
                client.Headers["SOAPAction"] = "\"" + Ns.NamespaceName + method + "\"";
                // Single throws unless the response has exactly one methodResult element, e.g.
                // GetRolesResult.
                return XDocument.Parse(client.UploadString(Site + "MDT.asmx", envelope.ToString())).Descendants(Ns + method + "Result").Single();
            }
        }

        static string[] Values(XElement result, string item, string field)
        {
            // Sorting makes the assertions independent of the service's row order. An item missing
            // the field yields null.
            return result.Elements(Ns + item).Select(e => (string)e.Element(Ns + field)).OrderBy(v => v).ToArray();
        }

        [Fact]
        public void GetRolesListsEveryRoleIdentity()
        {
            Sql("MDT", "INSERT INTO dbo.RoleIdentity (Role) VALUES (@p0)", "PeldaTorTests Web server");
            Sql("MDT", "INSERT INTO dbo.RoleIdentity (Role) VALUES (@p0)", "PeldaTorTests File server");
            // The ID is read back so it can be compared with the one the service returns for this
            // role.
            int id = (int)Sql("MDT", "SELECT ID FROM dbo.RoleIdentity WHERE Role = @p0", "PeldaTorTests File server");

            var roles = Soap("GetRoles").Elements(Ns + "RoleIdentity").ToList();

            // Contains and Single are used rather than a count, because the table may hold rows
            // from other tests or runs.
            Assert.Contains(roles, r => (string)r.Element(Ns + "Role") == "PeldaTorTests Web server");
            Assert.Equal(id, (int)roles.Single(r => (string)r.Element(Ns + "Role") == "PeldaTorTests File server").Element(Ns + "ID"));
        }

        [Fact]
        public void GetComputerRolesReturnsOnlyThatMacsRoles()
        {
            // The second computer gets a role of its own, so that leaking another MAC's roles
            // would show up in the result.
            int first = AddComputer("00:50:56:AA:00:01"), second = AddComputer("00:50:56:AA:00:02");
            Sql("MDT", "INSERT INTO dbo.Settings_Roles (Type, ID, Sequence, Role) VALUES (@p0, @p1, @p2, @p3)", "C", first, 1, "Web server");
            Sql("MDT", "INSERT INTO dbo.Settings_Roles (Type, ID, Sequence, Role) VALUES (@p0, @p1, @p2, @p3)", "C", first, 2, "File server");
            Sql("MDT", "INSERT INTO dbo.Settings_Roles (Type, ID, Sequence, Role) VALUES (@p0, @p1, @p2, @p3)", "C", second, 1, "Print server");

            var result = Soap("GetComputerRoles", new XElement(Ns + "MacAddress", "00:50:56:AA:00:01"));

            // After sorting, "File server" comes before "Web server", even though the Sequence
            // values are 2 and 1.
            Assert.Equal(new[] { "File server", "Web server" }, Values(result, "ComputerRole", "Role"));
            Assert.Equal(new[] { "00:50:56:AA:00:01", "00:50:56:AA:00:01" }, Values(result, "ComputerRole", "MacAddress"));
            // An unknown MAC gives a result element with no children, not a fault.
            Assert.Empty(Soap("GetComputerRoles", new XElement(Ns + "MacAddress", "00:50:56:AA:00:99")).Elements());
        }

        [Fact]
        public void RetrievePackagesMapsTheMacsInventory()
        {
            Sql("MDT", "INSERT INTO dbo.PackageMapping (ARPName, Packages) VALUES (@p0, @p1)", "PT-Office", "PT100001:Install");
            Sql("MDT", "INSERT INTO dbo.PackageMapping (ARPName, Packages) VALUES (@p0, @p1)", "PT-Viewer", "PT100002:Install");
            Sql("MDT", "INSERT INTO dbo.PackageMapping (ARPName, Packages) VALUES (@p0, @p1)", "PT-Player", "PT100003:Install");
            // In the SCCM inventory, MAC 00:50:56:BB:00:01 is resource 16777301, which has
            // PT-Office and PT-Viewer. MAC 00:50:56:BB:00:02 is resource 16777302, which has
            // PT-Player.
            Sql("SCCM", "INSERT INTO dbo.v_GS_NETWORK_ADAPTER (ResourceID, MACAddress0) VALUES (@p0, @p1)", 16777301, "00:50:56:BB:00:01");
            Sql("SCCM", "INSERT INTO dbo.v_GS_NETWORK_ADAPTER (ResourceID, MACAddress0) VALUES (@p0, @p1)", 16777302, "00:50:56:BB:00:02");
            Sql("SCCM", "INSERT INTO dbo.v_GS_ADD_REMOVE_PROGRAMS (ResourceID, ProdID0) VALUES (@p0, @p1)", 16777301, "PT-Office");
            Sql("SCCM", "INSERT INTO dbo.v_GS_ADD_REMOVE_PROGRAMS (ResourceID, ProdID0) VALUES (@p0, @p1)", 16777301, "PT-Viewer");
            Sql("SCCM", "INSERT INTO dbo.v_GS_ADD_REMOVE_PROGRAMS (ResourceID, ProdID0) VALUES (@p0, @p1)", 16777302, "PT-Player");

            var result = Soap("RetrievePackages", new XElement(Ns + "MacAddress", "00:50:56:BB:00:01"));

            // Only the mappings whose ARPName appears in the queried MAC's inventory are expected,
            // so PT-Player must not appear.
            Assert.Equal(new[] { "PT-Office", "PT-Viewer" }, Values(result, "PackageMapping", "ARPName"));
            Assert.Equal(new[] { "PT100001:Install", "PT100002:Install" }, Values(result, "PackageMapping", "Packages"));
        }

        [Fact]
        public void MDTWCFServesEntitySetsAsAtom()
        {
            int id = AddComputer("00:50:56:CC:00:01");
            using (var client = new WebClient())
            {
                var service = XDocument.Parse(client.DownloadString(Site + "MDTWCF.svc/"));
                // The service document lists one app:collection per entity set, with the set's
                // name in its href.
                var sets = service.Descendants(XNamespace.Get("http://www.w3.org/2007/app") + "collection").Select(c => (string)c.Attribute("href")).ToList();
                Assert.Equal(30, sets.Count);
                Assert.Contains(sets, s => s.EndsWith("ComputerIdentities"));
                Assert.Contains(sets, s => s.EndsWith("RoleIdentities"));

                var feed = XDocument.Parse(client.DownloadString(Site + "MDTWCF.svc/ComputerIdentities"));
                // ResponseHeaders holds the headers of the most recent request, which is the feed
                // download above.
                Assert.StartsWith("application/atom+xml;type=feed", client.ResponseHeaders["Content-Type"]);
                // Single fails if this test's MAC appears in none or in more than one entry of the
                // feed.
                var entry = feed.Root.Elements(Atom + "entry").Single(e => e.Descendants(D + "MacAddress").Single().Value == "00:50:56:CC:00:01");
                Assert.Equal(id.ToString(), entry.Descendants(D + "ID").Single().Value);

                // Addressing one key must return a bare Atom entry as the root, not a feed.
                entry = XDocument.Parse(client.DownloadString(Site + "MDTWCF.svc/ComputerIdentities(" + id + ")")).Root;
                Assert.Equal(Atom + "entry", entry.Name);
                Assert.Equal("PeldaTorTests 00:50:56:CC:00:01", entry.Descendants(D + "Description").Single().Value);

                // An upload with an empty body must be refused. WebClient turns the error status
                // into a WebException whose Response carries the 403.
                var refused = Assert.Throws<WebException>(() => client.UploadString(Site + "MDTWCF.svc/RoleIdentities", ""));
                Assert.Equal(HttpStatusCode.Forbidden, ((HttpWebResponse)refused.Response).StatusCode);
            }
        }
    }
}
