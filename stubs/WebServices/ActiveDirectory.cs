// Stand-in for the Active Directory deployment web service that MDTWSTool calls through its proxy
// MDTWebServiceAD.ActiveDirectory (namespace http://deploymentservice.example/ActiveDirectory): a small directory
// of OUs, computers, users, groups, AD sites and the SCCM sites published in it, kept in memory while the host runs.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Text.RegularExpressions;
using System.Web.Services;

namespace WebServices
{
    [WebService(Namespace = "http://deploymentservice.example/ActiveDirectory")]
    public class ActiveDirectory : WebService
    {
        class Entry
        {
            public string Name;
            public string Class; // organizationalUnit, container, computer, user, group
            public Entry Parent;
            public Dictionary<string, string> Attributes = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            public List<Entry> Members = new List<Entry>();

            public string DN
            {
                // Name goes into the relative name without escaping, whereas Active Directory
                // escapes a comma, plus sign and the like with a backslash (CN=Smith\, John), so a
                // name holding such a character gets a different DN here than in a real directory.
                get { return (Class == "organizationalUnit" ? "OU=" : "CN=") + Name + "," + (Parent == null ? DomainDN : Parent.DN); }
            }
        }

        class AdSite
        {
            public string Name;
            public string[] Subnets;
        }

        class SmsSite
        {
            public string Code;
            public string Server;
            public string[] Boundaries; // AD site names
        }

        const string Domain = "example.local";
        const string DomainDN = "DC=example,DC=local";
        static readonly object Sync = new object();
        static readonly List<Entry> Entries = new List<Entry>();
        static readonly List<AdSite> Sites = new List<AdSite>();
        static readonly List<SmsSite> SmsSites = new List<SmsSite>();

        static ActiveDirectory()
        {
            Entry computers = Add("Computers", "container", null);
            Entry users = Add("Users", "container", null);
            Add("System", "container", null);
            Entry workstations = Add("Workstations", "organizationalUnit", null);
            Entry pc1 = Add("PC001", "computer", workstations);
            pc1.Attributes["description"] = "Reception desk";
            pc1.Attributes["netbootGUID"] = "6f1c2a3b-0000-4000-8000-001122334455";
            Add("PC002", "computer", computers);
            Entry alice = Add("alice", "user", users);
            alice.Attributes["displayName"] = "Alice Andersson";
            Add("Workstation-Admins", "group", users).Members.Add(alice);
            Add("OSD-Computers", "group", workstations).Members.Add(pc1);
            Sites.Add(new AdSite { Name = "Default-First-Site-Name", Subnets = new[] { "127.0.0.0/8" } });
            SmsSites.Add(new SmsSite { Code = "PS1", Server = "SCCM01.example.local", Boundaries = new[] { "Default-First-Site-Name" } });
        }

        static Entry Add(string name, string cls, Entry parent)
        {
            Entry e = new Entry { Name = name, Class = cls, Parent = parent };
            Entries.Add(e);
            return e;
        }

        static Entry Find(string cls, string name)
        {
            return Entries.FirstOrDefault(e => e.Class == cls && string.Equals(e.Name, (name ?? "").Trim(), StringComparison.OrdinalIgnoreCase));
        }

        static Entry FindDN(string dn)
        {
            string key = Regex.Replace((dn ?? "").Trim(), @"\s*,\s*", ",");
            return Entries.FirstOrDefault(e => string.Equals(e.DN, key, StringComparison.OrdinalIgnoreCase));
        }

        static Entry FindContainer(string dn)
        {
            Entry e = FindDN(dn);
            return e != null && (e.Class == "organizationalUnit" || e.Class == "container") ? e : null;
        }

        static string Attribute(Entry e, string attribute)
        {
            if (e == null) return "";
            switch ((attribute ?? "").ToLowerInvariant())
            {
                case "name": case "cn": return e.Name;
                case "distinguishedname": return e.DN;
                case "objectclass": return e.Class;
                case "samaccountname": return e.Class == "computer" ? e.Name.ToUpperInvariant() + "$" : e.Name;
                case "memberof": return string.Join(";", Groups(e).Select(g => g.DN));
            }
            string value;
            return e.Attributes.TryGetValue(attribute ?? "", out value) ? value : "";
        }

        static IEnumerable<Entry> Groups(Entry member)
        {
            return Entries.Where(g => g.Class == "group" && g.Members.Contains(member));
        }

        static bool AddMember(string cls, string name, string groupName)
        {
            lock (Sync)
            {
                Entry member = Find(cls, name), group = Find("group", groupName);
                if (member == null || group == null || group.Members.Contains(member)) return false;
                group.Members.Add(member);
                return true;
            }
        }

        static bool RemoveMember(string cls, string name, string groupName)
        {
            lock (Sync)
            {
                Entry member = Find(cls, name), group = Find("group", groupName);
                return member != null && group != null && group.Members.Remove(member);
            }
        }

        static bool Move(string cls, string name, string ou)
        {
            lock (Sync)
            {
                Entry e = Find(cls, name), target = FindContainer(ou);
                if (e == null || target == null) return false;
                e.Parent = target;
                return true;
            }
        }

        static string[] Search(string cls, string filter)
        {
            lock (Sync)
            {
                Regex r = new Regex("^" + Regex.Escape((filter ?? "").Trim()).Replace(@"\*", ".*") + "$", RegexOptions.IgnoreCase);
                return Entries.Where(e => e.Class == cls && r.IsMatch(e.Name)).Select(e => e.Name).ToArray();
            }
        }

        static string ContainerOf(string domainName, string dn)
        {
            return string.Equals((domainName ?? "").Trim(), Domain, StringComparison.OrdinalIgnoreCase) && FindDN(dn) != null ? dn : "";
        }

        internal static bool InSubnet(string ip, string subnet)
        {
            IPAddress a, net;
            string[] parts = subnet.Split('/');
            if (!IPAddress.TryParse((ip ?? "").Trim(), out a) || !IPAddress.TryParse(parts[0], out net)) return false;
            byte[] x = a.GetAddressBytes(), y = net.GetAddressBytes();
            if (x.Length != y.Length) return false;
            int bits = parts.Length > 1 ? int.Parse(parts[1]) : x.Length * 8;
            for (int i = 0; i < x.Length; i++)
            {
                int n = Math.Max(0, Math.Min(8, bits - i * 8));
                int mask = (0xFF00 >> n) & 0xFF;
                if ((x[i] & mask) != (y[i] & mask)) return false;
            }
            return true;
        }

        static string SiteOf(string ip)
        {
            lock (Sync)
            {
                AdSite s = Sites.FirstOrDefault(site => site.Subnets.Any(n => InSubnet(ip, n)));
                return s == null ? "" : s.Name;
            }
        }

        static SmsSite SmsSiteOf(string ip)
        {
            string adSite = SiteOf(ip);
            lock (Sync)
            {
                return SmsSites.FirstOrDefault(s => s.Boundaries.Contains(adSite));
            }
        }

        string CallerAddress
        {
            get { return Context.Request.UserHostAddress; }
        }

        [WebMethod]
        public bool AddComputerToGroup(string ComputerName, string GroupName)
        {
            return AddMember("computer", ComputerName, GroupName);
        }

        [WebMethod]
        public bool AddUserToGroup(string UserName, string GroupName)
        {
            return AddMember("user", UserName, GroupName);
        }

        [WebMethod]
        public bool CopyComputer(string SourceComputerName, string NewComputerName, string OU, string Description)
        {
            lock (Sync)
            {
                Entry source = Find("computer", SourceComputerName);
                Entry parent = string.IsNullOrEmpty(OU) ? (source == null ? null : source.Parent) : FindContainer(OU);
                if (source == null || parent == null || string.IsNullOrEmpty(NewComputerName) || Find("computer", NewComputerName) != null) return false;
                Entry copy = Add(NewComputerName.Trim(), "computer", parent);
                foreach (KeyValuePair<string, string> a in source.Attributes)
                    if (!a.Key.Equals("netbootGUID", StringComparison.OrdinalIgnoreCase)) copy.Attributes[a.Key] = a.Value;
                if (!string.IsNullOrEmpty(Description)) copy.Attributes["description"] = Description;
                foreach (Entry g in Groups(source).ToList()) g.Members.Add(copy);
                return true;
            }
        }

        [WebMethod]
        public bool DoesComputerExist(string ComputerName)
        {
            lock (Sync) return Find("computer", ComputerName) != null;
        }

        [WebMethod]
        public bool DoesUserExist(string UserName)
        {
            lock (Sync) return Find("user", UserName) != null;
        }

        // Prefix followed by the serial number (or, without one, the MAC address), letters and digits only, cut to the
        // 15 characters of a NetBIOS name; a name already in the directory gets a number at its end.
        [WebMethod]
        public string GenerateComputerName(string Prefix, string SerialNumber, string MacAddress)
        {
            string id = string.IsNullOrEmpty(SerialNumber) ? MacAddress : SerialNumber;
            string name = Regex.Replace((Prefix ?? "") + (id ?? ""), "[^A-Za-z0-9-]", "").ToUpperInvariant();
            if (name.Length > 15) name = name.Substring(0, 15);
            lock (Sync)
            {
                string candidate = name;
                for (int n = 1; Find("computer", candidate) != null; n++)
                {
                    string suffix = n.ToString();
                    candidate = name.Substring(0, Math.Min(name.Length, 15 - suffix.Length)) + suffix;
                }
                return candidate;
            }
        }

        [WebMethod]
        public string GetADSite()
        {
            return SiteOf(CallerAddress);
        }

        [WebMethod]
        public string GetADSiteByIPAddress(string IPAddress)
        {
            return SiteOf(IPAddress);
        }

        [WebMethod]
        public string[] GetADSiteNames()
        {
            lock (Sync) return Sites.Select(s => s.Name).ToArray();
        }

        [WebMethod]
        public string[] GetADSites()
        {
            lock (Sync) return Sites.Select(s => "CN=" + s.Name + ",CN=Sites,CN=Configuration," + DomainDN).ToArray();
        }

        [WebMethod]
        public string GetComputerAttribute(string ComputerName, string AttributeName)
        {
            lock (Sync) return Attribute(Find("computer", ComputerName), AttributeName);
        }

        // Every attribute of the computer, one "name=value" line each.
        [WebMethod]
        public string GetComputerAttributes(string ComputerName)
        {
            lock (Sync)
            {
                Entry e = Find("computer", ComputerName);
                if (e == null) return "";
                IEnumerable<string> names = new[] { "name", "distinguishedName", "sAMAccountName", "objectClass", "memberOf" }.Concat(e.Attributes.Keys);
                return string.Join("\n", names.Select(n => n + "=" + Attribute(e, n)));
            }
        }

        [WebMethod]
        public string GetComputerDescription(string ComputerName)
        {
            lock (Sync) return Attribute(Find("computer", ComputerName), "description");
        }

        [WebMethod]
        public string[] GetComputerGroups(string ComputerName)
        {
            lock (Sync)
            {
                Entry e = Find("computer", ComputerName);
                return e == null ? new string[0] : Groups(e).Select(g => g.DN).ToArray();
            }
        }

        [WebMethod]
        public string[] GetComputerGroupsByName(string ComputerName)
        {
            lock (Sync)
            {
                Entry e = Find("computer", ComputerName);
                return e == null ? new string[0] : Groups(e).Select(g => g.Name).ToArray();
            }
        }

        [WebMethod]
        public string GetComputerNameByNetbootGuid(string NetbootGuid)
        {
            Guid wanted;
            if (!Guid.TryParse((NetbootGuid ?? "").Trim(), out wanted)) return "";
            lock (Sync)
            {
                Guid g;
                Entry e = Entries.FirstOrDefault(c => c.Class == "computer" && Guid.TryParse(Attribute(c, "netbootGUID"), out g) && g == wanted);
                return e == null ? "" : e.Name;
            }
        }

        [WebMethod]
        public string GetComputerNetbootGuid(string ComputerName)
        {
            lock (Sync) return Attribute(Find("computer", ComputerName), "netbootGUID");
        }

        [WebMethod]
        public string GetComputerParentPath(string ComputerName)
        {
            lock (Sync)
            {
                Entry e = Find("computer", ComputerName);
                return e == null ? "" : (e.Parent == null ? DomainDN : e.Parent.DN);
            }
        }

        [WebMethod]
        public string GetDefaultComputerContainer(string DomainName)
        {
            lock (Sync) return ContainerOf(DomainName, "CN=Computers," + DomainDN);
        }

        [WebMethod]
        public string GetDefaultUserContainer(string DomainName)
        {
            lock (Sync) return ContainerOf(DomainName, "CN=Users," + DomainDN);
        }

        [WebMethod]
        public string[] GetDomains()
        {
            return new[] { Domain };
        }

        [WebMethod]
        public string[] GetGroupMemberNames(string GroupName)
        {
            lock (Sync)
            {
                Entry g = Find("group", GroupName);
                return g == null ? new string[0] : g.Members.Select(m => m.Name).ToArray();
            }
        }

        [WebMethod]
        public string[] GetGroupMembers(string GroupName)
        {
            lock (Sync)
            {
                Entry g = Find("group", GroupName);
                return g == null ? new string[0] : g.Members.Select(m => m.DN).ToArray();
            }
        }

        [WebMethod]
        public string GetObjectName(string DistinguishedName)
        {
            lock (Sync)
            {
                Entry e = FindDN(DistinguishedName);
                return e == null ? "" : e.Name;
            }
        }

        // Every site of this hierarchy is a primary site, so a client is assigned to the site whose boundaries hold it.
        [WebMethod]
        public string GetSCCMAssignedSite()
        {
            return GetSCCMSite();
        }

        [WebMethod]
        public string GetSCCMAssignedSiteByIPAddress(string IPAddress)
        {
            return GetSCCMSiteByIPAddress(IPAddress);
        }

        // Each site's server is its server locator point.
        [WebMethod]
        public string[] GetSCCMServerLocatorPoints()
        {
            lock (Sync) return SmsSites.Select(s => s.Server).ToArray();
        }

        [WebMethod]
        public string GetSCCMSite()
        {
            SmsSite s = SmsSiteOf(CallerAddress);
            return s == null ? "" : s.Code;
        }

        [WebMethod]
        public string GetSCCMSiteByIPAddress(string IPAddress)
        {
            SmsSite s = SmsSiteOf(IPAddress);
            return s == null ? "" : s.Code;
        }

        [WebMethod]
        public string GetSCCMSiteServer(string SiteCode)
        {
            lock (Sync)
            {
                SmsSite s = SmsSites.FirstOrDefault(x => string.Equals(x.Code, (SiteCode ?? "").Trim(), StringComparison.OrdinalIgnoreCase));
                return s == null ? "" : s.Server;
            }
        }

        [WebMethod]
        public string GetSystemContainer(string DomainName)
        {
            lock (Sync) return ContainerOf(DomainName, "CN=System," + DomainDN);
        }

        [WebMethod]
        public string GetUserAttribute(string UserName, string AttributeName)
        {
            lock (Sync) return Attribute(Find("user", UserName), AttributeName);
        }

        [WebMethod]
        public string[] GetUserGroups(string UserName)
        {
            lock (Sync)
            {
                Entry e = Find("user", UserName);
                return e == null ? new string[0] : Groups(e).Select(g => g.DN).ToArray();
            }
        }

        [WebMethod]
        public string[] GetUserGroupsByName(string UserName)
        {
            lock (Sync)
            {
                Entry e = Find("user", UserName);
                return e == null ? new string[0] : Groups(e).Select(g => g.Name).ToArray();
            }
        }

        [WebMethod]
        public string GetUserParentPath(string UserName)
        {
            lock (Sync)
            {
                Entry e = Find("user", UserName);
                return e == null ? "" : (e.Parent == null ? DomainDN : e.Parent.DN);
            }
        }

        [WebMethod]
        public bool IsComputerGroupMember(string ComputerName, string GroupName)
        {
            lock (Sync)
            {
                Entry e = Find("computer", ComputerName), g = Find("group", GroupName);
                return e != null && g != null && g.Members.Contains(e);
            }
        }

        [WebMethod]
        public bool IsUserGroupMember(string UserName, string GroupName)
        {
            lock (Sync)
            {
                Entry e = Find("user", UserName), g = Find("group", GroupName);
                return e != null && g != null && g.Members.Contains(e);
            }
        }

        [WebMethod]
        public bool MoveComputerToOU(string ComputerName, string OU)
        {
            return Move("computer", ComputerName, OU);
        }

        [WebMethod]
        public bool MoveUserToOU(string UserName, string OU)
        {
            return Move("user", UserName, OU);
        }

        [WebMethod]
        public bool RemoveComputerFromGroup(string ComputerName, string GroupName)
        {
            return RemoveMember("computer", ComputerName, GroupName);
        }

        [WebMethod]
        public bool RemoveUserFromGroup(string UserName, string GroupName)
        {
            return RemoveMember("user", UserName, GroupName);
        }

        // Filter: a name in which * stands for any characters.
        [WebMethod]
        public string[] SearchComputers(string Filter)
        {
            return Search("computer", Filter);
        }

        [WebMethod]
        public string[] SearchUsers(string Filter)
        {
            return Search("user", Filter);
        }

        [WebMethod]
        public bool SetComputerDescription(string ComputerName, string Description)
        {
            lock (Sync)
            {
                Entry e = Find("computer", ComputerName);
                if (e == null) return false;
                e.Attributes["description"] = Description ?? "";
                return true;
            }
        }

        [WebMethod]
        public bool SetComputerNetbootGuid(string ComputerName, string NetbootGuid)
        {
            Guid g;
            if (!Guid.TryParse((NetbootGuid ?? "").Trim(), out g)) return false;
            lock (Sync)
            {
                Entry e = Find("computer", ComputerName);
                if (e == null) return false;
                e.Attributes["netbootGUID"] = g.ToString();
                return true;
            }
        }
    }
}
