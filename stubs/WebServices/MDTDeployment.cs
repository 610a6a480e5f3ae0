// Stand-in for the MDT deployment web service (over the MDT database) that MDTWSTool calls through its proxy
// MDTWebServiceMDT.MDTDeployment (namespace http://deploymentservice.example/Deployment): computers, locations with their
// default gateways, make/models and roles (the objects settings hang on, Type C, L, M or R), packages, applications,
// administrators, settings, role and package mappings and SCCM task sequences, kept in memory while the host runs.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Web.Services;
using System.Xml.Serialization;

namespace WebServices
{
    public class ComputerIdentity
    {
        public int ID;
        public string Description;
        public string AssetTag;
        public string UUID;
        public string SerialNumber;
        public string MacAddress;
    }

    [WebService(Namespace = "http://deploymentservice.example/Deployment")]
    public class MDTDeployment : WebService
    {
        class Named
        {
            public int ID;
            public string Name, Model = "";
            public List<string> Gateways = new List<string>();
        }

        class TaskSequence
        {
            public int ID;
            public string TaskSequenceID, Name, Description, Version, SiteCode;
            public bool Enabled;

            public string Line
            {
                get { return ID + ";" + TaskSequenceID + ";" + Name + ";" + Description + ";" + Version + ";" + SiteCode + ";" + Enabled; }
            }
        }

        // What the Settings tables hold for one object (Type + ID).
        class ObjectSettings
        {
            public Dictionary<string, string> Settings = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            public Dictionary<string, string> Custom = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            public List<string> Roles = new List<string>(), Packages = new List<string>(), Applications = new List<string>(), Administrators = new List<string>();
        }

        // The columns of the Settings table; other names are custom settings.
        static readonly string[] SettingNames = { "OSInstall", "OSDComputerName", "TaskSequenceID", "JoinDomain", "JoinWorkgroup",
            "MachineObjectOU", "DomainAdmin", "DomainAdminDomain", "TimeZoneName", "UserLocale", "KeyboardLocale", "UILanguage",
            "SkipWizard", "SkipCapture", "BackupShare", "BackupDir", "SLShare", "EventService", "OrgName", "FullName", "Home_Page" };
        static readonly Dictionary<string, string> DefaultSettings = new Dictionary<string, string> { { "OSInstall", "YES" }, { "SkipCapture", "YES" } };

        static readonly object Sync = new object();
        static readonly List<ComputerIdentity> Computers = new List<ComputerIdentity>();
        static readonly List<Named> Locations = new List<Named>(), MakeModels = new List<Named>(), Roles = new List<Named>(), Packages = new List<Named>();
        static readonly List<KeyValuePair<int, string>> RoleMappings = new List<KeyValuePair<int, string>>();
        static readonly List<KeyValuePair<string, string>> PackageMappings = new List<KeyValuePair<string, string>>();
        static readonly Dictionary<string, ObjectSettings> Objects = new Dictionary<string, ObjectSettings>();
        static readonly List<TaskSequence> TaskSequences = new List<TaskSequence>();
        static readonly Dictionary<string, int> LastID = new Dictionary<string, int>();

        static int NextID(string table)
        {
            int id;
            LastID.TryGetValue(table, out id);
            return LastID[table] = id + 1;
        }

        static bool Same(string a, string b)
        {
            return string.Equals((a ?? "").Trim(), (b ?? "").Trim(), StringComparison.OrdinalIgnoreCase);
        }

        static string Mac(string mac)
        {
            return (mac ?? "").Trim().Replace('-', ':').ToUpperInvariant();
        }

        // Type is C (computer), L (location), M (make/model) or R (role); a whole word is read by its first letter.
        static string Key(int id, string type)
        {
            return char.ToUpperInvariant(((type ?? "").Trim() + "?")[0]) + ":" + id;
        }

        static bool Exists(int id, string type)
        {
            switch (Key(id, type)[0])
            {
                case 'C': return Computers.Any(c => c.ID == id);
                case 'L': return Locations.Any(l => l.ID == id);
                case 'M': return MakeModels.Any(m => m.ID == id);
                case 'R': return Roles.Any(r => r.ID == id);
            }
            return false;
        }

        // The object's settings, made on first use; null when there is no such object.
        static ObjectSettings SettingsOf(int id, string type)
        {
            if (!Exists(id, type)) return null;
            ObjectSettings s;
            if (!Objects.TryGetValue(Key(id, type), out s)) Objects[Key(id, type)] = s = new ObjectSettings();
            return s;
        }

        static void Forget(int id, char type)
        {
            Objects.Remove(type + ":" + id);
        }

        static bool AddTo(List<string> list, string value)
        {
            if (list == null || string.IsNullOrEmpty(value) || list.Any(v => Same(v, value))) return false;
            list.Add(value.Trim());
            return true;
        }

        static string RemoveFrom(List<string> list, string value)
        {
            if (list == null) return "";
            List<string> gone = list.Where(v => value == null || Same(v, value)).ToList();
            list.RemoveAll(gone.Contains);
            return string.Join("\n", gone);
        }

        static Named Find(List<Named> table, int id)
        {
            return table.FirstOrDefault(n => n.ID == id);
        }

        static Named Find(List<Named> table, string name)
        {
            return table.FirstOrDefault(n => Same(n.Name, name));
        }

        static int Add(List<Named> table, string tableName, string name)
        {
            if (string.IsNullOrEmpty(name)) return 0;
            Named n = Find(table, name);
            if (n == null) table.Add(n = new Named { ID = NextID(tableName), Name = name.Trim() });
            return n.ID;
        }

        static string Line(Named n)
        {
            return n.ID + ";" + n.Name;
        }

        // MDT finds a computer by any of the identifiers given.
        static ComputerIdentity FindComputer(string serialNumber, string assetTag, string macAddress, string uuid)
        {
            return Computers.FirstOrDefault(c => (!string.IsNullOrEmpty(serialNumber) && Same(c.SerialNumber, serialNumber))
                || (!string.IsNullOrEmpty(assetTag) && Same(c.AssetTag, assetTag))
                || (!string.IsNullOrEmpty(macAddress) && Mac(c.MacAddress) == Mac(macAddress))
                || (!string.IsNullOrEmpty(uuid) && Same(c.UUID, uuid)));
        }

        static void Set(ComputerIdentity c, string serialNumber, string assetTag, string macAddress, string uuid, string description)
        {
            c.SerialNumber = (serialNumber ?? "").Trim();
            c.AssetTag = (assetTag ?? "").Trim();
            c.MacAddress = (macAddress ?? "").Trim();
            c.UUID = (uuid ?? "").Trim();
            c.Description = description ?? "";
        }

        static string RemoveRole(Named role)
        {
            if (role == null) return "";
            Roles.Remove(role);
            Forget(role.ID, 'R');
            RoleMappings.RemoveAll(m => m.Key == role.ID);
            foreach (ObjectSettings s in Objects.Values) s.Roles.RemoveAll(r => Same(r, role.Name));
            return Line(role);
        }

        static string RemovePackage(Named package)
        {
            if (package == null) return "";
            Packages.Remove(package);
            foreach (ObjectSettings s in Objects.Values) s.Packages.RemoveAll(p => Same(p, package.Name));
            return Line(package);
        }

        static string RemoveLocation(Named location)
        {
            if (location == null) return "";
            Locations.Remove(location);
            Forget(location.ID, 'L');
            return Line(location);
        }

        static string RemoveMakeModel(Named makeModel)
        {
            if (makeModel == null) return "";
            MakeModels.Remove(makeModel);
            Forget(makeModel.ID, 'M');
            return makeModel.ID + ";" + makeModel.Name + ";" + makeModel.Model;
        }

        // ---- computers

        [WebMethod]
        public int AddComputer(string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description)
        {
            lock (Sync)
            {
                ComputerIdentity c = new ComputerIdentity { ID = NextID("Computer") };
                Set(c, SerialNumber, AssetTag, MacAddress, UUID, Description);
                Computers.Add(c);
                return c.ID;
            }
        }

        [WebMethod]
        public ComputerIdentity GetComputer(int ComputerID)
        {
            lock (Sync) return Computers.FirstOrDefault(c => c.ID == ComputerID);
        }

        [WebMethod]
        public ComputerIdentity[] GetComputers()
        {
            lock (Sync) return Computers.ToArray();
        }

        [WebMethod]
        public int GetComputerID(string SerialNumber, string AssetTag, string MacAddress, string UUID)
        {
            lock (Sync)
            {
                ComputerIdentity c = FindComputer(SerialNumber, AssetTag, MacAddress, UUID);
                return c == null ? 0 : c.ID;
            }
        }

        [WebMethod]
        public string[] GetComputerRoles(string SerialNumber, string AssetTag, string MacAddress, string UUID)
        {
            lock (Sync)
            {
                ComputerIdentity c = FindComputer(SerialNumber, AssetTag, MacAddress, UUID);
                return c == null ? new string[0] : SettingsOf(c.ID, "C").Roles.ToArray();
            }
        }

        // The first computer one of whose identifiers or description is SearchValue.
        [WebMethod]
        public int SearchComputerID(string SearchValue)
        {
            lock (Sync)
            {
                ComputerIdentity c = FindComputer(SearchValue, SearchValue, SearchValue, SearchValue)
                    ?? Computers.FirstOrDefault(x => !string.IsNullOrEmpty(SearchValue) && Same(x.Description, SearchValue));
                return c == null ? 0 : c.ID;
            }
        }

        [WebMethod]
        [return: XmlElement("MDTID")]
        public int UpdateComputer(string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description)
        {
            lock (Sync)
            {
                ComputerIdentity c = FindComputer(SerialNumber, AssetTag, MacAddress, UUID);
                if (c == null) return 0;
                Set(c, SerialNumber, AssetTag, MacAddress, UUID, Description);
                return c.ID;
            }
        }

        [WebMethod]
        public int UpdateComputerByID(int ComputerID, string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description)
        {
            lock (Sync)
            {
                ComputerIdentity c = Computers.FirstOrDefault(x => x.ID == ComputerID);
                if (c == null) return 0;
                Set(c, SerialNumber, AssetTag, MacAddress, UUID, Description);
                return c.ID;
            }
        }

        // ---- locations and default gateways

        [WebMethod]
        public int AddLocation(string Location)
        {
            lock (Sync) return Add(Locations, "Location", Location);
        }

        [WebMethod]
        public string DeleteLocation(string Location)
        {
            lock (Sync) return RemoveLocation(Find(Locations, Location));
        }

        [WebMethod]
        public string DeleteLocationByID(int LocationID)
        {
            lock (Sync) return RemoveLocation(Find(Locations, LocationID));
        }

        [WebMethod]
        public string GetLocation(int LocationID)
        {
            lock (Sync)
            {
                Named l = Find(Locations, LocationID);
                return l == null ? "" : l.Name;
            }
        }

        [WebMethod]
        public int GetLocationID(string Location)
        {
            lock (Sync)
            {
                Named l = Find(Locations, Location);
                return l == null ? 0 : l.ID;
            }
        }

        [WebMethod]
        public string[] GetLocations()
        {
            lock (Sync) return Locations.Select(Line).ToArray();
        }

        [WebMethod]
        public int UpdateLocation(int LocationID, string Location)
        {
            lock (Sync)
            {
                Named l = Find(Locations, LocationID);
                if (l == null || string.IsNullOrEmpty(Location)) return 0;
                l.Name = Location.Trim();
                return l.ID;
            }
        }

        // A default gateway belongs to one location; returns that location's ID, or 0.
        [WebMethod]
        public int AddDefaultGateway(int LocationID, string DefaultGateway)
        {
            lock (Sync)
            {
                Named l = Find(Locations, LocationID);
                if (l == null || Locations.Any(x => x.Gateways.Any(g => Same(g, DefaultGateway))) || !AddTo(l.Gateways, DefaultGateway)) return 0;
                return l.ID;
            }
        }

        [WebMethod]
        public string DeleteDefaultGateway(string DefaultGateway)
        {
            lock (Sync) return string.Join("\n", Locations.Select(l => RemoveFrom(l.Gateways, DefaultGateway)).Where(g => g != ""));
        }

        // One line per gateway: LocationID;Location;DefaultGateway.
        [WebMethod]
        public string[] GetDefaultGateways()
        {
            lock (Sync) return Locations.SelectMany(l => l.Gateways.Select(g => Line(l) + ";" + g)).ToArray();
        }

        [WebMethod]
        public string[] GetDefaultGatewaysForLocation(int LocationID)
        {
            lock (Sync)
            {
                Named l = Find(Locations, LocationID);
                return l == null ? new string[0] : l.Gateways.ToArray();
            }
        }

        // ---- make/models

        [WebMethod]
        public int AddMakeModel(string Make, string Model)
        {
            lock (Sync)
            {
                if (string.IsNullOrEmpty(Make) || string.IsNullOrEmpty(Model)) return 0;
                Named m = MakeModels.FirstOrDefault(x => Same(x.Name, Make) && Same(x.Model, Model));
                if (m == null) MakeModels.Add(m = new Named { ID = NextID("MakeModel"), Name = Make.Trim(), Model = Model.Trim() });
                return m.ID;
            }
        }

        [WebMethod]
        public string DeleteMakeModel(string Make, string Model)
        {
            lock (Sync) return RemoveMakeModel(MakeModels.FirstOrDefault(x => Same(x.Name, Make) && Same(x.Model, Model)));
        }

        [WebMethod]
        public string DeleteMakeModelByID(int MakeModelID)
        {
            lock (Sync) return RemoveMakeModel(Find(MakeModels, MakeModelID));
        }

        // Make;Model
        [WebMethod]
        public string GetMakeModel(int MakeModelID)
        {
            lock (Sync)
            {
                Named m = Find(MakeModels, MakeModelID);
                return m == null ? "" : m.Name + ";" + m.Model;
            }
        }

        [WebMethod]
        public int GetMakeModelID(string Make, string Model)
        {
            lock (Sync)
            {
                Named m = MakeModels.FirstOrDefault(x => Same(x.Name, Make) && Same(x.Model, Model));
                return m == null ? 0 : m.ID;
            }
        }

        [WebMethod]
        public string[] GetMakeModels()
        {
            lock (Sync) return MakeModels.Select(m => m.ID + ";" + m.Name + ";" + m.Model).ToArray();
        }

        [WebMethod]
        public int UpdateMakeModel(int MakeModelID, string Make, string Model)
        {
            lock (Sync)
            {
                Named m = Find(MakeModels, MakeModelID);
                if (m == null || string.IsNullOrEmpty(Make) || string.IsNullOrEmpty(Model)) return 0;
                m.Name = Make.Trim();
                m.Model = Model.Trim();
                return m.ID;
            }
        }

        // ---- roles and role mappings

        [WebMethod]
        public int AddRole(string Role)
        {
            lock (Sync) return Add(Roles, "Role", Role);
        }

        [WebMethod]
        public string DeleteRole(string Role)
        {
            lock (Sync) return RemoveRole(Find(Roles, Role));
        }

        [WebMethod]
        public string DeleteRoleByID(int RoleID)
        {
            lock (Sync) return RemoveRole(Find(Roles, RoleID));
        }

        [WebMethod]
        public string GetRole(int RoleID)
        {
            lock (Sync)
            {
                Named r = Find(Roles, RoleID);
                return r == null ? "" : r.Name;
            }
        }

        [WebMethod]
        public int GetRoleID(string Role)
        {
            lock (Sync)
            {
                Named r = Find(Roles, Role);
                return r == null ? 0 : r.ID;
            }
        }

        [WebMethod]
        public string[] GetRoles()
        {
            lock (Sync) return Roles.Select(Line).ToArray();
        }

        // Returns the role's ID, or "" when there is no such role.
        [WebMethod]
        public string UpdateRole(int RoleID, string Role)
        {
            lock (Sync)
            {
                Named r = Find(Roles, RoleID);
                if (r == null || string.IsNullOrEmpty(Role)) return "";
                foreach (ObjectSettings s in Objects.Values)
                    for (int i = 0; i < s.Roles.Count; i++) if (Same(s.Roles[i], r.Name)) s.Roles[i] = Role.Trim();
                r.Name = Role.Trim();
                return r.ID.ToString();
            }
        }

        [WebMethod]
        public bool AddRoleToObject(int ID, string Type, string Role)
        {
            lock (Sync)
            {
                Named r = Find(Roles, Role);
                ObjectSettings s = SettingsOf(ID, Type);
                return r != null && s != null && AddTo(s.Roles, r.Name);
            }
        }

        [WebMethod]
        public bool AddRoleToObjectByID(int ID, string Type, int RoleID)
        {
            lock (Sync)
            {
                Named r = Find(Roles, RoleID);
                ObjectSettings s = SettingsOf(ID, Type);
                return r != null && s != null && AddTo(s.Roles, r.Name);
            }
        }

        [WebMethod]
        public string DeleteAllRolesFromObject(int ID, string Type)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return RemoveFrom(s == null ? null : s.Roles, null);
            }
        }

        [WebMethod]
        public string DeleteRoleFromObject(int ID, string Type, string Role)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return RemoveFrom(s == null ? null : s.Roles, Role ?? "");
            }
        }

        [WebMethod]
        public string DeleteRoleFromObjectByID(int ID, string Type, int RoleID)
        {
            lock (Sync)
            {
                Named r = Find(Roles, RoleID);
                ObjectSettings s = SettingsOf(ID, Type);
                return r == null ? "" : RemoveFrom(s == null ? null : s.Roles, r.Name);
            }
        }

        [WebMethod]
        public bool AddRoleMapping(int RoleID, string ARPName)
        {
            lock (Sync)
            {
                if (Find(Roles, RoleID) == null || string.IsNullOrEmpty(ARPName) || RoleMappings.Any(m => m.Key == RoleID && Same(m.Value, ARPName))) return false;
                RoleMappings.Add(new KeyValuePair<int, string>(RoleID, ARPName.Trim()));
                return true;
            }
        }

        [WebMethod]
        public string DeleteRoleMapping(int RoleID, string ARPName)
        {
            lock (Sync)
            {
                List<KeyValuePair<int, string>> gone = RoleMappings.Where(m => m.Key == RoleID && Same(m.Value, ARPName)).ToList();
                RoleMappings.RemoveAll(gone.Contains);
                return string.Join("\n", gone.Select(m => m.Key + ";" + m.Value));
            }
        }

        [WebMethod]
        public string DeleteAllRoleMappings(int RoleID)
        {
            lock (Sync)
            {
                List<KeyValuePair<int, string>> gone = RoleMappings.Where(m => m.Key == RoleID).ToList();
                RoleMappings.RemoveAll(gone.Contains);
                return string.Join("\n", gone.Select(m => m.Key + ";" + m.Value));
            }
        }

        // One line per mapping: RoleID;Role;ARPName.
        [WebMethod]
        public string[] GetRoleMappings()
        {
            lock (Sync) return RoleMappings.Select(m => Line(Find(Roles, m.Key)) + ";" + m.Value).ToArray();
        }

        [WebMethod]
        public string[] GetRoleMappingsForRole(int RoleID)
        {
            lock (Sync) return RoleMappings.Where(m => m.Key == RoleID).Select(m => m.Value).ToArray();
        }

        // ---- packages and package mappings

        [WebMethod]
        public int AddPackage(string Package)
        {
            lock (Sync) return Add(Packages, "Package", Package);
        }

        [WebMethod]
        public string DeletePackage(string Package)
        {
            lock (Sync) return RemovePackage(Find(Packages, Package));
        }

        [WebMethod]
        public string DeletePackageByID(int PackageID)
        {
            lock (Sync) return RemovePackage(Find(Packages, PackageID));
        }

        [WebMethod]
        public string GetPackage(int PackageID)
        {
            lock (Sync)
            {
                Named p = Find(Packages, PackageID);
                return p == null ? "" : p.Name;
            }
        }

        [WebMethod]
        public int GetPackageID(string Package)
        {
            lock (Sync)
            {
                Named p = Find(Packages, Package);
                return p == null ? 0 : p.ID;
            }
        }

        [WebMethod]
        public string[] GetPackages()
        {
            lock (Sync) return Packages.Select(Line).ToArray();
        }

        [WebMethod]
        public int UpdatePackage(int PackageID, string Package)
        {
            lock (Sync)
            {
                Named p = Find(Packages, PackageID);
                if (p == null || string.IsNullOrEmpty(Package)) return 0;
                foreach (ObjectSettings s in Objects.Values)
                    for (int i = 0; i < s.Packages.Count; i++) if (Same(s.Packages[i], p.Name)) s.Packages[i] = Package.Trim();
                p.Name = Package.Trim();
                return p.ID;
            }
        }

        [WebMethod]
        public bool AddPackageToObject(int ID, string Type, string Package)
        {
            lock (Sync)
            {
                Named p = Find(Packages, Package);
                ObjectSettings s = SettingsOf(ID, Type);
                return p != null && s != null && AddTo(s.Packages, p.Name);
            }
        }

        [WebMethod]
        public bool AddPackageToObjectByID(int ID, string Type, int PackageID)
        {
            lock (Sync)
            {
                Named p = Find(Packages, PackageID);
                ObjectSettings s = SettingsOf(ID, Type);
                return p != null && s != null && AddTo(s.Packages, p.Name);
            }
        }

        [WebMethod]
        public string DeleteAllPackagesFromObject(int ID, string Type)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return RemoveFrom(s == null ? null : s.Packages, null);
            }
        }

        [WebMethod]
        public string DeletePackageFromObject(int ID, string Type, string Package)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return RemoveFrom(s == null ? null : s.Packages, Package ?? "");
            }
        }

        [WebMethod]
        public string DeletePackageFromObjectByID(int ID, string Type, int PackageID)
        {
            lock (Sync)
            {
                Named p = Find(Packages, PackageID);
                ObjectSettings s = SettingsOf(ID, Type);
                return p == null ? "" : RemoveFrom(s == null ? null : s.Packages, p.Name);
            }
        }

        // Maps an installed program (its Add/Remove Programs name) to the packages that replace it.
        [WebMethod]
        public bool AddPackageMapping(string ARPName, string Packages)
        {
            lock (Sync)
            {
                if (string.IsNullOrEmpty(ARPName) || string.IsNullOrEmpty(Packages) || PackageMappings.Any(m => Same(m.Key, ARPName) && Same(m.Value, Packages))) return false;
                PackageMappings.Add(new KeyValuePair<string, string>(ARPName.Trim(), Packages.Trim()));
                return true;
            }
        }

        [WebMethod]
        public string DeletePackageMapping(string ARPName, string Packages)
        {
            lock (Sync)
            {
                List<KeyValuePair<string, string>> gone = PackageMappings.Where(m => Same(m.Key, ARPName) && Same(m.Value, Packages)).ToList();
                PackageMappings.RemoveAll(gone.Contains);
                return string.Join("\n", gone.Select(m => m.Key + ";" + m.Value));
            }
        }

        [WebMethod]
        public string DeleteAllPackageMappings(string ARPName)
        {
            lock (Sync)
            {
                List<KeyValuePair<string, string>> gone = PackageMappings.Where(m => Same(m.Key, ARPName)).ToList();
                PackageMappings.RemoveAll(gone.Contains);
                return string.Join("\n", gone.Select(m => m.Key + ";" + m.Value));
            }
        }

        // ---- settings

        static string Read(Dictionary<string, string> settings, string name)
        {
            string value;
            return settings != null && settings.TryGetValue(name ?? "", out value) ? value : "";
        }

        [WebMethod]
        public string GetSetting(int ID, string Type, string Setting)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return s == null ? "" : Read(s.Settings, Setting);
            }
        }

        // Setting must be a column of the Settings table; returns the value now stored.
        [WebMethod]
        public string SetSetting(int ID, string Type, string Setting, string Value)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                // This stub counts only the 21 names in SettingNames as columns, while the
                // Settings table of the MDT database has many more. A name that is a column in MDT
                // but missing from this list gives "" here and can only be stored through
                // SetCustomSetting.
                string name = SettingNames.FirstOrDefault(n => Same(n, Setting));
                if (s == null || name == null) return "";
                s.Settings[name] = Value ?? "";
                return s.Settings[name];
            }
        }

        [WebMethod]
        public string GetCustomSetting(int ID, string Type, string Setting)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return s == null ? "" : Read(s.Custom, Setting);
            }
        }

        // Setting is any name that is not a column of the Settings table; returns the value now stored.
        [WebMethod]
        public string SetCustomSetting(int ID, string Type, string Setting, string Value)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                if (s == null || string.IsNullOrEmpty(Setting) || SettingNames.Any(n => Same(n, Setting))) return "";
                s.Custom[Setting.Trim()] = Value ?? "";
                return s.Custom[Setting.Trim()];
            }
        }

        // Gives the object the default value of every setting it has no value for.
        [WebMethod]
        public bool AddDefaultSettings(int ID, string Type)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                if (s == null) return false;
                foreach (KeyValuePair<string, string> d in DefaultSettings)
                    if (!s.Settings.ContainsKey(d.Key)) s.Settings[d.Key] = d.Value;
                return true;
            }
        }

        // Returns the settings it removed, one "name=value" line each.
        [WebMethod]
        public string DeleteSettingsFromObject(int ID, string Type)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                if (s == null) return "";
                string gone = string.Join("\n", s.Settings.Concat(s.Custom).Select(x => x.Key + "=" + x.Value));
                s.Settings.Clear();
                s.Custom.Clear();
                return gone;
            }
        }

        // ---- applications and administrators

        [WebMethod]
        public bool AddApplicationToObject(int ID, string Type, string Application)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return s != null && AddTo(s.Applications, Application);
            }
        }

        [WebMethod]
        public string DeleteAllApplicationsFromObject(int ID, string Type)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return RemoveFrom(s == null ? null : s.Applications, null);
            }
        }

        [WebMethod]
        public string DeleteApplicationFromObject(int ID, string Type, string Application)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return RemoveFrom(s == null ? null : s.Applications, Application ?? "");
            }
        }

        [WebMethod]
        public bool AddAdministratorToObject(int ID, string Type, string Administrator)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return s != null && AddTo(s.Administrators, Administrator);
            }
        }

        [WebMethod]
        public string DeleteAllAdministratorsFromObject(int ID, string Type)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return RemoveFrom(s == null ? null : s.Administrators, null);
            }
        }

        [WebMethod]
        public string DeleteAdministratorFromObject(int ID, string Type, string Administrator)
        {
            lock (Sync)
            {
                ObjectSettings s = SettingsOf(ID, Type);
                return RemoveFrom(s == null ? null : s.Administrators, Administrator ?? "");
            }
        }

        // One line per administrator: Type;ID;Administrator.
        [WebMethod]
        public string[] GetAdministrators()
        {
            lock (Sync) return Objects.SelectMany(o => o.Value.Administrators.Select(a => o.Key.Replace(':', ';') + ";" + a)).ToArray();
        }

        // ---- SCCM task sequences (ID;TaskSequenceID;Name;Description;Version;SiteCode;Enabled)

        [WebMethod]
        public int AddSCCMTaskSequence(string TaskSequenceID, string Name, string Description, string Version, string SiteCode, bool Enabled)
        {
            lock (Sync)
            {
                if (string.IsNullOrEmpty(TaskSequenceID)) return 0;
                TaskSequence t = TaskSequences.FirstOrDefault(x => Same(x.TaskSequenceID, TaskSequenceID) && Same(x.SiteCode, SiteCode));
                if (t == null) TaskSequences.Add(t = new TaskSequence { ID = NextID("TaskSequence"), TaskSequenceID = TaskSequenceID.Trim(), SiteCode = (SiteCode ?? "").Trim() });
                t.Name = Name ?? "";
                t.Description = Description ?? "";
                t.Version = Version ?? "";
                t.Enabled = Enabled;
                return t.ID;
            }
        }

        [WebMethod]
        public string DeleteSCCMTaskSequence(int ID)
        {
            lock (Sync)
            {
                TaskSequence t = TaskSequences.FirstOrDefault(x => x.ID == ID);
                if (t == null) return "";
                TaskSequences.Remove(t);
                return t.Line;
            }
        }

        [WebMethod]
        public string GetSCCMTaskSequence(int ID)
        {
            lock (Sync)
            {
                TaskSequence t = TaskSequences.FirstOrDefault(x => x.ID == ID);
                return t == null ? "" : t.Line;
            }
        }

        // The enabled task sequences.
        [WebMethod]
        public string[] GetSCCMTaskSequences()
        {
            lock (Sync) return TaskSequences.Where(t => t.Enabled).Select(t => t.Line).ToArray();
        }

        // The enabled task sequences of one SCCM site.
        [WebMethod]
        public string[] GetAssignedSCCMTaskSequences(string SiteCode)
        {
            lock (Sync) return TaskSequences.Where(t => t.Enabled && Same(t.SiteCode, SiteCode)).Select(t => t.Line).ToArray();
        }

        // Every task sequence, the disabled ones too, one line each.
        [WebMethod]
        public string GetAllSCCMTaskSequences()
        {
            lock (Sync) return string.Join("\n", TaskSequences.Select(t => t.Line));
        }

        [WebMethod]
        public int UpdateSCCMTaskSequence(int ID, string TaskSequenceID, string Name, string Description, string Version, string SiteCode, bool Enabled)
        {
            lock (Sync)
            {
                TaskSequence t = TaskSequences.FirstOrDefault(x => x.ID == ID);
                if (t == null || string.IsNullOrEmpty(TaskSequenceID)) return 0;
                t.TaskSequenceID = TaskSequenceID.Trim();
                t.Name = Name ?? "";
                t.Description = Description ?? "";
                t.Version = Version ?? "";
                t.SiteCode = (SiteCode ?? "").Trim();
                t.Enabled = Enabled;
                return t.ID;
            }
        }
    }
}
