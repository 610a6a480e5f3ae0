#pragma warning disable 1591

namespace MDTWSTool.MDTWebServiceMDT {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class MDTDeployment : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Each event below uses explicit add and remove accessors that write to its own field, so
        /// every operation keeps a separate handler list. A handler attached to one completion
        /// event is never called for another.
        /// </summary>
        public event DeleteAllPackagesFromObjectCompletedEventHandler DeleteAllPackagesFromObjectCompleted {
            // Adding works even when no handler is attached yet. A handler added twice is invoked
            // twice for a single completion, once per subscription.
            add { cx += value; }
            // Removal takes out one occurrence of the handler, the most recently added one.
            // Removing a handler that was never added leaves the list unchanged. Removing the last
            // one leaves the event with no subscribers.
            remove { cx -= value; }
        }
        
        public event DeletePackageCompletedEventHandler DeletePackageCompleted {
            add { cy += value; }
            remove { cy -= value; }
        }
        
        public event DeletePackageByIDCompletedEventHandler DeletePackageByIDCompleted {
            add { cz += value; }
            remove { cz -= value; }
        }
        
        public event DeletePackageFromObjectCompletedEventHandler DeletePackageFromObjectCompleted {
            add { da += value; }
            remove { da -= value; }
        }
        
        public event DeletePackageFromObjectByIDCompletedEventHandler DeletePackageFromObjectByIDCompleted {
            add { db += value; }
            remove { db -= value; }
        }
        
        public event GetPackageCompletedEventHandler GetPackageCompleted {
            add { dc += value; }
            remove { dc -= value; }
        }
        
        public event GetPackageIDCompletedEventHandler GetPackageIDCompleted {
            add { dd += value; }
            remove { dd -= value; }
        }
        
        public event GetPackagesCompletedEventHandler GetPackagesCompleted {
            add { de += value; }
            remove { de -= value; }
        }
        
        public event UpdatePackageCompletedEventHandler UpdatePackageCompleted {
            add { df += value; }
            remove { df -= value; }
        }
        
        public event AddPackageMappingCompletedEventHandler AddPackageMappingCompleted {
            add { dg += value; }
            remove { dg -= value; }
        }
        
        public event DeletePackageMappingCompletedEventHandler DeletePackageMappingCompleted {
            add { dh += value; }
            remove { dh -= value; }
        }
        
        public event DeleteAllPackageMappingsCompletedEventHandler DeleteAllPackageMappingsCompleted {
            add { di += value; }
            remove { di -= value; }
        }
        
        public event GetSettingCompletedEventHandler GetSettingCompleted {
            add { dj += value; }
            remove { dj -= value; }
        }
        
        public event SetSettingCompletedEventHandler SetSettingCompleted {
            add { dk += value; }
            remove { dk -= value; }
        }
        
        public event GetCustomSettingCompletedEventHandler GetCustomSettingCompleted {
            add { dl += value; }
            remove { dl -= value; }
        }
        
        public event SetCustomSettingCompletedEventHandler SetCustomSettingCompleted {
            add { dm += value; }
            remove { dm -= value; }
        }
        
        public event AddDefaultSettingsCompletedEventHandler AddDefaultSettingsCompleted {
            add { dn += value; }
            remove { dn -= value; }
        }
        
        public event DeleteSettingsFromObjectCompletedEventHandler DeleteSettingsFromObjectCompleted {
            add { dp += value; }
            remove { dp -= value; }
        }
        
        public event AddApplicationToObjectCompletedEventHandler AddApplicationToObjectCompleted {
            add { dq += value; }
            remove { dq -= value; }
        }
        
        public event DeleteAllApplicationsFromObjectCompletedEventHandler DeleteAllApplicationsFromObjectCompleted {
            add { dr += value; }
            remove { dr -= value; }
        }
        
        public event DeleteApplicationFromObjectCompletedEventHandler DeleteApplicationFromObjectCompleted {
            add { ds += value; }
            remove { ds -= value; }
        }
        
        public event AddAdministratorToObjectCompletedEventHandler AddAdministratorToObjectCompleted {
            add { dt += value; }
            remove { dt -= value; }
        }
        
        public event DeleteAllAdministratorsFromObjectCompletedEventHandler DeleteAllAdministratorsFromObjectCompleted {
            add { du += value; }
            remove { du -= value; }
        }
        
        public event DeleteAdministratorFromObjectCompletedEventHandler DeleteAdministratorFromObjectCompleted {
            add { dv += value; }
            remove { dv -= value; }
        }
        
        public event GetAdministratorsCompletedEventHandler GetAdministratorsCompleted {
            add { dw += value; }
            remove { dw -= value; }
        }
        
        public event AddDefaultGatewayCompletedEventHandler AddDefaultGatewayCompleted {
            add { dx += value; }
            remove { dx -= value; }
        }
        
        public event DeleteDefaultGatewayCompletedEventHandler DeleteDefaultGatewayCompleted {
            add { dy += value; }
            remove { dy -= value; }
        }
    }
}

#pragma warning restore 1591
