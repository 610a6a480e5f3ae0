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
            add { deleteAllPackagesFromObjectCompleted += value; }
            // Removal takes out one occurrence of the handler, the most recently added one.
            // Removing a handler that was never added leaves the list unchanged. Removing the last
            // one leaves the event with no subscribers.
            remove { deleteAllPackagesFromObjectCompleted -= value; }
        }
        
        /// <summary>
        /// The argument type can describe a failed or cancelled call as well as a finished one, so
        /// a handler should check e.Error and e.Cancelled before treating the package as deleted.
        /// </summary>
        public event DeletePackageCompletedEventHandler DeletePackageCompleted {
            add { deletePackageCompleted += value; }
            // Example: subscribing h1, h1 and then h2 gives the list h1, h1, h2. Removing h1 once
            // leaves h1, h2, so h1 still runs once per completion until it is removed a second
            // time.
            remove { deletePackageCompleted -= value; }
        }
        
        /// <summary>
        /// This event has its own delegate type with the same shape as
        /// DeletePackageCompletedEventHandler. A delegate instance of one type cannot be passed to
        /// the other event, although the same method can be subscribed to both.
        /// </summary>
        public event DeletePackageByIDCompletedEventHandler DeletePackageByIDCompleted {
            add { deletePackageByIDCompleted += value; }
            remove { deletePackageByIDCompleted -= value; }
        }
        
        public event DeletePackageFromObjectCompletedEventHandler DeletePackageFromObjectCompleted {
            add { deletePackageFromObjectCompleted += value; }
            remove { deletePackageFromObjectCompleted -= value; }
        }
        
        public event DeletePackageFromObjectByIDCompletedEventHandler DeletePackageFromObjectByIDCompleted {
            add { deletePackageFromObjectByIDCompleted += value; }
            remove { deletePackageFromObjectByIDCompleted -= value; }
        }
        
        /// <summary>
        /// Although this is a Get operation, its handler type has no Result property, so the
        /// package data is not available from the event argument.
        /// </summary>
        public event GetPackageCompletedEventHandler GetPackageCompleted {
            add { getPackageCompleted += value; }
            remove { getPackageCompleted -= value; }
        }
        
        public event GetPackageIDCompletedEventHandler GetPackageIDCompleted {
            add { getPackageIDCompleted += value; }
            remove { getPackageIDCompleted -= value; }
        }
        
        /// <summary>
        /// GetPackagesCompleted likewise offers only the error, the cancel flag and the user state.
        /// When one handler serves several calls at once, the user state is what tells them apart.
        /// </summary>
        public event GetPackagesCompletedEventHandler GetPackagesCompleted {
            add { getPackagesCompleted += value; }
            remove { getPackagesCompleted -= value; }
        }
        
        public event UpdatePackageCompletedEventHandler UpdatePackageCompleted {
            add { updatePackageCompleted += value; }
            remove { updatePackageCompleted -= value; }
        }
        
        /// <summary>
        /// The mapping events below write to their own fields, so a handler for
        /// AddPackageMappingCompleted is not shared with DeletePackageMappingCompleted or
        /// DeleteAllPackageMappingsCompleted.
        /// </summary>
        public event AddPackageMappingCompletedEventHandler AddPackageMappingCompleted {
            add { addPackageMappingCompleted += value; }
            remove { addPackageMappingCompleted -= value; }
        }
        
        public event DeletePackageMappingCompletedEventHandler DeletePackageMappingCompleted {
            add { deletePackageMappingCompleted += value; }
            remove { deletePackageMappingCompleted -= value; }
        }
        
        public event DeleteAllPackageMappingsCompletedEventHandler DeleteAllPackageMappingsCompleted {
            add { deleteAllPackageMappingsCompleted += value; }
            remove { deleteAllPackageMappingsCompleted -= value; }
        }
        
        /// <summary>
        /// As with the package getters, the setting value is not part of the event argument.
        /// </summary>
        public event GetSettingCompletedEventHandler GetSettingCompleted {
            add { getSettingCompleted += value; }
            remove { getSettingCompleted -= value; }
        }
        
        public event SetSettingCompletedEventHandler SetSettingCompleted {
            add { setSettingCompleted += value; }
            remove { setSettingCompleted -= value; }
        }
        
        /// <summary>
        /// The custom-setting pair keeps separate fields from GetSettingCompleted and
        /// SetSettingCompleted, so subscribing to one pair leaves the other without handlers.
        /// </summary>
        public event GetCustomSettingCompletedEventHandler GetCustomSettingCompleted {
            add { getCustomSettingCompleted += value; }
            remove { getCustomSettingCompleted -= value; }
        }
        
        public event SetCustomSettingCompletedEventHandler SetCustomSettingCompleted {
            add { setCustomSettingCompleted += value; }
            remove { setCustomSettingCompleted -= value; }
        }
        
        public event AddDefaultSettingsCompletedEventHandler AddDefaultSettingsCompleted {
            add { addDefaultSettingsCompleted += value; }
            remove { addDefaultSettingsCompleted -= value; }
        }
        
        public event DeleteSettingsFromObjectCompletedEventHandler DeleteSettingsFromObjectCompleted {
            add { deleteSettingsFromObjectCompleted += value; }
            remove { deleteSettingsFromObjectCompleted -= value; }
        }
        
        /// <summary>
        /// The application, administrator and gateway events follow the same accessor pattern, each
        /// with its own field.
        /// </summary>
        public event AddApplicationToObjectCompletedEventHandler AddApplicationToObjectCompleted {
            add { addApplicationToObjectCompleted += value; }
            remove { addApplicationToObjectCompleted -= value; }
        }
        
        public event DeleteAllApplicationsFromObjectCompletedEventHandler DeleteAllApplicationsFromObjectCompleted {
            add { deleteAllApplicationsFromObjectCompleted += value; }
            remove { deleteAllApplicationsFromObjectCompleted -= value; }
        }
        
        public event DeleteApplicationFromObjectCompletedEventHandler DeleteApplicationFromObjectCompleted {
            add { deleteApplicationFromObjectCompleted += value; }
            remove { deleteApplicationFromObjectCompleted -= value; }
        }
        
        public event AddAdministratorToObjectCompletedEventHandler AddAdministratorToObjectCompleted {
            add { addAdministratorToObjectCompleted += value; }
            remove { addAdministratorToObjectCompleted -= value; }
        }
        
        public event DeleteAllAdministratorsFromObjectCompletedEventHandler DeleteAllAdministratorsFromObjectCompleted {
            add { deleteAllAdministratorsFromObjectCompleted += value; }
            remove { deleteAllAdministratorsFromObjectCompleted -= value; }
        }
        
        public event DeleteAdministratorFromObjectCompletedEventHandler DeleteAdministratorFromObjectCompleted {
            add { deleteAdministratorFromObjectCompleted += value; }
            remove { deleteAdministratorFromObjectCompleted -= value; }
        }
        
        /// <summary>
        /// This getter's handler also receives no administrator list, only the completion status
        /// fields.
        /// </summary>
        public event GetAdministratorsCompletedEventHandler GetAdministratorsCompleted {
            add { getAdministratorsCompleted += value; }
            remove { getAdministratorsCompleted -= value; }
        }
        
        public event AddDefaultGatewayCompletedEventHandler AddDefaultGatewayCompleted {
            add { addDefaultGatewayCompleted += value; }
            remove { addDefaultGatewayCompleted -= value; }
        }
        
        /// <summary>
        /// This event stores into deleteDefaultGatewayCompleted. That field is distinct from the
        /// DeleteDefaultGatewayOperationCompleted callback field, whose name differs in case and
        /// suffix.
        /// </summary>
        public event DeleteDefaultGatewayCompletedEventHandler DeleteDefaultGatewayCompleted {
            add { deleteDefaultGatewayCompleted += value; }
            remove { deleteDefaultGatewayCompleted -= value; }
        }
    }
}

#pragma warning restore 1591
