/*
 * Declares the synchronous SOAP operations of the MDTDeployment client and the private delegate
 * fields for its completion event handlers. Each operation packs its arguments, in declaration
 * order, into an object array and passes it with the operation name to the inherited
 * SoapHttpClientProtocol.Invoke. Invoke builds a document/literal wrapped request, posts it to the
 * client's Url and waits for the reply, then deserializes it. The method then casts the first
 * element of the returned array to its own return type. The fields from addMakeModelCompleted to
 * addPackageToObjectByIDCompleted back the event accessors in
 * MDTDeployment.MakeModelRoleEvents.cs. IsLocalFileSystemWebService checks a URL for localhost on
 * a port of at least 1024.
 */
namespace MDTWSTool.MDTWebServiceMDT {
    
    
    public partial class MDTDeployment : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Each handler field starts null. After the first subscription it holds an immutable
        /// multicast delegate, which is replaced on every add or remove. None of the synchronous
        /// operation methods below read these fields.
        /// </summary>
        private AddComputerCompletedEventHandler addComputerCompleted;
        
        private DeleteComputerCompletedEventHandler deleteComputerCompleted;
        
        private DeleteComputerByIDCompletedEventHandler deleteComputerByIDCompleted;
        
        private GetComputerCompletedEventHandler getComputerCompleted;
        
        private GetComputersCompletedEventHandler getComputersCompleted;
        
        private GetComputerIDCompletedEventHandler getComputerIDCompleted;
        
        private SearchComputerIDCompletedEventHandler searchComputerIDCompleted;
        
        private UpdateComputerCompletedEventHandler updateComputerCompleted;
        
        private UpdateComputerByIDCompletedEventHandler updateComputerByIDCompleted;
        
        private GetComputerRolesCompletedEventHandler getComputerRolesCompleted;
        
        private AddLocationCompletedEventHandler addLocationCompleted;
        
        /// <summary>
        /// From here through addPackageToObjectByIDCompleted, each field is read and written by one
        /// event's add and remove accessors in MDTDeployment.MakeModelRoleEvents.cs. Renaming a
        /// field means changing both accessors that use it.
        /// </summary>
        private AddMakeModelCompletedEventHandler addMakeModelCompleted;
        
        private DeleteMakeModelCompletedEventHandler deleteMakeModelCompleted;
        
        private DeleteMakeModelByIDCompletedEventHandler deleteMakeModelByIDCompleted;
        
        private GetMakeModelCompletedEventHandler getMakeModelCompleted;
        
        private GetMakeModelsCompletedEventHandler getMakeModelsCompleted;
        
        private GetMakeModelIDCompletedEventHandler getMakeModelIDCompleted;
        
        private UpdateMakeModelCompletedEventHandler updateMakeModelCompleted;
        
        private AddRoleCompletedEventHandler addRoleCompleted;
        
        private AddRoleToObjectCompletedEventHandler addRoleToObjectCompleted;
        
        private AddRoleToObjectByIDCompletedEventHandler addRoleToObjectByIDCompleted;
        
        private DeleteAllRolesFromObjectCompletedEventHandler deleteAllRolesFromObjectCompleted;
        
        private DeleteRoleCompletedEventHandler deleteRoleCompleted;
        
        private DeleteRoleByIDCompletedEventHandler deleteRoleByIDCompleted;
        
        private DeleteRoleFromObjectCompletedEventHandler deleteRoleFromObjectCompleted;
        
        private DeleteRoleFromObjectByIDCompletedEventHandler deleteRoleFromObjectByIDCompleted;
        
        private GetRoleCompletedEventHandler getRoleCompleted;
        
        private GetRoleIDCompletedEventHandler getRoleIDCompleted;
        
        private GetRolesCompletedEventHandler getRolesCompleted;
        
        private UpdateRoleCompletedEventHandler updateRoleCompleted;
        
        private AddRoleMappingCompletedEventHandler addRoleMappingCompleted;
        
        private DeleteRoleMappingCompletedEventHandler deleteRoleMappingCompleted;
        
        private DeleteAllRoleMappingsCompletedEventHandler deleteAllRoleMappingsCompleted;
        
        private GetRoleMappingsCompletedEventHandler getRoleMappingsCompleted;
        
        private GetRoleMappingsForRoleCompletedEventHandler getRoleMappingsForRoleCompleted;
        
        private AddPackageCompletedEventHandler addPackageCompleted;
        
        private AddPackageToObjectCompletedEventHandler addPackageToObjectCompleted;
        
        private AddPackageToObjectByIDCompletedEventHandler addPackageToObjectByIDCompleted;
        
        private DeleteAllPackagesFromObjectCompletedEventHandler deleteAllPackagesFromObjectCompleted;
        
        private DeletePackageCompletedEventHandler deletePackageCompleted;
        
        private DeletePackageByIDCompletedEventHandler deletePackageByIDCompleted;
        
        private DeletePackageFromObjectCompletedEventHandler deletePackageFromObjectCompleted;
        
        private DeletePackageFromObjectByIDCompletedEventHandler deletePackageFromObjectByIDCompleted;
        
        private GetPackageCompletedEventHandler getPackageCompleted;
        
        private GetPackageIDCompletedEventHandler getPackageIDCompleted;
        
        private GetPackagesCompletedEventHandler getPackagesCompleted;
        
        private UpdatePackageCompletedEventHandler updatePackageCompleted;
        
        private AddPackageMappingCompletedEventHandler addPackageMappingCompleted;
        
        private DeletePackageMappingCompletedEventHandler deletePackageMappingCompleted;
        
        private DeleteAllPackageMappingsCompletedEventHandler deleteAllPackageMappingsCompleted;
        
        private GetSettingCompletedEventHandler getSettingCompleted;
        
        private SetSettingCompletedEventHandler setSettingCompleted;
        
        private GetCustomSettingCompletedEventHandler getCustomSettingCompleted;
        
        private SetCustomSettingCompletedEventHandler setCustomSettingCompleted;
        
        private AddDefaultSettingsCompletedEventHandler addDefaultSettingsCompleted;
        
        private DeleteSettingsFromObjectCompletedEventHandler deleteSettingsFromObjectCompleted;
        
        private AddApplicationToObjectCompletedEventHandler addApplicationToObjectCompleted;
        
        private DeleteAllApplicationsFromObjectCompletedEventHandler deleteAllApplicationsFromObjectCompleted;
        
        private DeleteApplicationFromObjectCompletedEventHandler deleteApplicationFromObjectCompleted;
        
        private AddAdministratorToObjectCompletedEventHandler addAdministratorToObjectCompleted;
        
        private DeleteAllAdministratorsFromObjectCompletedEventHandler deleteAllAdministratorsFromObjectCompleted;
        
        private DeleteAdministratorFromObjectCompletedEventHandler deleteAdministratorFromObjectCompleted;
        
        private GetAdministratorsCompletedEventHandler getAdministratorsCompleted;
        
        private AddDefaultGatewayCompletedEventHandler addDefaultGatewayCompleted;
        
        private DeleteDefaultGatewayCompletedEventHandler deleteDefaultGatewayCompleted;
        
        private GetDefaultGatewaysCompletedEventHandler getDefaultGatewaysCompleted;
        
        private GetDefaultGatewaysForLocationCompletedEventHandler getDefaultGatewaysForLocationCompleted;
        
        private AddSCCMTaskSequenceCompletedEventHandler addSCCMTaskSequenceCompleted;
        
        private DeleteSCCMTaskSequenceCompletedEventHandler deleteSCCMTaskSequenceCompleted;
        
        private GetSCCMTaskSequenceCompletedEventHandler getSCCMTaskSequenceCompleted;
        
        private GetSCCMTaskSequencesCompletedEventHandler getSCCMTaskSequencesCompleted;
        
        private GetAssignedSCCMTaskSequencesCompletedEventHandler getAssignedSCCMTaskSequencesCompleted;
        
        private GetAllSCCMTaskSequencesCompletedEventHandler getAllSCCMTaskSequencesCompleted;
        
        private UpdateSCCMTaskSequenceCompletedEventHandler updateSCCMTaskSequenceCompleted;
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddAdministratorToObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddAdministratorToObject(int ID, string Type, string Administrator) {
            // Invoke looks up this method's SOAP metadata by the name string, so the string must
            // equal this C# method name exactly. The array entries are matched to the parameters
            // by position. With ID 5, Type "X" and Administrator "Y", the body is an
            // AddAdministratorToObject element in the request namespace holding ID, Type and
            // Administrator child elements in that order.
            object[] results = this.Invoke("AddAdministratorToObject", new object[] {
                        ID,
                        Type,
                        Administrator});
            // The call blocks until the reply has been parsed. Element 0 of results holds the
            // deserialized return value. The (bool) cast unboxes it, which needs a boxed bool;
            // Invoke produces that from this method's declared return type.
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddApplicationToObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddApplicationToObject(int ID, string Type, string Application) {
            // A SOAP fault in the reply makes Invoke throw SoapException, and an HTTP or network
            // failure makes it throw WebException. In both cases nothing is returned and the cast
            // below is never reached.
            object[] results = this.Invoke("AddApplicationToObject", new object[] {
                        ID,
                        Type,
                        Application});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddDefaultGateway", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int AddDefaultGateway(int LocationID, string DefaultGateway) {
            // In the Wrapped style the parameter names become element names, so this request
            // carries a LocationID element followed by a DefaultGateway element. Renaming a C#
            // parameter changes the XML that is sent.
            object[] results = this.Invoke("AddDefaultGateway", new object[] {
                        LocationID,
                        DefaultGateway});
            // Like AddMakeModel, AddPackage, AddRole and AddSCCMTaskSequence, this returns an int
            // read from the reply. The client passes the value on without checking it.
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddDefaultSettings", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddDefaultSettings(int ID, string Type) {
            // Every method in this file that takes both ID and Type sends ID first and Type
            // second. The array order here must stay the same as the parameter order, because
            // Invoke pairs the values with the parameter metadata by position.
            object[] results = this.Invoke("AddDefaultSettings", new object[] {
                        ID,
                        Type});
            // The SOAPAction HTTP header of this request comes from the first argument of the
            // attribute above, and the wrapper element's namespace comes from RequestNamespace.
            // Changing either one changes what the service receives.
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddMakeModel", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int AddMakeModel(string Make, string Model) {
            // With Make "A" and Model "B", the array is {"A", "B"}. The request body is an
            // AddMakeModel element holding a Make element with text A, followed by a Model element
            // with text B.
            object[] results = this.Invoke("AddMakeModel", new object[] {
                        Make,
                        Model});
            // GetMakeModelID takes the same Make and Model pair and also returns an int. It is
            // still a separate operation with its own SOAP action and its own response element.
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddPackage", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int AddPackage(string Package) {
            // Even a single argument has to be wrapped in an object array, because Invoke always
            // takes the parameters as one array whatever their count.
            object[] results = this.Invoke("AddPackage", new object[] {
                        Package});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddPackageMapping", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddPackageMapping(string ARPName, string Packages) {
            // Packages is one string parameter. However many packages the caller puts into it,
            // they travel as the text of a single Packages element.
            object[] results = this.Invoke("AddPackageMapping", new object[] {
                        ARPName,
                        Packages});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddPackageToObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddPackageToObject(int ID, string Type, string Package) {
            // The int ID is boxed when it is put into the object array. XmlSerializer writes it as
            // culture-invariant xs:int text, so 1234 is sent as 1234 whatever the current thread's
            // culture is.
            object[] results = this.Invoke("AddPackageToObject", new object[] {
                        ID,
                        Type,
                        Package});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddPackageToObjectByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddPackageToObjectByID(int ID, string Type, int PackageID) {
            // AddPackageToObject sends the package as a string element named Package, while this
            // method sends an int element named PackageID. Both start with ID and Type, but they
            // are separate operations with separate SOAP actions.
            object[] results = this.Invoke("AddPackageToObjectByID", new object[] {
                        ID,
                        Type,
                        PackageID});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddRole", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int AddRole(string Role) {
            // Invoke uses the Url, Timeout and Credentials that the instance holds at the moment
            // of the call. A reply that takes longer than Timeout, which is 100,000 ms unless it
            // is changed, ends in a WebException.
            object[] results = this.Invoke("AddRole", new object[] {
                        Role});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddRoleMapping", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddRoleMapping(int RoleID, string ARPName) {
            // RoleID comes first and ARPName second here, whereas the package mapping calls take
            // ARPName first. Each method's array follows that method's own parameter list.
            object[] results = this.Invoke("AddRoleMapping", new object[] {
                        RoleID,
                        ARPName});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddRoleToObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddRoleToObject(int ID, string Type, string Role) {
            object[] results = this.Invoke("AddRoleToObject", new object[] {
                        ID,
                        Type,
                        Role});
            // Invoke fills results with the return value first, followed by any out or ref
            // parameters. This method declares none, so only element 0 is read.
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddRoleToObjectByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddRoleToObjectByID(int ID, string Type, int RoleID) {
            object[] results = this.Invoke("AddRoleToObjectByID", new object[] {
                        ID,
                        Type,
                        RoleID});
            // AddRoleToObjectByID mirrors AddPackageToObjectByID: ID, Type and an int RoleID in
            // place of the Role string that AddRoleToObject sends.
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddSCCMTaskSequence", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int AddSCCMTaskSequence(string TaskSequenceID, string Name, string Description, string Version, string SiteCode, bool Enabled) {
            // Six values are sent in this exact order: TaskSequenceID, Name, Description, Version,
            // SiteCode, then Enabled. TaskSequenceID is a string here, unlike the int ID taken by
            // DeleteSCCMTaskSequence and GetSCCMTaskSequence.
            object[] results = this.Invoke("AddSCCMTaskSequence", new object[] {
                        TaskSequenceID,
                        Name,
                        Description,
                        Version,
                        SiteCode,
                        Enabled});
            // Enabled was sent as the xs:boolean text true or false. The int coming back is
            // returned as it is.
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteAdministratorFromObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteAdministratorFromObject(int ID, string Type, string Administrator) {
            // Every Delete method in this file returns string, not bool. The cast assumes the
            // first value in the reply was deserialized as a string.
            object[] results = this.Invoke("DeleteAdministratorFromObject", new object[] {
                        ID,
                        Type,
                        Administrator});
            // A cast to string accepts null, so a null in results[0] reaches the caller unchanged.
            // Callers that compare or parse the result need to allow for it.
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteAllAdministratorsFromObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteAllAdministratorsFromObject(int ID, string Type) {
            // Only ID and Type are sent, with no administrator name.
            // DeleteAdministratorFromObject, by contrast, adds a third Administrator element.
            object[] results = this.Invoke("DeleteAllAdministratorsFromObject", new object[] {
                        ID,
                        Type});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteAllApplicationsFromObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteAllApplicationsFromObject(int ID, string Type) {
            // The body has the same two-element shape as DeleteAllAdministratorsFromObject; only
            // the operation name and the SOAP action differ. Passing another method's name to
            // Invoke would use that method's metadata instead.
            object[] results = this.Invoke("DeleteAllApplicationsFromObject", new object[] {
                        ID,
                        Type});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteAllPackageMappings", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteAllPackageMappings(string ARPName) {
            // AddPackageMapping and DeletePackageMapping send ARPName together with Packages,
            // while this call sends ARPName alone.
            object[] results = this.Invoke("DeleteAllPackageMappings", new object[] {
                        ARPName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteAllPackagesFromObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteAllPackagesFromObject(int ID, string Type) {
            // The body carries only ID and Type under a DeleteAllPackagesFromObject wrapper, the
            // same shape as the other DeleteAll...FromObject calls.
            object[] results = this.Invoke("DeleteAllPackagesFromObject", new object[] {
                        ID,
                        Type});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteAllRoleMappings", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteAllRoleMappings(int RoleID) {
            // RoleID is the only argument, sent as an int. GetRoleMappingsForRole takes the same
            // single int.
            object[] results = this.Invoke("DeleteAllRoleMappings", new object[] {
                        RoleID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteAllRolesFromObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteAllRolesFromObject(int ID, string Type) {
            // ID and Type are the only values sent. DeleteRoleFromObject and
            // DeleteRoleFromObjectByID add a third element naming one role.
            object[] results = this.Invoke("DeleteAllRolesFromObject", new object[] {
                        ID,
                        Type});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteApplicationFromObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteApplicationFromObject(int ID, string Type, string Application) {
            // Three values are sent: ID, Type and the Application string. This is the removal
            // counterpart in shape of AddApplicationToObject, but it returns string where that
            // method returns bool.
            object[] results = this.Invoke("DeleteApplicationFromObject", new object[] {
                        ID,
                        Type,
                        Application});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteDefaultGateway", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteDefaultGateway(string DefaultGateway) {
            // Only the DefaultGateway string is sent, whereas AddDefaultGateway also sends a
            // LocationID first.
            object[] results = this.Invoke("DeleteDefaultGateway", new object[] {
                        DefaultGateway});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteLocation", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteLocation(string Location) {
            // This call sends a Location string; DeleteLocationByID below sends an int LocationID.
            // These are separate SOAP operations.
            object[] results = this.Invoke("DeleteLocation", new object[] {
                        Location});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteLocationByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteLocationByID(int LocationID) {
            // The int is written as xs:int text under a LocationID element, which matches the
            // parameter name.
            object[] results = this.Invoke("DeleteLocationByID", new object[] {
                        LocationID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteMakeModel", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteMakeModel(string Make, string Model) {
            // The Make and Model strings are sent in that order. The ByID form below replaces both
            // with a single int MakeModelID.
            object[] results = this.Invoke("DeleteMakeModel", new object[] {
                        Make,
                        Model});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteMakeModelByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteMakeModelByID(int MakeModelID) {
            // MakeModelID is the same int that GetMakeModel takes and that UpdateMakeModel takes
            // as its first argument.
            object[] results = this.Invoke("DeleteMakeModelByID", new object[] {
                        MakeModelID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeletePackage", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeletePackage(string Package) {
            // The package is named by a string here; DeletePackageByID sends an int PackageID
            // instead.
            object[] results = this.Invoke("DeletePackage", new object[] {
                        Package});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeletePackageByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeletePackageByID(int PackageID) {
            // Like the other ...ByID deletes, this sends exactly one int element and returns a
            // string.
            object[] results = this.Invoke("DeletePackageByID", new object[] {
                        PackageID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeletePackageFromObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeletePackageFromObject(int ID, string Type, string Package) {
            // The values are sent as ID, Type, then the Package string, in the same order as
            // AddPackageToObject.
            object[] results = this.Invoke("DeletePackageFromObject", new object[] {
                        ID,
                        Type,
                        Package});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeletePackageFromObjectByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeletePackageFromObjectByID(int ID, string Type, int PackageID) {
            // The order is ID, Type, then the int PackageID, matching AddPackageToObjectByID.
            object[] results = this.Invoke("DeletePackageFromObjectByID", new object[] {
                        ID,
                        Type,
                        PackageID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeletePackageMapping", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeletePackageMapping(string ARPName, string Packages) {
            // ARPName and Packages are sent in the same order as AddPackageMapping. The result is
            // a string where that method returns bool.
            object[] results = this.Invoke("DeletePackageMapping", new object[] {
                        ARPName,
                        Packages});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteRole", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteRole(string Role) {
            // Only the Role string is sent; DeleteRoleByID sends an int RoleID instead.
            object[] results = this.Invoke("DeleteRole", new object[] {
                        Role});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteRoleByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteRoleByID(int RoleID) {
            // The element is named RoleID, after the parameter, and carries the int as invariant
            // xs:int text.
            object[] results = this.Invoke("DeleteRoleByID", new object[] {
                        RoleID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteRoleFromObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteRoleFromObject(int ID, string Type, string Role) {
            // The order is ID, Type, then the Role string, as in AddRoleToObject.
            object[] results = this.Invoke("DeleteRoleFromObject", new object[] {
                        ID,
                        Type,
                        Role});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteRoleFromObjectByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteRoleFromObjectByID(int ID, string Type, int RoleID) {
            // The order is ID, Type, then the int RoleID, matching AddRoleToObjectByID.
            object[] results = this.Invoke("DeleteRoleFromObjectByID", new object[] {
                        ID,
                        Type,
                        RoleID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteRoleMapping", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteRoleMapping(int RoleID, string ARPName) {
            // RoleID comes first and ARPName second, the same order as AddRoleMapping.
            object[] results = this.Invoke("DeleteRoleMapping", new object[] {
                        RoleID,
                        ARPName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteSCCMTaskSequence", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteSCCMTaskSequence(int ID) {
            // The single int ID is the same kind of value that GetSCCMTaskSequence takes and that
            // UpdateSCCMTaskSequence takes first.
            object[] results = this.Invoke("DeleteSCCMTaskSequence", new object[] {
                        ID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteSettingsFromObject", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteSettingsFromObject(int ID, string Type) {
            // Only ID and Type are sent. No setting name or value goes with this request, unlike
            // GetSetting and SetSetting.
            object[] results = this.Invoke("DeleteSettingsFromObject", new object[] {
                        ID,
                        Type});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetAdministrators", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetAdministrators() {
            // With no arguments an empty array is still passed. The request body is then an empty
            // GetAdministrators wrapper element.
            object[] results = this.Invoke("GetAdministrators", new object[0]);
            // The reply's array is deserialized as string[], and the cast only changes the static
            // type. A null passes through as null, so check it before reading Length.
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetAllSCCMTaskSequences", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetAllSCCMTaskSequences() {
            // GetAllSCCMTaskSequences returns a single string, while GetSCCMTaskSequences returns
            // string[]. Callers must not treat the two results the same way.
            object[] results = this.Invoke("GetAllSCCMTaskSequences", new object[0]);
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetAssignedSCCMTaskSequences", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetAssignedSCCMTaskSequences(string SiteCode) {
            // The SiteCode string is the only argument. The result is cast to string[].
            object[] results = this.Invoke("GetAssignedSCCMTaskSequences", new object[] {
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetCustomSetting", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetCustomSetting(int ID, string Type, string Setting) {
            // GetCustomSetting and GetSetting have the same parameters in the same order, ID, Type
            // and Setting. Only the operation name and SOAP action tell them apart.
            object[] results = this.Invoke("GetCustomSetting", new object[] {
                        ID,
                        Type,
                        Setting});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetDefaultGateways", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetDefaultGateways() {
            // This call takes no arguments and returns string[]. GetDefaultGatewaysForLocation
            // sends one int LocationID and also returns string[].
            object[] results = this.Invoke("GetDefaultGateways", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetDefaultGatewaysForLocation", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetDefaultGatewaysForLocation(int LocationID) {
            // LocationID goes out as an int element, and the string array comes back through
            // results[0].
            object[] results = this.Invoke("GetDefaultGatewaysForLocation", new object[] {
                        LocationID});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetLocation", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetLocation(int LocationID) {
            // This takes an int LocationID and returns a string, while GetLocationID below takes a
            // string Location and returns an int.
            object[] results = this.Invoke("GetLocation", new object[] {
                        LocationID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetLocationID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetLocationID(string Location) {
            // The (int) cast unboxes a value that Invoke deserialized from the reply according to
            // this method's int return type.
            object[] results = this.Invoke("GetLocationID", new object[] {
                        Location});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetLocations", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetLocations() {
            // As with the other no-argument lookups, the request is an empty GetLocations wrapper
            // element and the result is string[].
            object[] results = this.Invoke("GetLocations", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetMakeModel", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetMakeModel(int MakeModelID) {
            // The call sends one int MakeModelID and returns a string; GetMakeModelID goes the
            // other way, from a Make and Model pair to an int.
            object[] results = this.Invoke("GetMakeModel", new object[] {
                        MakeModelID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetMakeModelID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetMakeModelID(string Make, string Model) {
            // The Make and Model strings are sent in that order, as in AddMakeModel and
            // DeleteMakeModel.
            object[] results = this.Invoke("GetMakeModelID", new object[] {
                        Make,
                        Model});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetMakeModels", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetMakeModels() {
            // This call takes no arguments and returns string[], as GetRoles and GetPackages do.
            object[] results = this.Invoke("GetMakeModels", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetPackage", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetPackage(int PackageID) {
            // The call sends one int PackageID and returns a string; GetPackageID goes from a
            // Package string to an int.
            object[] results = this.Invoke("GetPackage", new object[] {
                        PackageID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetPackageID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetPackageID(string Package) {
            object[] results = this.Invoke("GetPackageID", new object[] {
                        Package});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetPackages", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetPackages() {
            // The request is an empty GetPackages wrapper element, and the reply array is returned
            // as string[].
            object[] results = this.Invoke("GetPackages", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetRole", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetRole(int RoleID) {
            // The call sends one int RoleID and returns a string; GetRoleID goes from a Role
            // string to an int.
            object[] results = this.Invoke("GetRole", new object[] {
                        RoleID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetRoleID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetRoleID(string Role) {
            object[] results = this.Invoke("GetRoleID", new object[] {
                        Role});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetRoleMappings", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetRoleMappings() {
            // GetRoleMappings sends nothing and returns every entry the service lists.
            // GetRoleMappingsForRole narrows the request by one RoleID.
            object[] results = this.Invoke("GetRoleMappings", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetRoleMappingsForRole", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetRoleMappingsForRole(int RoleID) {
            object[] results = this.Invoke("GetRoleMappingsForRole", new object[] {
                        RoleID});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetRoles", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetRoles() {
            object[] results = this.Invoke("GetRoles", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetSCCMTaskSequence", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetSCCMTaskSequence(int ID) {
            // The int ID is sent and a single string comes back, in contrast to the string[]
            // returned by GetSCCMTaskSequences.
            object[] results = this.Invoke("GetSCCMTaskSequence", new object[] {
                        ID});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetSCCMTaskSequences", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetSCCMTaskSequences() {
            object[] results = this.Invoke("GetSCCMTaskSequences", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetSetting", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetSetting(int ID, string Type, string Setting) {
            // ID, Type and Setting are sent in that order and one string comes back.
            object[] results = this.Invoke("GetSetting", new object[] {
                        ID,
                        Type,
                        Setting});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/SetCustomSetting", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string SetCustomSetting(int ID, string Type, string Setting, string Value) {
            // Four strings follow ID in a fixed order. With ID 3, Type "X", Setting "S" and Value
            // "V", the array is {3, "X", "S", "V"}, and the body holds ID, Type, Setting and Value
            // elements in that order.
            object[] results = this.Invoke("SetCustomSetting", new object[] {
                        ID,
                        Type,
                        Setting,
                        Value});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/SetSetting", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string SetSetting(int ID, string Type, string Setting, string Value) {
            // This has the same four parameters as SetCustomSetting but a different operation name
            // and SOAP action. Swapping the name string would write through the other operation.
            object[] results = this.Invoke("SetSetting", new object[] {
                        ID,
                        Type,
                        Setting,
                        Value});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/UpdateLocation", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int UpdateLocation(int LocationID, string Location) {
            // LocationID comes first and the new Location string second. The result is an int, as
            // it is for the other Update methods except UpdateRole.
            object[] results = this.Invoke("UpdateLocation", new object[] {
                        LocationID,
                        Location});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/UpdateMakeModel", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int UpdateMakeModel(int MakeModelID, string Make, string Model) {
            // MakeModelID goes first, followed by the Make and Model strings in the same order as
            // AddMakeModel.
            object[] results = this.Invoke("UpdateMakeModel", new object[] {
                        MakeModelID,
                        Make,
                        Model});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/UpdatePackage", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int UpdatePackage(int PackageID, string Package) {
            // PackageID comes first and the Package string second, with an int result.
            object[] results = this.Invoke("UpdatePackage", new object[] {
                        PackageID,
                        Package});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/UpdateRole", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string UpdateRole(int RoleID, string Role) {
            // UpdateRole is the only Update method in this file that returns string, so its result
            // cannot be unboxed as an int.
            object[] results = this.Invoke("UpdateRole", new object[] {
                        RoleID,
                        Role});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/UpdateSCCMTaskSequence", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int UpdateSCCMTaskSequence(int ID, string TaskSequenceID, string Name, string Description, string Version, string SiteCode, bool Enabled) {
            // The int ID goes first. It is followed by the same six values as AddSCCMTaskSequence,
            // in the same order, ending with the Enabled bool.
            object[] results = this.Invoke("UpdateSCCMTaskSequence", new object[] {
                        ID,
                        TaskSequenceID,
                        Name,
                        Description,
                        Version,
                        SiteCode,
                        Enabled});
            return ((int)(results[0]));
        }

        /// <summary>
        /// Returns true only for a parseable absolute URL whose host is localhost, compared without
        /// regard to case, and whose port is 1024 or higher. Every other URL returns false, and a
        /// non-empty string that is not a valid absolute URI throws.
        /// </summary>
        private bool IsLocalFileSystemWebService(string url) {
            // Null or empty input must be handled before the Uri constructor, which throws
            // ArgumentNullException for null and UriFormatException for an empty string.
            if (((url == null) 
                        || (url == string.Empty))) {
                return false;
            }
            // A relative or malformed string makes this constructor throw UriFormatException. The
            // exception is not caught here, so it reaches the caller.
            System.Uri wsUri = new System.Uri(url);
            if (((wsUri.Port >= 1024) 
                        && (string.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) == 0))) {
                return true;
            }
            // This is reached when the port is below 1024 or when the host is anything other than
            // localhost.
            return false;
        }
    }
}
