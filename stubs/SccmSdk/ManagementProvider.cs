// Stands in for the SCCM SDK (Microsoft.ConfigurationManagement.ManagementProvider and its WqlQueryEngine), which cannot be
// had: the members PreStagedComputers calls, working on the site's store (SiteStore.cs). SMS_Site.ImportMachineEntry adds a
// system, SMS_Collection.AddMembershipRule (SMS_CollectionRuleDirect) makes it a member, SMS_StateMigration.AddAssociation
// records a source/restore pair, and WQL queries read them back.
using System;
using System.Collections;
using System.Collections.Generic;

namespace Microsoft.ConfigurationManagement.ManagementProvider
{
    public class SmsNamedValuesDictionary : Dictionary<string, object>
    {
    }

    public class SmsException : Exception
    {
        public SmsException(string message) : base(message)
        {
        }
    }

    // An object of the site (an instance, an embedded object, a method's out-parameters; it enumerates itself) or a query's
    // result (it enumerates the objects found); this[name] is one property of an object, read and set through its values.
    public interface IResultObject : IEnumerable, IDisposable
    {
        IResultObject this[string name] { get; }
        string StringValue { get; set; }
        int IntegerValue { get; set; }
        IResultObject ExecuteMethod(string methodName, Dictionary<string, object> methodParameters);
    }
}

namespace Microsoft.ConfigurationManagement.ManagementProvider.WqlQueryEngine
{
    public class WqlConnectionManager : IDisposable
    {
        readonly WqlQueryProcessor queryProcessor = new WqlQueryProcessor();

        /// <summary>
        /// The dictionary is ignored here, so named values set on it reach nothing, unlike the
        /// SDK's connection manager, which keeps it as its named values.
        /// </summary>
        public WqlConnectionManager(SmsNamedValuesDictionary namedValueDictionary)
        {
        }

        public WqlQueryProcessor QueryProcessor
        {
            get { return queryProcessor; }
        }

        // The site's provider is its store on this machine: connecting opens it.
        public bool Connect(string configMgrServerPath)
        {
            // The server path is ignored and the site database from the SCCMDB connection string
            // is opened instead, unlike the SDK, which connects to the SMS Provider over WMI at
            // that path.
            SiteStore.Open().Dispose();
            return true;
        }

        public bool Connect(string configMgrServerPath, string userName, string userPassword)
        {
            // User name and password are dropped here, unlike the SDK, which connects with those
            // credentials.
            return Connect(configMgrServerPath);
        }

        public IResultObject ExecuteMethod(string methodClass, string methodName, Dictionary<string, object> methodParameters)
        {
            var outParameters = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase) { { "ReturnValue", 0 } };
            switch (methodClass + "." + methodName)
            {
                case "SMS_Site.ImportMachineEntry":
                    outParameters["ResourceID"] = SiteStore.Query(
                        "INSERT INTO v_R_System (Name, NetbiosName, SMBIOSGUID, MACAddresses) VALUES (@p0, @p0, @p1, @p2) " +
                        "SELECT CAST(SCOPE_IDENTITY() AS int) AS ResourceID",
                        methodParameters["NetbiosName"], methodParameters["SMBIOSGUID"], methodParameters["MACAddress"])[0]["ResourceID"];
                    break;
                case "SMS_StateMigration.AddAssociation":
                    SiteStore.Query("INSERT INTO v_StateMigration (SourceClientResourceID, RestoreClientResourceID) VALUES (@p0, @p1)",
                        Convert.ToInt32(methodParameters["SourceClientResourceID"]), Convert.ToInt32(methodParameters["RestoreClientResourceID"]));
                    break;
                default:
                    throw new SmsException("No method " + methodName + " in class " + methodClass);
            }
            return new WqlResultObject("__PARAMETERS", outParameters);
        }

        // objectPath: Class.Key='value'
        public IResultObject GetInstance(string objectPath)
        {
            var className = objectPath.Substring(0, objectPath.IndexOf('.'));
            var key = objectPath.Substring(className.Length + 1, objectPath.IndexOf('=') - className.Length - 1);
            var rows = SiteStore.Query("SELECT * FROM " + SiteStore.Table(className) + " WHERE " + key + " = @p0",
                objectPath.Substring(objectPath.IndexOf('=') + 1).Trim('\'', '"'));
            if (rows.Count == 0) throw new SmsException("Not found: " + objectPath);
            return new WqlResultObject(className, rows[0]);
        }

        public IResultObject CreateEmbeddedObjectInstance(string propertyPath)
        {
            return new WqlResultObject(propertyPath, new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase));
        }

        public void Dispose()
        {
        }
    }

    public class WqlQueryProcessor
    {
        public IResultObject ExecuteQuery(string query)
        {
            var objects = new List<WqlResultObject>();
            foreach (var row in SiteStore.Wql(query)) objects.Add(new WqlResultObject(null, row));
            return new WqlResultObject(null, null, null, objects);
        }
    }

    class WqlResultObject : IResultObject
    {
        readonly string className;
        readonly Dictionary<string, object> properties;
        readonly string propertyName;             // this[name]: one property of the object, sharing its properties
        readonly List<WqlResultObject> objects;   // a query's result

        internal WqlResultObject(string className, Dictionary<string, object> properties, string propertyName = null,
            List<WqlResultObject> objects = null)
        {
            this.className = className;
            this.properties = properties;
            this.propertyName = propertyName;
            this.objects = objects;
        }

        public IResultObject this[string name]
        {
            get { return new WqlResultObject(className, properties, name); }
        }

        public string StringValue
        {
            get { return Convert.ToString(properties[propertyName]); }
            set { properties[propertyName] = value; }
        }

        public int IntegerValue
        {
            get { return Convert.ToInt32(properties[propertyName]); }
            set { properties[propertyName] = value; }
        }

        public IResultObject ExecuteMethod(string methodName, Dictionary<string, object> methodParameters)
        {
            // Only SMS_Collection.AddMembershipRule can be called on an object here, and its
            // ReturnValue is always 0, whereas the SDK runs whatever method the WMI class defines.
            if (className != "SMS_Collection" || methodName != "AddMembershipRule")
                throw new SmsException("No method " + methodName + " in class " + className);
            var rule = (WqlResultObject)methodParameters["collectionRule"];
            SiteStore.Query("INSERT INTO v_FullCollectionMembership (CollectionID, ResourceID) VALUES (@p0, @p1)",
                properties["CollectionID"], rule.properties["ResourceID"]);
            return new WqlResultObject("__PARAMETERS", new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase) { { "ReturnValue", 0 } });
        }

        public IEnumerator GetEnumerator()
        {
            return (objects ?? new List<WqlResultObject> { this }).GetEnumerator();
        }

        public void Dispose()
        {
        }
    }
}
