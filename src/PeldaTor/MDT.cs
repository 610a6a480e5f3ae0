using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Web;
using System.Web.Services;

namespace PeldaTor
{
    /// <summary>
    /// RENVATEC 2011 Demo Web Service
    /// </summary>
    [WebService(Namespace = "http://services.example/", Description = "RENVATEC 2011 Demo Web Service")]
    [WebServiceBinding(ConformsTo = WsiProfiles.BasicProfile1_1)]
    [ToolboxItem(false)]
    public class MDT : System.Web.Services.WebService
    {
        /// <summary>
        /// Returns all role identities
        /// </summary>
        [WebMethod]
        public List<RoleIdentity> GetRoles()
        {
            using (var e = new MDT2010U1Entities())
            {
                return e.RoleIdentities.ToList();
            }
        }

        /// <summary>
        /// Returns the roles of the computer with the given MAC address
        /// </summary>
        [WebMethod]
        public List<ComputerRole> GetComputerRoles(string MacAddress)
        {
            using (var e = new MDT2010U1Entities())
            {
                return e.ComputerRoles.Where(c => c.MacAddress == MacAddress).ToList();
            }
        }

        /// <summary>
        /// Returns the package mappings of the computer with the given MAC address
        /// </summary>
        [WebMethod]
        public List<PackageMapping> RetrievePackages(string MacAddress)
        {
            using (var e = new MDT2010U1Entities())
            {
                return e.RetrievePackages(MacAddress).ToList();
            }
        }
    }
}
