namespace MDTWSTool.MDTWebServiceAD {
    using System.Diagnostics;
    using System.Web.Services;
    using System.ComponentModel;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="ActiveDirectorySoap", Namespace="http://deploymentservice.example/ActiveDirectory")]
    public partial class ActiveDirectory : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public ActiveDirectory() {
            this.Url = global::MDTWSTool.Properties.Settings.Default.MDTWebService_MDTWebServiceAD_ActiveDirectory;
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/AddComputerToGroup", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddComputerToGroup(string ComputerName, string GroupName) {
            object[] results = this.Invoke("AddComputerToGroup", new object[] {
                        ComputerName,
                        GroupName});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/AddUserToGroup", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool AddUserToGroup(string UserName, string GroupName) {
            object[] results = this.Invoke("AddUserToGroup", new object[] {
                        UserName,
                        GroupName});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/CopyComputer", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool CopyComputer(string SourceComputerName, string NewComputerName, string OU, string Description) {
            object[] results = this.Invoke("CopyComputer", new object[] {
                        SourceComputerName,
                        NewComputerName,
                        OU,
                        Description});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/DoesComputerExist", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DoesComputerExist(string ComputerName) {
            object[] results = this.Invoke("DoesComputerExist", new object[] {
                        ComputerName});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/DoesUserExist", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool DoesUserExist(string UserName) {
            object[] results = this.Invoke("DoesUserExist", new object[] {
                        UserName});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GenerateComputerName", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GenerateComputerName(string Prefix, string SerialNumber, string MacAddress) {
            object[] results = this.Invoke("GenerateComputerName", new object[] {
                        Prefix,
                        SerialNumber,
                        MacAddress});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetADSite", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetADSite() {
            object[] results = this.Invoke("GetADSite", new object[0]);
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetADSiteByIPAddress", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetADSiteByIPAddress(string IPAddress) {
            object[] results = this.Invoke("GetADSiteByIPAddress", new object[] {
                        IPAddress});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetADSiteNames", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetADSiteNames() {
            object[] results = this.Invoke("GetADSiteNames", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetADSites", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetADSites() {
            object[] results = this.Invoke("GetADSites", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetComputerAttribute", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetComputerAttribute(string ComputerName, string AttributeName) {
            object[] results = this.Invoke("GetComputerAttribute", new object[] {
                        ComputerName,
                        AttributeName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetComputerAttributes", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetComputerAttributes(string ComputerName) {
            object[] results = this.Invoke("GetComputerAttributes", new object[] {
                        ComputerName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetComputerDescription", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetComputerDescription(string ComputerName) {
            object[] results = this.Invoke("GetComputerDescription", new object[] {
                        ComputerName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetComputerGroups", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetComputerGroups(string ComputerName) {
            object[] results = this.Invoke("GetComputerGroups", new object[] {
                        ComputerName});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetComputerGroupsByName", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetComputerGroupsByName(string ComputerName) {
            object[] results = this.Invoke("GetComputerGroupsByName", new object[] {
                        ComputerName});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetComputerNameByNetbootGuid", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetComputerNameByNetbootGuid(string NetbootGuid) {
            object[] results = this.Invoke("GetComputerNameByNetbootGuid", new object[] {
                        NetbootGuid});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetComputerNetbootGuid", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetComputerNetbootGuid(string ComputerName) {
            object[] results = this.Invoke("GetComputerNetbootGuid", new object[] {
                        ComputerName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetComputerParentPath", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetComputerParentPath(string ComputerName) {
            object[] results = this.Invoke("GetComputerParentPath", new object[] {
                        ComputerName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetDefaultComputerContainer", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetDefaultComputerContainer(string DomainName) {
            object[] results = this.Invoke("GetDefaultComputerContainer", new object[] {
                        DomainName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetDefaultUserContainer", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetDefaultUserContainer(string DomainName) {
            object[] results = this.Invoke("GetDefaultUserContainer", new object[] {
                        DomainName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetDomains", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetDomains() {
            object[] results = this.Invoke("GetDomains", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetGroupMemberNames", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetGroupMemberNames(string GroupName) {
            object[] results = this.Invoke("GetGroupMemberNames", new object[] {
                        GroupName});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetGroupMembers", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetGroupMembers(string GroupName) {
            object[] results = this.Invoke("GetGroupMembers", new object[] {
                        GroupName});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetObjectName", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetObjectName(string DistinguishedName) {
            object[] results = this.Invoke("GetObjectName", new object[] {
                        DistinguishedName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetSCCMAssignedSite", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetSCCMAssignedSite() {
            object[] results = this.Invoke("GetSCCMAssignedSite", new object[0]);
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetSCCMAssignedSiteByIPAddress", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetSCCMAssignedSiteByIPAddress(string IPAddress) {
            object[] results = this.Invoke("GetSCCMAssignedSiteByIPAddress", new object[] {
                        IPAddress});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetSCCMServerLocatorPoints", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetSCCMServerLocatorPoints() {
            object[] results = this.Invoke("GetSCCMServerLocatorPoints", new object[0]);
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetSCCMSite", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetSCCMSite() {
            object[] results = this.Invoke("GetSCCMSite", new object[0]);
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetSCCMSiteByIPAddress", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetSCCMSiteByIPAddress(string IPAddress) {
            object[] results = this.Invoke("GetSCCMSiteByIPAddress", new object[] {
                        IPAddress});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetSCCMSiteServer", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetSCCMSiteServer(string SiteCode) {
            object[] results = this.Invoke("GetSCCMSiteServer", new object[] {
                        SiteCode});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetSystemContainer", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetSystemContainer(string DomainName) {
            object[] results = this.Invoke("GetSystemContainer", new object[] {
                        DomainName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetUserAttribute", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetUserAttribute(string UserName, string AttributeName) {
            object[] results = this.Invoke("GetUserAttribute", new object[] {
                        UserName,
                        AttributeName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetUserGroups", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetUserGroups(string UserName) {
            object[] results = this.Invoke("GetUserGroups", new object[] {
                        UserName});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetUserGroupsByName", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetUserGroupsByName(string UserName) {
            object[] results = this.Invoke("GetUserGroupsByName", new object[] {
                        UserName});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/GetUserParentPath", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string GetUserParentPath(string UserName) {
            object[] results = this.Invoke("GetUserParentPath", new object[] {
                        UserName});
            return ((string)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/IsComputerGroupMember", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool IsComputerGroupMember(string ComputerName, string GroupName) {
            object[] results = this.Invoke("IsComputerGroupMember", new object[] {
                        ComputerName,
                        GroupName});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/IsUserGroupMember", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool IsUserGroupMember(string UserName, string GroupName) {
            object[] results = this.Invoke("IsUserGroupMember", new object[] {
                        UserName,
                        GroupName});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/MoveComputerToOU", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool MoveComputerToOU(string ComputerName, string OU) {
            object[] results = this.Invoke("MoveComputerToOU", new object[] {
                        ComputerName,
                        OU});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/MoveUserToOU", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool MoveUserToOU(string UserName, string OU) {
            object[] results = this.Invoke("MoveUserToOU", new object[] {
                        UserName,
                        OU});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/RemoveComputerFromGroup", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool RemoveComputerFromGroup(string ComputerName, string GroupName) {
            object[] results = this.Invoke("RemoveComputerFromGroup", new object[] {
                        ComputerName,
                        GroupName});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/RemoveUserFromGroup", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool RemoveUserFromGroup(string UserName, string GroupName) {
            object[] results = this.Invoke("RemoveUserFromGroup", new object[] {
                        UserName,
                        GroupName});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/SearchComputers", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] SearchComputers(string Filter) {
            object[] results = this.Invoke("SearchComputers", new object[] {
                        Filter});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/SearchUsers", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] SearchUsers(string Filter) {
            object[] results = this.Invoke("SearchUsers", new object[] {
                        Filter});
            return ((string[])(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/SetComputerDescription", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SetComputerDescription(string ComputerName, string Description) {
            object[] results = this.Invoke("SetComputerDescription", new object[] {
                        ComputerName,
                        Description});
            return ((bool)(results[0]));
        }

        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/ActiveDirectory/SetComputerNetbootGuid", RequestNamespace="http://deploymentservice.example/ActiveDirectory", ResponseNamespace="http://deploymentservice.example/ActiveDirectory", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public bool SetComputerNetbootGuid(string ComputerName, string NetbootGuid) {
            object[] results = this.Invoke("SetComputerNetbootGuid", new object[] {
                        ComputerName,
                        NetbootGuid});
            return ((bool)(results[0]));
        }
    }
}
