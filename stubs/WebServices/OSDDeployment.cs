// Stand-in for the SCCM (OSD deployment) web service that MDTWSTool calls through its proxy
// MDTWebServiceSCCM.OSDDeploymentMDTDeployment (namespace http://deploymentservice.example/OSDDeployment): the computers,
// collections, packages, task sequences, advertisements and computer associations of site PS1, kept in memory while the
// host runs. A site code other than PS1 finds nothing.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Text.RegularExpressions;
using System.Web.Services;

namespace WebServices
{
    [WebService(Namespace = "http://deploymentservice.example/OSDDeployment")]
    public class OSDDeployment : WebService
    {
        class Resource
        {
            public int ResourceID;
            public string Name, SMBIOSGUID, MacAddress, LastPXEAdvertisementID = "";
            public bool Approved;
        }

        class Collection
        {
            public string CollectionID, Name;
            public List<int> Members = new List<int>();
            public DateTime LastRefreshTime = DateTime.Now;
        }

        class Package
        {
            public string PackageID, Name, Description = "", BootImageID = "", State = "Installed";
            public bool IsTaskSequence;
            public List<string> References = new List<string>();
        }

        class Advertisement
        {
            public string AdvertisementID, AdvertisementName, CollectionID, PackageID;
        }

        class SmsSite
        {
            public string Code;
            public string[] Boundaries;
            public List<Resource> Resources = new List<Resource>();
            public List<Collection> Collections = new List<Collection>();
            public List<Package> Packages = new List<Package>();
            public List<Advertisement> Advertisements = new List<Advertisement>();
            public List<int[]> Associations = new List<int[]>();
        }

        static readonly object Sync = new object();
        static readonly List<SmsSite> Sites = new List<SmsSite>();

        static OSDDeployment()
        {
            SmsSite ps1 = new SmsSite { Code = "PS1", Boundaries = new[] { "127.0.0.0/8" } };
            Sites.Add(ps1);
            ps1.Resources.Add(new Resource { ResourceID = 16777220, Name = "PC001", MacAddress = "00:11:22:33:44:55", SMBIOSGUID = "4C4C4544-0031-3010-8000-B2C04F4A4B31", Approved = true, LastPXEAdvertisementID = "PS120001" });
            ps1.Resources.Add(new Resource { ResourceID = 16777221, Name = "PC002", MacAddress = "00:11:22:33:44:66", SMBIOSGUID = "4C4C4544-0032-3010-8000-B2C04F4A4B32" });
            ps1.Collections.Add(new Collection { CollectionID = "SMS00001", Name = "All Systems", Members = { 16777220, 16777221 } });
            ps1.Collections.Add(new Collection { CollectionID = "PS100010", Name = "Deploy Windows 7", Members = { 16777220 } });
            ps1.Collections.Add(new Collection { CollectionID = "PS100011", Name = "Office 2010", Members = { 16777221 } });
            ps1.Packages.Add(new Package { PackageID = "PS100001", Name = "Boot image (x86)" });
            ps1.Packages.Add(new Package { PackageID = "PS100002", Name = "Windows 7 Enterprise" });
            ps1.Packages.Add(new Package { PackageID = "PS100004", Name = "Office 2010", State = "Install Pending" });
            ps1.Packages.Add(new Package { PackageID = "PS100005", Name = "Deploy Windows 7", Description = "Windows 7 deployment", BootImageID = "PS100001", IsTaskSequence = true, References = { "PS100001", "PS100002", "PS100004" } });
            ps1.Packages.Add(new Package { PackageID = "PS100006", Name = "Install Office", Description = "Office only", IsTaskSequence = true, References = { "PS100004" } });
            ps1.Advertisements.Add(new Advertisement { AdvertisementID = "PS120001", AdvertisementName = "Deploy Windows 7", CollectionID = "PS100010", PackageID = "PS100005" });
            ps1.Advertisements.Add(new Advertisement { AdvertisementID = "PS120002", AdvertisementName = "Install Office", CollectionID = "PS100011", PackageID = "PS100006" });
        }

        static SmsSite SiteOf(string siteCode)
        {
            return Sites.FirstOrDefault(s => string.Equals(s.Code, (siteCode ?? "").Trim(), StringComparison.OrdinalIgnoreCase));
        }

        static bool Same(string a, string b)
        {
            return string.Equals((a ?? "").Trim(), (b ?? "").Trim(), StringComparison.OrdinalIgnoreCase);
        }

        static string Mac(string mac)
        {
            return (mac ?? "").Trim().Replace('-', ':').ToUpperInvariant();
        }

        // The computers whose every given (non-empty) value matches; none when nothing is given.
        static Resource FindResource(SmsSite site, string name, string guid, string mac)
        {
            if (site == null || (string.IsNullOrEmpty(name) && string.IsNullOrEmpty(guid) && string.IsNullOrEmpty(mac))) return null;
            return site.Resources.FirstOrDefault(r => (string.IsNullOrEmpty(name) || Same(r.Name, name))
                && (string.IsNullOrEmpty(guid) || Same(r.SMBIOSGUID, guid)) && (string.IsNullOrEmpty(mac) || Mac(r.MacAddress) == Mac(mac)));
        }

        static Resource FindResource(SmsSite site, int id)
        {
            return site == null ? null : site.Resources.FirstOrDefault(r => r.ResourceID == id);
        }

        static Collection FindCollection(SmsSite site, string id)
        {
            return site == null ? null : site.Collections.FirstOrDefault(c => Same(c.CollectionID, id));
        }

        // FilterProperty names a property of the object (as the SCCM classes call it); FilterValue may use % as in WQL LIKE.
        static IEnumerable<T> Filter<T>(IEnumerable<T> items, string property, string value)
        {
            FieldInfo f = typeof(T).GetField((property ?? "").Trim(), BindingFlags.Public | BindingFlags.Instance | BindingFlags.IgnoreCase);
            if (f == null || f.FieldType != typeof(string)) return Enumerable.Empty<T>();
            Regex r = new Regex("^" + Regex.Escape((value ?? "").Trim()).Replace("%", ".*") + "$", RegexOptions.IgnoreCase);
            return items.Where(i => r.IsMatch((string)f.GetValue(i) ?? ""));
        }

        static string Line(Advertisement a)
        {
            return a.AdvertisementID + ";" + a.AdvertisementName + ";" + a.CollectionID + ";" + a.PackageID;
        }

        static string Line(Collection c)
        {
            return c.CollectionID + ";" + c.Name + ";" + c.LastRefreshTime.ToString("yyyy-MM-dd HH:mm:ss");
        }

        static string Line(Package p)
        {
            return p.PackageID + ";" + p.Name;
        }

        static IEnumerable<Advertisement> OSDAdvertisements(SmsSite site)
        {
            if (site == null) return Enumerable.Empty<Advertisement>();
            return site.Advertisements.Where(a => site.Packages.Any(p => p.PackageID == a.PackageID && p.IsTaskSequence && p.BootImageID != ""));
        }

        static IEnumerable<Collection> OSDCollections(SmsSite site)
        {
            if (site == null) return Enumerable.Empty<Collection>();
            return site.Collections.Where(c => OSDAdvertisements(site).Any(a => a.CollectionID == c.CollectionID));
        }

        static IEnumerable<Package> TaskSequences(SmsSite site, bool osdOnly)
        {
            if (site == null) return Enumerable.Empty<Package>();
            return site.Packages.Where(p => p.IsTaskSequence && (!osdOnly || p.BootImageID != ""));
        }

        static bool AddMember(SmsSite site, Resource r, string collectionID)
        {
            Collection c = FindCollection(site, collectionID);
            if (r == null || c == null || c.Members.Contains(r.ResourceID)) return false;
            c.Members.Add(r.ResourceID);
            return true;
        }

        static bool RemoveMember(SmsSite site, Resource r, string collectionID)
        {
            Collection c = FindCollection(site, collectionID);
            return r != null && c != null && c.Members.Remove(r.ResourceID);
        }

        static bool Associate(SmsSite site, Resource source, Resource target, bool add)
        {
            if (source == null || target == null) return false;
            int[] existing = site.Associations.FirstOrDefault(a => a[0] == source.ResourceID && a[1] == target.ResourceID);
            if (add == (existing != null)) return false;
            if (add) site.Associations.Add(new[] { source.ResourceID, target.ResourceID });
            else site.Associations.Remove(existing);
            return true;
        }

        static bool ClearPXE(Resource r)
        {
            if (r == null) return false;
            r.LastPXEAdvertisementID = "";
            return true;
        }

        static bool HasOSD(SmsSite site, Resource r, string collectionID)
        {
            return r != null && OSDCollections(site).Any(c => (collectionID == null || Same(c.CollectionID, collectionID)) && c.Members.Contains(r.ResourceID));
        }

        [WebMethod]
        public int AddComputer(string ComputerName, string SMBIOSGUID, string MacAddress, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                if (site == null || string.IsNullOrEmpty(ComputerName)) return 0;
                Resource r = FindResource(site, ComputerName, null, MacAddress);
                if (r == null)
                {
                    r = new Resource { ResourceID = site.Resources.Max(x => x.ResourceID) + 1, Name = ComputerName.Trim(), SMBIOSGUID = (SMBIOSGUID ?? "").Trim(), MacAddress = Mac(MacAddress) };
                    site.Resources.Add(r);
                    AddMember(site, r, "SMS00001");
                }
                return r.ResourceID;
            }
        }

        [WebMethod]
        public bool AddComputerAssociation(string SourceComputerName, string SourceMacAddress, string TargetComputerName, string TargetMacAddress, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return Associate(site, FindResource(site, SourceComputerName, null, SourceMacAddress), FindResource(site, TargetComputerName, null, TargetMacAddress), true);
            }
        }

        [WebMethod]
        public bool AddComputerAssociationByID(int SourceResourceID, int TargetResourceID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return Associate(site, FindResource(site, SourceResourceID), FindResource(site, TargetResourceID), true);
            }
        }

        [WebMethod]
        public bool AddComputerToCollection(string ComputerName, string MacAddress, string CollectionID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return AddMember(site, FindResource(site, ComputerName, null, MacAddress), CollectionID);
            }
        }

        [WebMethod]
        public bool AddComputerToCollectionByID(int ResourceID, string CollectionID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return AddMember(site, FindResource(site, ResourceID), CollectionID);
            }
        }

        [WebMethod]
        public bool ApproveClient(string ComputerName, string SiteCode)
        {
            lock (Sync)
            {
                Resource r = FindResource(SiteOf(SiteCode), ComputerName, null, null);
                if (r == null) return false;
                r.Approved = true;
                return true;
            }
        }

        // Approves every member of the collection not approved yet; returns how many it approved.
        [WebMethod]
        public int ApproveClients(string CollectionID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                Collection c = FindCollection(site, CollectionID);
                if (c == null) return 0;
                List<Resource> todo = site.Resources.Where(r => c.Members.Contains(r.ResourceID) && !r.Approved).ToList();
                todo.ForEach(r => r.Approved = true);
                return todo.Count;
            }
        }

        [WebMethod]
        public bool ClearLastPXEAdvertisementForCollection(string CollectionID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                Collection c = FindCollection(site, CollectionID);
                if (c == null) return false;
                site.Resources.Where(r => c.Members.Contains(r.ResourceID)).ToList().ForEach(r => ClearPXE(r));
                return true;
            }
        }

        [WebMethod]
        public bool ClearLastPXEAdvertisementForComputer(string ComputerName, string MacAddress, string SiteCode)
        {
            lock (Sync) return ClearPXE(FindResource(SiteOf(SiteCode), ComputerName, null, MacAddress));
        }

        [WebMethod]
        public bool ClearLastPXEAdvertisementForComputerByID(int ResourceID, string SiteCode)
        {
            lock (Sync) return ClearPXE(FindResource(SiteOf(SiteCode), ResourceID));
        }

        [WebMethod]
        public bool DeleteComputerAssociation(string SourceComputerName, string SourceMacAddress, string TargetComputerName, string TargetMacAddress, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return Associate(site, FindResource(site, SourceComputerName, null, SourceMacAddress), FindResource(site, TargetComputerName, null, TargetMacAddress), false);
            }
        }

        [WebMethod]
        public bool DeleteComputerAssociationByID(int SourceResourceID, int TargetResourceID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return Associate(site, FindResource(site, SourceResourceID), FindResource(site, TargetResourceID), false);
            }
        }

        [WebMethod]
        public string[] GetAdvertisementsFiltered(string FilterProperty, string FilterValue, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return site == null ? new string[0] : Filter(site.Advertisements, FilterProperty, FilterValue).Select(Line).ToArray();
            }
        }

        // The site a client at IPAddress is assigned to: the site whose boundaries hold the address.
        [WebMethod]
        public string GetAssignedSiteByIP(string IPAddress, string SiteCode)
        {
            lock (Sync)
            {
                if (SiteOf(SiteCode) == null) return "";
                // Only subnet boundaries are matched here, and only against the in-memory site
                // list, whereas a real site's boundaries can also be IP address ranges, IPv6
                // prefixes or Active Directory sites.
                SmsSite s = Sites.FirstOrDefault(x => x.Boundaries.Any(b => ActiveDirectory.InSubnet(IPAddress, b)));
                return s == null ? "" : s.Code;
            }
        }

        [WebMethod]
        public string[] GetCollectionMembers(string CollectionID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                Collection c = FindCollection(site, CollectionID);
                return c == null ? new string[0] : site.Resources.Where(r => c.Members.Contains(r.ResourceID)).Select(r => r.Name).ToArray();
            }
        }

        [WebMethod]
        public string[] GetCollectionsFiltered(string FilterProperty, string FilterValue, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return site == null ? new string[0] : Filter(site.Collections, FilterProperty, FilterValue).Select(Line).ToArray();
            }
        }

        [WebMethod]
        public string GetComputerName(string SMBIOSGUID, string MacAddress, string SiteCode)
        {
            lock (Sync)
            {
                Resource r = FindResource(SiteOf(SiteCode), null, SMBIOSGUID, MacAddress);
                return r == null ? "" : r.Name;
            }
        }

        [WebMethod]
        public string GetComputerNameByID(string ResourceID, string SiteCode)
        {
            int id;
            if (!int.TryParse((ResourceID ?? "").Trim(), out id)) return "";
            lock (Sync)
            {
                Resource r = FindResource(SiteOf(SiteCode), id);
                return r == null ? "" : r.Name;
            }
        }

        [WebMethod]
        public string[] GetOSDAdvertisementsFiltered(string FilterProperty, string FilterValue, string SiteCode)
        {
            lock (Sync) return Filter(OSDAdvertisements(SiteOf(SiteCode)), FilterProperty, FilterValue).Select(Line).ToArray();
        }

        [WebMethod]
        public string[] GetOSDAvertisements(string SiteCode)
        {
            lock (Sync) return OSDAdvertisements(SiteOf(SiteCode)).Select(Line).ToArray();
        }

        [WebMethod]
        public string[] GetOSDCollections(string SiteCode)
        {
            lock (Sync) return OSDCollections(SiteOf(SiteCode)).Select(Line).ToArray();
        }

        [WebMethod]
        public string[] GetOSDCollectionsFiltered(string FilterProperty, string FilterValue, string SiteCode)
        {
            lock (Sync) return Filter(OSDCollections(SiteOf(SiteCode)), FilterProperty, FilterValue).Select(Line).ToArray();
        }

        // OSD task sequences are the ones that start from a boot image.
        [WebMethod]
        public string[] GetOSDTaskSequences(string SiteCode)
        {
            lock (Sync) return TaskSequences(SiteOf(SiteCode), true).Select(Line).ToArray();
        }

        [WebMethod]
        public string[] GetOSDTaskSequencesFiltered(string FilterProperty, string FilterValue, string SiteCode)
        {
            lock (Sync) return Filter(TaskSequences(SiteOf(SiteCode), true), FilterProperty, FilterValue).Select(Line).ToArray();
        }

        [WebMethod]
        public int GetResourceID(string SMBIOSGUID, string MacAddress, string SiteCode)
        {
            lock (Sync)
            {
                Resource r = FindResource(SiteOf(SiteCode), null, SMBIOSGUID, MacAddress);
                return r == null ? 0 : r.ResourceID;
            }
        }

        // The packages the site's task sequences refer to.
        [WebMethod]
        public string[] GetTaskSequencePackages(string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                if (site == null) return new string[0];
                List<string> ids = TaskSequences(site, false).SelectMany(t => t.References).Distinct().ToList();
                return site.Packages.Where(p => ids.Contains(p.PackageID)).Select(Line).ToArray();
            }
        }

        [WebMethod]
        public string[] GetTaskSequenceReferencesStatus(string PackageID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                Package ts = TaskSequences(site, false).FirstOrDefault(t => Same(t.PackageID, PackageID));
                if (ts == null) return new string[0];
                return ts.References.Select(id => site.Packages.First(p => p.PackageID == id)).Select(p => Line(p) + ";" + p.State).ToArray();
            }
        }

        [WebMethod]
        public string[] GetTaskSequences(string SiteCode)
        {
            lock (Sync) return TaskSequences(SiteOf(SiteCode), false).Select(Line).ToArray();
        }

        [WebMethod]
        public string[] GetTaskSequencesFiltered(string FilterProperty, string FilterValue, string SiteCode)
        {
            lock (Sync) return Filter(TaskSequences(SiteOf(SiteCode), false), FilterProperty, FilterValue).Select(Line).ToArray();
        }

        [WebMethod]
        public bool HasAdvertisement(string ComputerName, string MacAddress, string AdvertisementID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                Resource r = FindResource(site, ComputerName, null, MacAddress);
                Advertisement a = site == null ? null : site.Advertisements.FirstOrDefault(x => Same(x.AdvertisementID, AdvertisementID));
                Collection c = a == null ? null : FindCollection(site, a.CollectionID);
                return r != null && c != null && c.Members.Contains(r.ResourceID);
            }
        }

        [WebMethod]
        public bool HasOSDAdvertisement(string ComputerName, string MacAddress, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return HasOSD(site, FindResource(site, ComputerName, null, MacAddress), null);
            }
        }

        [WebMethod]
        public bool HasOSDAdvertisementByCollectionID(string ComputerName, string MacAddress, string CollectionID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return HasOSD(site, FindResource(site, ComputerName, null, MacAddress), CollectionID ?? "");
            }
        }

        [WebMethod]
        public bool HasOSDAdvertisementByID(int ResourceID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return HasOSD(site, FindResource(site, ResourceID), null);
            }
        }

        [WebMethod]
        public bool IsComputerKnown(string SMBIOSGUID, string MacAddress, string SiteCode)
        {
            lock (Sync) return FindResource(SiteOf(SiteCode), null, SMBIOSGUID, MacAddress) != null;
        }

        // No collection here has subcollections, so IncludeSubcollections changes nothing.
        [WebMethod]
        public bool RefreshCollection(string CollectionID, bool IncludeSubcollections, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                Collection c = FindCollection(site, CollectionID);
                if (c == null) return false;
                c.LastRefreshTime = DateTime.Now;
                return true;
            }
        }

        [WebMethod]
        public bool RemoveComputerFromCollection(string ComputerName, string MacAddress, string CollectionID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return RemoveMember(site, FindResource(site, ComputerName, null, MacAddress), CollectionID);
            }
        }

        [WebMethod]
        public bool RemoveComputerFromCollectionByID(int ResourceID, string CollectionID, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                return RemoveMember(site, FindResource(site, ResourceID), CollectionID);
            }
        }

        // ComputerName may use % or *; one line per computer: ResourceID;Name;MacAddress;SMBIOSGUID;Approved;LastPXEAdvertisementID.
        [WebMethod]
        public string[] SearchComputerByName(string ComputerName, string SiteCode)
        {
            lock (Sync)
            {
                SmsSite site = SiteOf(SiteCode);
                if (site == null) return new string[0];
                return Filter(site.Resources, "Name", (ComputerName ?? "").Replace('*', '%'))
                    .Select(r => r.ResourceID + ";" + r.Name + ";" + r.MacAddress + ";" + r.SMBIOSGUID + ";" + r.Approved + ";" + r.LastPXEAdvertisementID).ToArray();
            }
        }
    }
}
