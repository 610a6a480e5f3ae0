namespace MDTWSTool.MDTWebServiceSCCM {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="OSDDeploymentMDTDeploymentSoap", Namespace="http://deploymentservice.example/OSDDeployment")]
    public partial class OSDDeploymentMDTDeployment : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public OSDDeploymentMDTDeployment() {
            this.Url = global::MDTWSTool.Properties.Settings.Default.MDTWebService_MDTWebServiceSCCM_OSDDeploymentMDTDeployment;
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/AddComputer", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int AddComputer(string ComputerName, string SMBIOSGUID, string MacAddress, string SiteCode) {
            object[] results = this.Invoke("AddComputer", new object[] {
                        ComputerName,
                        SMBIOSGUID,
                        MacAddress,
                        SiteCode});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/AddComputerAssociation", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddComputerAssociation(string SourceComputerName, string SourceMacAddress, string TargetComputerName, string TargetMacAddress, string SiteCode) {
            object[] results = this.Invoke("AddComputerAssociation", new object[] {
                        SourceComputerName,
                        SourceMacAddress,
                        TargetComputerName,
                        TargetMacAddress,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/AddComputerAssociationByID", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddComputerAssociationByID(int SourceResourceID, int TargetResourceID, string SiteCode) {
            object[] results = this.Invoke("AddComputerAssociationByID", new object[] {
                        SourceResourceID,
                        TargetResourceID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/AddComputerToCollection", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddComputerToCollection(string ComputerName, string MacAddress, string CollectionID, string SiteCode) {
            object[] results = this.Invoke("AddComputerToCollection", new object[] {
                        ComputerName,
                        MacAddress,
                        CollectionID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/AddComputerToCollectionByID", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddComputerToCollectionByID(int ResourceID, string CollectionID, string SiteCode) {
            object[] results = this.Invoke("AddComputerToCollectionByID", new object[] {
                        ResourceID,
                        CollectionID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/ApproveClient", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ApproveClient(string ComputerName, string SiteCode) {
            object[] results = this.Invoke("ApproveClient", new object[] {
                        ComputerName,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/ApproveClients", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int ApproveClients(string CollectionID, string SiteCode) {
            object[] results = this.Invoke("ApproveClients", new object[] {
                        CollectionID,
                        SiteCode});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/ClearLastPXEAdvertisementForCollection", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ClearLastPXEAdvertisementForCollection(string CollectionID, string SiteCode) {
            object[] results = this.Invoke("ClearLastPXEAdvertisementForCollection", new object[] {
                        CollectionID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/ClearLastPXEAdvertisementForComputer", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ClearLastPXEAdvertisementForComputer(string ComputerName, string MacAddress, string SiteCode) {
            object[] results = this.Invoke("ClearLastPXEAdvertisementForComputer", new object[] {
                        ComputerName,
                        MacAddress,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/ClearLastPXEAdvertisementForComputerByID", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool ClearLastPXEAdvertisementForComputerByID(int ResourceID, string SiteCode) {
            object[] results = this.Invoke("ClearLastPXEAdvertisementForComputerByID", new object[] {
                        ResourceID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/DeleteComputerAssociation", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DeleteComputerAssociation(string SourceComputerName, string SourceMacAddress, string TargetComputerName, string TargetMacAddress, string SiteCode) {
            object[] results = this.Invoke("DeleteComputerAssociation", new object[] {
                        SourceComputerName,
                        SourceMacAddress,
                        TargetComputerName,
                        TargetMacAddress,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/DeleteComputerAssociationByID", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DeleteComputerAssociationByID(int SourceResourceID, int TargetResourceID, string SiteCode) {
            object[] results = this.Invoke("DeleteComputerAssociationByID", new object[] {
                        SourceResourceID,
                        TargetResourceID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetAdvertisementsFiltered", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetAdvertisementsFiltered(string FilterProperty, string FilterValue, string SiteCode) {
            object[] results = this.Invoke("GetAdvertisementsFiltered", new object[] {
                        FilterProperty,
                        FilterValue,
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetAssignedSiteByIP", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetAssignedSiteByIP(string IPAddress, string SiteCode) {
            object[] results = this.Invoke("GetAssignedSiteByIP", new object[] {
                        IPAddress,
                        SiteCode});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetCollectionMembers", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetCollectionMembers(string CollectionID, string SiteCode) {
            object[] results = this.Invoke("GetCollectionMembers", new object[] {
                        CollectionID,
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetCollectionsFiltered", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetCollectionsFiltered(string FilterProperty, string FilterValue, string SiteCode) {
            object[] results = this.Invoke("GetCollectionsFiltered", new object[] {
                        FilterProperty,
                        FilterValue,
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetComputerName", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetComputerName(string SMBIOSGUID, string MacAddress, string SiteCode) {
            object[] results = this.Invoke("GetComputerName", new object[] {
                        SMBIOSGUID,
                        MacAddress,
                        SiteCode});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetComputerNameByID", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetComputerNameByID(string ResourceID, string SiteCode) {
            object[] results = this.Invoke("GetComputerNameByID", new object[] {
                        ResourceID,
                        SiteCode});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetOSDAdvertisementsFiltered", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetOSDAdvertisementsFiltered(string FilterProperty, string FilterValue, string SiteCode) {
            object[] results = this.Invoke("GetOSDAdvertisementsFiltered", new object[] {
                        FilterProperty,
                        FilterValue,
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetOSDAvertisements", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetOSDAvertisements(string SiteCode) {
            object[] results = this.Invoke("GetOSDAvertisements", new object[] {
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetOSDCollections", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetOSDCollections(string SiteCode) {
            object[] results = this.Invoke("GetOSDCollections", new object[] {
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetOSDCollectionsFiltered", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetOSDCollectionsFiltered(string FilterProperty, string FilterValue, string SiteCode) {
            object[] results = this.Invoke("GetOSDCollectionsFiltered", new object[] {
                        FilterProperty,
                        FilterValue,
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetOSDTaskSequences", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetOSDTaskSequences(string SiteCode) {
            object[] results = this.Invoke("GetOSDTaskSequences", new object[] {
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetOSDTaskSequencesFiltered", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetOSDTaskSequencesFiltered(string FilterProperty, string FilterValue, string SiteCode) {
            object[] results = this.Invoke("GetOSDTaskSequencesFiltered", new object[] {
                        FilterProperty,
                        FilterValue,
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetResourceID", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetResourceID(string SMBIOSGUID, string MacAddress, string SiteCode) {
            object[] results = this.Invoke("GetResourceID", new object[] {
                        SMBIOSGUID,
                        MacAddress,
                        SiteCode});
            return ((int)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetTaskSequencePackages", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetTaskSequencePackages(string SiteCode) {
            object[] results = this.Invoke("GetTaskSequencePackages", new object[] {
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetTaskSequenceReferencesStatus", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetTaskSequenceReferencesStatus(string PackageID, string SiteCode) {
            object[] results = this.Invoke("GetTaskSequenceReferencesStatus", new object[] {
                        PackageID,
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetTaskSequences", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetTaskSequences(string SiteCode) {
            object[] results = this.Invoke("GetTaskSequences", new object[] {
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/GetTaskSequencesFiltered", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetTaskSequencesFiltered(string FilterProperty, string FilterValue, string SiteCode) {
            object[] results = this.Invoke("GetTaskSequencesFiltered", new object[] {
                        FilterProperty,
                        FilterValue,
                        SiteCode});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/HasAdvertisement", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool HasAdvertisement(string ComputerName, string MacAddress, string AdvertisementID, string SiteCode) {
            object[] results = this.Invoke("HasAdvertisement", new object[] {
                        ComputerName,
                        MacAddress,
                        AdvertisementID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/HasOSDAdvertisement", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool HasOSDAdvertisement(string ComputerName, string MacAddress, string SiteCode) {
            object[] results = this.Invoke("HasOSDAdvertisement", new object[] {
                        ComputerName,
                        MacAddress,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/HasOSDAdvertisementByCollectionID", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool HasOSDAdvertisementByCollectionID(string ComputerName, string MacAddress, string CollectionID, string SiteCode) {
            object[] results = this.Invoke("HasOSDAdvertisementByCollectionID", new object[] {
                        ComputerName,
                        MacAddress,
                        CollectionID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/HasOSDAdvertisementByID", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool HasOSDAdvertisementByID(int ResourceID, string SiteCode) {
            object[] results = this.Invoke("HasOSDAdvertisementByID", new object[] {
                        ResourceID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/IsComputerKnown", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool IsComputerKnown(string SMBIOSGUID, string MacAddress, string SiteCode) {
            object[] results = this.Invoke("IsComputerKnown", new object[] {
                        SMBIOSGUID,
                        MacAddress,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/RefreshCollection", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool RefreshCollection(string CollectionID, bool IncludeSubcollections, string SiteCode) {
            object[] results = this.Invoke("RefreshCollection", new object[] {
                        CollectionID,
                        IncludeSubcollections,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/RemoveComputerFromCollection", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool RemoveComputerFromCollection(string ComputerName, string MacAddress, string CollectionID, string SiteCode) {
            object[] results = this.Invoke("RemoveComputerFromCollection", new object[] {
                        ComputerName,
                        MacAddress,
                        CollectionID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/RemoveComputerFromCollectionByID", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool RemoveComputerFromCollectionByID(int ResourceID, string CollectionID, string SiteCode) {
            object[] results = this.Invoke("RemoveComputerFromCollectionByID", new object[] {
                        ResourceID,
                        CollectionID,
                        SiteCode});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/OSDDeployment/SearchComputerByName", RequestNamespace="http://deploymentservice.example/OSDDeployment", ResponseNamespace="http://deploymentservice.example/OSDDeployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] SearchComputerByName(string ComputerName, string SiteCode) {
            object[] results = this.Invoke("SearchComputerByName", new object[] {
                        ComputerName,
                        SiteCode});
            return ((string[])(results[0]));
        }
    }
}
