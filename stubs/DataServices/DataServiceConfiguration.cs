// Stands in for System.Data.Services.DataServiceConfiguration, DataServiceBehavior and EntitySetRights (WCF Data Services,
// server side; Mono's System.Data.Services only throws): the access rules and protocol version a service's
// InitializeService sets, which DataService<T> honours.
using System.Collections.Generic;
using System.Data.Services.Common;

namespace System.Data.Services
{
    [Flags]
    public enum EntitySetRights
    {
        None = 0,
        ReadSingle = 1,
        ReadMultiple = 2,
        AllRead = ReadSingle | ReadMultiple
    }

    public sealed class DataServiceBehavior
    {
        public DataServiceProtocolVersion MaxProtocolVersion { get; set; }
    }

    public sealed class DataServiceConfiguration
    {
        readonly Dictionary<string, EntitySetRights> rules = new Dictionary<string, EntitySetRights>();

        internal DataServiceConfiguration()
        {
            DataServiceBehavior = new DataServiceBehavior();
        }

        public DataServiceBehavior DataServiceBehavior { get; private set; }

        // name is an entity set's name or "*" for every set without a rule of its own.
        public void SetEntitySetAccessRule(string name, EntitySetRights rights)
        {
            rules[name] = rights;
        }

        internal EntitySetRights RightsOf(string entitySet)
        {
            EntitySetRights rights;
            if (rules.TryGetValue(entitySet, out rights) || rules.TryGetValue("*", out rights))
                return rights;
            return EntitySetRights.None;
        }
    }
}
