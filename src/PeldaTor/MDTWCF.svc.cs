using System.Data.Services;
using System.Data.Services.Common;
using System.ServiceModel.Web;
using System.Web;

namespace PeldaTor
{
    public class MDTWCF : DataService<MDT2010U1Entities>
    {
        // This method is called only once to initialize service-wide policies.
        public static void InitializeService(DataServiceConfiguration config)
        {
            config.SetEntitySetAccessRule("*", EntitySetRights.AllRead);
            config.DataServiceBehavior.MaxProtocolVersion = DataServiceProtocolVersion.V2;
        }
    }
}
