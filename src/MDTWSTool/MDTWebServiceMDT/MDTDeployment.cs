namespace MDTWSTool.MDTWebServiceMDT {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="MDT DeploymentSoap", Namespace="http://deployment.example/Deployment")]
    public partial class MDTDeployment : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        private System.Threading.SendOrPostCallback AddComputerOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteComputerOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteComputerByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetComputerOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetComputersOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetComputerIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback SearchComputerIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateComputerOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateComputerByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetComputerRolesOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddLocationOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteLocationOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteLocationByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetLocationOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetLocationsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetLocationIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateLocationOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddMakeModelOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteMakeModelOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteMakeModelByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMakeModelOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMakeModelsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMakeModelIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateMakeModelOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddRoleOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddRoleToObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddRoleToObjectByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteAllRolesFromObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteRoleOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteRoleByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteRoleFromObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteRoleFromObjectByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetRoleOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetRoleIDOperationCompleted;

        private System.Threading.SendOrPostCallback GetRolesOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateRoleOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddRoleMappingOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteRoleMappingOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteAllRoleMappingsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetRoleMappingsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetRoleMappingsForRoleOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddPackageOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddPackageToObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddPackageToObjectByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteAllPackagesFromObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeletePackageOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeletePackageByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeletePackageFromObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeletePackageFromObjectByIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetPackageOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetPackageIDOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetPackagesOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdatePackageOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddPackageMappingOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeletePackageMappingOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteAllPackageMappingsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetSettingOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetSettingOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetCustomSettingOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetCustomSettingOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddDefaultSettingsOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteSettingsFromObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddApplicationToObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteAllApplicationsFromObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteApplicationFromObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddAdministratorToObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteAllAdministratorsFromObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteAdministratorFromObjectOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAdministratorsOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddDefaultGatewayOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteDefaultGatewayOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDefaultGatewaysOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDefaultGatewaysForLocationOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddSCCMTaskSequenceOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteSCCMTaskSequenceOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetSCCMTaskSequenceOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetSCCMTaskSequencesOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAssignedSCCMTaskSequencesOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAllSCCMTaskSequencesOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateSCCMTaskSequenceOperationCompleted;
        
        private bool useDefaultCredentialsSetExplicitly;
        
        public MDTDeployment() {
            this.Url = global::MDTWSTool.Properties.Settings.Default.MDTWebService_MDTWebServiceMDT_MDT_x0020_Deployment;
            if ((this.IsLocalFileSystemWebService(this.Url) == true)) {
                this.UseDefaultCredentials = true;
                this.useDefaultCredentialsSetExplicitly = false;
            }
            else {
                this.useDefaultCredentialsSetExplicitly = true;
            }
        }
        
        public new string Url {
            get {
                return base.Url;
            }
            set {
                if ((((this.IsLocalFileSystemWebService(base.Url) == true) 
                            && (this.useDefaultCredentialsSetExplicitly == false)) 
                            && (this.IsLocalFileSystemWebService(value) == false))) {
                    base.UseDefaultCredentials = false;
                }
                base.Url = value;
            }
        }
        
        public new bool UseDefaultCredentials {
            get {
                return base.UseDefaultCredentials;
            }
            set {
                base.UseDefaultCredentials = value;
                this.useDefaultCredentialsSetExplicitly = true;
            }
        }

        public event AddComputerCompletedEventHandler AddComputerCompleted { add { addComputerCompleted += value; } remove { addComputerCompleted -= value; } }
        
        public event DeleteComputerCompletedEventHandler DeleteComputerCompleted { add { deleteComputerCompleted += value; } remove { deleteComputerCompleted -= value; } }
        
        public event DeleteComputerByIDCompletedEventHandler DeleteComputerByIDCompleted { add { deleteComputerByIDCompleted += value; } remove { deleteComputerByIDCompleted -= value; } }
        
        public event GetComputerCompletedEventHandler GetComputerCompleted { add { getComputerCompleted += value; } remove { getComputerCompleted -= value; } }

        public event GetComputersCompletedEventHandler GetComputersCompleted { add { getComputersCompleted += value; } remove { getComputersCompleted -= value; } }
        
        public event GetComputerIDCompletedEventHandler GetComputerIDCompleted { add { getComputerIDCompleted += value; } remove { getComputerIDCompleted -= value; } }
        
        public event SearchComputerIDCompletedEventHandler SearchComputerIDCompleted { add { searchComputerIDCompleted += value; } remove { searchComputerIDCompleted -= value; } }
        
        public event UpdateComputerCompletedEventHandler UpdateComputerCompleted { add { updateComputerCompleted += value; } remove { updateComputerCompleted -= value; } }
        
        public event UpdateComputerByIDCompletedEventHandler UpdateComputerByIDCompleted { add { updateComputerByIDCompleted += value; } remove { updateComputerByIDCompleted -= value; } }
        
        public event GetComputerRolesCompletedEventHandler GetComputerRolesCompleted { add { getComputerRolesCompleted += value; } remove { getComputerRolesCompleted -= value; } }
        
        public event AddLocationCompletedEventHandler AddLocationCompleted { add { addLocationCompleted += value; } remove { addLocationCompleted -= value; } }
        
        public event DeleteLocationCompletedEventHandler DeleteLocationCompleted;
        
        public event DeleteLocationByIDCompletedEventHandler DeleteLocationByIDCompleted;
        
        public event GetLocationCompletedEventHandler GetLocationCompleted;
        
        public event GetLocationsCompletedEventHandler GetLocationsCompleted;
        
        public event GetLocationIDCompletedEventHandler GetLocationIDCompleted;
        
        public event UpdateLocationCompletedEventHandler UpdateLocationCompleted;
        }
}
