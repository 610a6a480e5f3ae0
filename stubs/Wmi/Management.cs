// Stands in for the System.Management (WMI) types PreStagedComputers uses on the SCCM site's provider namespace
// (\\server\root\SMS\SITE_code): Mono's System.Management throws on these members. Its WQL queries run on the site's store
// (../SccmSdk/SiteStore.cs), the one the SCCM SDK stand-in writes.
using System.Collections;
using System.Collections.Generic;

namespace System.Management
{
    public enum AuthenticationLevel
    {
        Default = 0
    }

    public enum ImpersonationLevel
    {
        Impersonate = 3
    }

    public class ConnectionOptions
    {
        public string Username { get; set; }
        public string Password { get; set; }
        public AuthenticationLevel Authentication { get; set; }
        public ImpersonationLevel Impersonation { get; set; }
    }

    public class ManagementScope
    {
        ConnectionOptions options = new ConnectionOptions();

        // path: the site's provider namespace; the store is that of the site on this machine.
        public ManagementScope(string path)
        {
        }

        public ConnectionOptions Options
        {
            get { return options; }
            set { options = value; }
        }

        public void Connect()
        {
            SiteStore.Open().Dispose();
        }
    }

    public class ManagementObjectSearcher
    {
        readonly string queryString;

        public ManagementObjectSearcher(string queryString)
        {
            this.queryString = queryString;
        }

        public ManagementScope Scope { get; set; }

        public ManagementObjectCollection Get()
        {
            var objects = new List<ManagementObject>();
            foreach (var row in SiteStore.Wql(queryString)) objects.Add(new ManagementObject(row));
            return new ManagementObjectCollection(objects);
        }
    }

    public class ManagementObjectCollection : IEnumerable
    {
        readonly List<ManagementObject> objects;

        internal ManagementObjectCollection(List<ManagementObject> objects)
        {
            this.objects = objects;
        }

        public IEnumerator GetEnumerator()
        {
            return objects.GetEnumerator();
        }
    }

    public class ManagementObject
    {
        readonly Dictionary<string, object> properties;

        internal ManagementObject(Dictionary<string, object> properties)
        {
            this.properties = properties;
        }

        public object this[string propertyName]
        {
            get { return properties[propertyName]; }
        }
    }
}
