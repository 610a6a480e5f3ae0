/*
 * Provides part of a SOAP client proxy for a deployment web service. It exposes completion events
 * for gateway and task-sequence operations and, for computer records and locations, one blocking
 * call plus a pair of asynchronous overloads per remote operation. Each blocking method packs its
 * arguments into an object array in parameter order, sends it through the base class Invoke, and
 * casts element 0 of the reply to the declared return type. Each asynchronous method creates its
 * SendOrPostCallback once, caches it in a field and passes it to InvokeAsync. When the call ends,
 * the matching private handler wraps the base class's InvokeCompletedEventArgs in an
 * operation-specific args object and raises the event through the same delegate field that the
 * event accessors update.
 */
namespace MDTWSTool.MDTWebServiceMDT {
    public partial class MDTDeployment : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event GetDefaultGatewaysCompletedEventHandler GetDefaultGatewaysCompleted {
            // Delegate.Combine appends the new handler to the invocation list. While the field is
            // still null, the result is just the added handler, so the first subscription needs no
            // special case.
            add {
                this.getDefaultGatewaysCompleted = ((GetDefaultGatewaysCompletedEventHandler)(System.Delegate.Combine(this.getDefaultGatewaysCompleted, value)));
            }
            // Delegate.Remove takes out the last occurrence of the handler. Removing one that was
            // never added leaves the field unchanged, and removing the only one sets the field
            // back to null.
            remove {
                this.getDefaultGatewaysCompleted = ((GetDefaultGatewaysCompletedEventHandler)(System.Delegate.Remove(this.getDefaultGatewaysCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetDefaultGatewaysForLocationCompletedEventHandler GetDefaultGatewaysForLocationCompleted {
            add {
                // The cast back to the specific handler type is needed because Combine and Remove
                // return the general Delegate type. Both operands share this one delegate type, so
                // the cast succeeds.
                this.getDefaultGatewaysForLocationCompleted = ((GetDefaultGatewaysForLocationCompletedEventHandler)(System.Delegate.Combine(this.getDefaultGatewaysForLocationCompleted, value)));
            }
            remove {
                this.getDefaultGatewaysForLocationCompleted = ((GetDefaultGatewaysForLocationCompletedEventHandler)(System.Delegate.Remove(this.getDefaultGatewaysForLocationCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event AddSCCMTaskSequenceCompletedEventHandler AddSCCMTaskSequenceCompleted {
            add {
                // The public event is only an add and remove pair. The delegate itself lives in a
                // private field, and the code that raises the event reads that field.
                this.addSCCMTaskSequenceCompleted = ((AddSCCMTaskSequenceCompletedEventHandler)(System.Delegate.Combine(this.addSCCMTaskSequenceCompleted, value)));
            }
            remove {
                this.addSCCMTaskSequenceCompleted = ((AddSCCMTaskSequenceCompletedEventHandler)(System.Delegate.Remove(this.addSCCMTaskSequenceCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteSCCMTaskSequenceCompletedEventHandler DeleteSCCMTaskSequenceCompleted {
            add {
                // Adding the same handler twice puts it in the list twice, so it runs twice per
                // raise. A single removal takes out only one of the copies.
                this.deleteSCCMTaskSequenceCompleted = ((DeleteSCCMTaskSequenceCompletedEventHandler)(System.Delegate.Combine(this.deleteSCCMTaskSequenceCompleted, value)));
            }
            remove {
                this.deleteSCCMTaskSequenceCompleted = ((DeleteSCCMTaskSequenceCompletedEventHandler)(System.Delegate.Remove(this.deleteSCCMTaskSequenceCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetSCCMTaskSequenceCompletedEventHandler GetSCCMTaskSequenceCompleted {
            add {
                this.getSCCMTaskSequenceCompleted = ((GetSCCMTaskSequenceCompletedEventHandler)(System.Delegate.Combine(this.getSCCMTaskSequenceCompleted, value)));
            }
            remove {
                this.getSCCMTaskSequenceCompleted = ((GetSCCMTaskSequenceCompletedEventHandler)(System.Delegate.Remove(this.getSCCMTaskSequenceCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetSCCMTaskSequencesCompletedEventHandler GetSCCMTaskSequencesCompleted {
            add {
                // Subscribing or unsubscribing replaces the field with a new delegate, because
                // delegates are immutable. A raise already in progress keeps the list it had when
                // it started.
                this.getSCCMTaskSequencesCompleted = ((GetSCCMTaskSequencesCompletedEventHandler)(System.Delegate.Combine(this.getSCCMTaskSequencesCompleted, value)));
            }
            remove {
                this.getSCCMTaskSequencesCompleted = ((GetSCCMTaskSequencesCompletedEventHandler)(System.Delegate.Remove(this.getSCCMTaskSequencesCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetAssignedSCCMTaskSequencesCompletedEventHandler GetAssignedSCCMTaskSequencesCompleted {
            add {
                this.getAssignedSCCMTaskSequencesCompleted = ((GetAssignedSCCMTaskSequencesCompletedEventHandler)(System.Delegate.Combine(this.getAssignedSCCMTaskSequencesCompleted, value)));
            }
            remove {
                this.getAssignedSCCMTaskSequencesCompleted = ((GetAssignedSCCMTaskSequencesCompletedEventHandler)(System.Delegate.Remove(this.getAssignedSCCMTaskSequencesCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetAllSCCMTaskSequencesCompletedEventHandler GetAllSCCMTaskSequencesCompleted {
            add {
                this.getAllSCCMTaskSequencesCompleted = ((GetAllSCCMTaskSequencesCompletedEventHandler)(System.Delegate.Combine(this.getAllSCCMTaskSequencesCompleted, value)));
            }
            remove {
                this.getAllSCCMTaskSequencesCompleted = ((GetAllSCCMTaskSequencesCompletedEventHandler)(System.Delegate.Remove(this.getAllSCCMTaskSequencesCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event UpdateSCCMTaskSequenceCompletedEventHandler UpdateSCCMTaskSequenceCompleted {
            add {
                this.updateSCCMTaskSequenceCompleted = ((UpdateSCCMTaskSequenceCompletedEventHandler)(System.Delegate.Combine(this.updateSCCMTaskSequenceCompleted, value)));
            }
            remove {
                this.updateSCCMTaskSequenceCompleted = ((UpdateSCCMTaskSequenceCompletedEventHandler)(System.Delegate.Remove(this.updateSCCMTaskSequenceCompleted, value)));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddComputer", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int AddComputer(string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description) {
            // Invoke serializes the array as the wrapped request element, with one child per
            // parameter in this order. It sends the request synchronously and blocks until the
            // response arrives. A SOAP fault or transport failure surfaces as an exception rather
            // than as a return value.
            object[] results = this.Invoke("AddComputer", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID,
                        Description});
            // With no out or ref parameters, the reply array holds only the return value, at index
            // 0. The cast unboxes it to int, so the response must carry an integer element.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void AddComputerAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description) {
            // Passing null as userState starts the call with no caller token, so the completion
            // args carry null in UserState.
            this.AddComputerAsync(SerialNumber, AssetTag, MacAddress, UUID, Description, null);
        }
        
        /// <remarks/>
        public void AddComputerAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description, object userState) {
            // The callback is built on the first asynchronous call and cached in the field. Later
            // calls reuse that one delegate instead of allocating a new one each time.
            if ((this.AddComputerOperationCompleted == null)) {
                this.AddComputerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAddComputerOperationCompleted);
            }
            // InvokeAsync returns at once. The base class posts the cached callback through the
            // synchronization context captured at this call, so in a UI application the completion
            // handler runs on the calling thread.
            this.InvokeAsync("AddComputer", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID,
                        Description}, this.AddComputerOperationCompleted, userState);
        }
        
        /// <summary>
        /// Runs as the SendOrPostCallback for AddComputer asynchronous calls. Its arg is the base
        /// class's completion record, which holds the results, the error, the cancellation flag and
        /// the userState.
        /// </summary>
        private void OnAddComputerOperationCompleted(object arg) {
            // With no subscriber, the completion is dropped without a trace, including any error.
            // Callers who need the outcome must subscribe before starting the call.
            if ((this.addComputerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The four values are moved into an args type tied to this operation, rather than
                // exposed as the raw object array. This client is passed as the sender.
                this.addComputerCompleted(this, new AddComputerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteComputer", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteComputer(string SerialNumber, string AssetTag, string MacAddress, string UUID) {
            // Each argument is sent under the element named after its parameter. Swapping two
            // string arguments at a call site therefore sends them under the wrong names without
            // any error.
            object[] results = this.Invoke("DeleteComputer", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID});
            // The first reply element is cast to string. A null value passes this reference cast
            // unchanged, unlike the unboxing casts to int elsewhere in this class.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void DeleteComputerAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID) {
            // Delegates to the full overload with a null userState, so two such calls in flight
            // cannot be told apart by their completion args.
            this.DeleteComputerAsync(SerialNumber, AssetTag, MacAddress, UUID, null);
        }
        
        /// <remarks/>
        public void DeleteComputerAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID, object userState) {
            // Each operation keeps its own cached callback. DeleteComputer completions therefore
            // reach only this operation's handler, even while other operations' calls are
            // outstanding.
            if ((this.DeleteComputerOperationCompleted == null)) {
                this.DeleteComputerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeleteComputerOperationCompleted);
            }
            this.InvokeAsync("DeleteComputer", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID}, this.DeleteComputerOperationCompleted, userState);
        }
        
        private void OnDeleteComputerOperationCompleted(object arg) {
            // The null check keeps a completion without subscribers from throwing a
            // NullReferenceException inside the posted callback.
            if ((this.deleteComputerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event fires for each finished asynchronous call, whether it succeeded,
                // failed or was cancelled. Subscribers should check Error and Cancelled before
                // reading the result.
                this.deleteComputerCompleted(this, new DeleteComputerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/DeleteComputerByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string DeleteComputerByID(int ComputerID) {
            // The whole request is a single integer key, unlike DeleteComputer, which sends four
            // identifying strings.
            object[] results = this.Invoke("DeleteComputerByID", new object[] {
                        ComputerID});
            // The reply is a string, handled like DeleteComputer's reply.
            return ((string)(results[0]));
        }
        
        /// <remarks/>
        public void DeleteComputerByIDAsync(int ComputerID) {
            this.DeleteComputerByIDAsync(ComputerID, null);
        }
        
        /// <remarks/>
        public void DeleteComputerByIDAsync(int ComputerID, object userState) {
            // The cached callback is shared by every DeleteComputerByID call on this client. Each
            // completion is told apart only by the userState it carries.
            if ((this.DeleteComputerByIDOperationCompleted == null)) {
                this.DeleteComputerByIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnDeleteComputerByIDOperationCompleted);
            }
            this.InvokeAsync("DeleteComputerByID", new object[] {
                        ComputerID}, this.DeleteComputerByIDOperationCompleted, userState);
        }
        
        private void OnDeleteComputerByIDOperationCompleted(object arg) {
            // The completion record is passed to this handler as object, so the cast restores its
            // real type before its four values are read.
            if ((this.deleteComputerByIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.deleteComputerByIDCompleted(this, new DeleteComputerByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetComputer", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public ComputerIdentity GetComputer(int ComputerID) {
            // The integer key is boxed into the argument array, and the serializer writes it as
            // the ComputerID element.
            object[] results = this.Invoke("GetComputer", new object[] {
                        ComputerID});
            // The returned ComputerIdentity is a new object deserialized from the reply. Changing
            // it on the client does not change anything held by the service.
            return ((ComputerIdentity)(results[0]));
        }
        
        /// <remarks/>
        public void GetComputerAsync(int ComputerID) {
            // Delegates with a null userState, like the other short asynchronous overloads.
            this.GetComputerAsync(ComputerID, null);
        }
        
        /// <remarks/>
        public void GetComputerAsync(int ComputerID, object userState) {
            if ((this.GetComputerOperationCompleted == null)) {
                // Bound to this instance's handler, so completions raise the event on the same
                // client that started the call.
                this.GetComputerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetComputerOperationCompleted);
            }
            this.InvokeAsync("GetComputer", new object[] {
                        ComputerID}, this.GetComputerOperationCompleted, userState);
        }
        
        private void OnGetComputerOperationCompleted(object arg) {
            if ((this.getComputerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.getComputerCompleted(this, new GetComputerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetComputers", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public ComputerIdentity[] GetComputers() {
            // An empty array is passed because the operation takes no parameters. The request
            // still carries an empty wrapper element named after the operation.
            object[] results = this.Invoke("GetComputers", new object[0]);
            // The reply is cast to an array of ComputerIdentity. Code that iterates the result
            // should allow for null as well as for an empty array.
            return ((ComputerIdentity[])(results[0]));
        }
        
        /// <remarks/>
        public void GetComputersAsync() {
            this.GetComputersAsync(null);
        }
        
        /// <remarks/>
        public void GetComputersAsync(object userState) {
            if ((this.GetComputersOperationCompleted == null)) {
                this.GetComputersOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetComputersOperationCompleted);
            }
            // The argument array is empty here too, so only the cached callback and userState vary
            // between calls.
            this.InvokeAsync("GetComputers", new object[0], this.GetComputersOperationCompleted, userState);
        }
        
        private void OnGetComputersOperationCompleted(object arg) {
            if ((this.getComputersCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The event args receive the whole results array. The collection reaches
                // subscribers only through GetComputersCompletedEventArgs.
                this.getComputersCompleted(this, new GetComputersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetComputerID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int GetComputerID(string SerialNumber, string AssetTag, string MacAddress, string UUID) {
            // Sends the same four identifiers, in the same order, as DeleteComputer, but returns
            // an int instead of a status string.
            object[] results = this.Invoke("GetComputerID", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID});
            // Unboxed to int like AddComputer's result, so the reply must contain an integer
            // value.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void GetComputerIDAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID) {
            this.GetComputerIDAsync(SerialNumber, AssetTag, MacAddress, UUID, null);
        }
        
        /// <remarks/>
        public void GetComputerIDAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID, object userState) {
            // Follows the same lazy creation as the other operations. The null test runs on every
            // call, but the assignment happens only once per client.
            if ((this.GetComputerIDOperationCompleted == null)) {
                this.GetComputerIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetComputerIDOperationCompleted);
            }
            this.InvokeAsync("GetComputerID", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID}, this.GetComputerIDOperationCompleted, userState);
        }
        
        private void OnGetComputerIDOperationCompleted(object arg) {
            if ((this.getComputerIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.getComputerIDCompleted(this, new GetComputerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/SearchComputerID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int SearchComputerID(string SearchValue) {
            // A single free-form string is sent. How it is matched against stored records is
            // decided by the service, and an int comes back.
            object[] results = this.Invoke("SearchComputerID", new object[] {
                        SearchValue});
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void SearchComputerIDAsync(string SearchValue) {
            this.SearchComputerIDAsync(SearchValue, null);
        }
        
        /// <remarks/>
        public void SearchComputerIDAsync(string SearchValue, object userState) {
            if ((this.SearchComputerIDOperationCompleted == null)) {
                // Caches the callback that routes SearchComputerID completions to its own handler.
                this.SearchComputerIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnSearchComputerIDOperationCompleted);
            }
            this.InvokeAsync("SearchComputerID", new object[] {
                        SearchValue}, this.SearchComputerIDOperationCompleted, userState);
        }
        
        private void OnSearchComputerIDOperationCompleted(object arg) {
            // As in the other handlers, the event is raised only when at least one handler is
            // attached.
            if ((this.searchComputerIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.searchComputerIDCompleted(this, new SearchComputerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/UpdateComputer", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        [return: System.Xml.Serialization.XmlElementAttribute("MDTID")]
        public int UpdateComputer(string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description) {
            // Sends the same five values as AddComputer, in the same order, under the same
            // parameter names.
            object[] results = this.Invoke("UpdateComputer", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID,
                        Description});
            // The return attribute makes the serializer read the result from an element named
            // MDTID, instead of the default name formed by appending Result to the operation name.
            // Without it, the reply element would not be matched to the return value.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void UpdateComputerAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description) {
            this.UpdateComputerAsync(SerialNumber, AssetTag, MacAddress, UUID, Description, null);
        }
        
        /// <remarks/>
        public void UpdateComputerAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description, object userState) {
            // The callback field is specific to UpdateComputer, so its completions raise only
            // UpdateComputerCompleted.
            if ((this.UpdateComputerOperationCompleted == null)) {
                this.UpdateComputerOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateComputerOperationCompleted);
            }
            this.InvokeAsync("UpdateComputer", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID,
                        Description}, this.UpdateComputerOperationCompleted, userState);
        }
        
        private void OnUpdateComputerOperationCompleted(object arg) {
            if ((this.updateComputerCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // The results array still holds the MDTID value at index 0, and the args object
                // exposes it to subscribers.
                this.updateComputerCompleted(this, new UpdateComputerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/UpdateComputerByID", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int UpdateComputerByID(int ComputerID, string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description) {
            // ComputerID goes first, ahead of the same five values that UpdateComputer sends. The
            // service therefore receives the record key alongside the descriptive values.
            object[] results = this.Invoke("UpdateComputerByID", new object[] {
                        ComputerID,
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID,
                        Description});
            // The reply element has the default name here, since this method carries no return
            // attribute, unlike UpdateComputer.
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void UpdateComputerByIDAsync(int ComputerID, string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description) {
            // Forwards every argument unchanged and adds a null userState.
            this.UpdateComputerByIDAsync(ComputerID, SerialNumber, AssetTag, MacAddress, UUID, Description, null);
        }
        
        /// <remarks/>
        public void UpdateComputerByIDAsync(int ComputerID, string SerialNumber, string AssetTag, string MacAddress, string UUID, string Description, object userState) {
            if ((this.UpdateComputerByIDOperationCompleted == null)) {
                this.UpdateComputerByIDOperationCompleted = new System.Threading.SendOrPostCallback(this.OnUpdateComputerByIDOperationCompleted);
            }
            // The argument order must match the parameter order of the blocking method, because
            // both build the same wrapped request.
            this.InvokeAsync("UpdateComputerByID", new object[] {
                        ComputerID,
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID,
                        Description}, this.UpdateComputerByIDOperationCompleted, userState);
        }
        
        private void OnUpdateComputerByIDOperationCompleted(object arg) {
            if ((this.updateComputerByIDCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                this.updateComputerByIDCompleted(this, new UpdateComputerByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/GetComputerRoles", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public string[] GetComputerRoles(string SerialNumber, string AssetTag, string MacAddress, string UUID) {
            // The four identifiers select the computer. The reply is a string array taken from
            // element 0 of the results.
            object[] results = this.Invoke("GetComputerRoles", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID});
            // The string array is returned as deserialized. A reply with no role entries may come
            // back as null or as an empty array.
            return ((string[])(results[0]));
        }
        
        /// <remarks/>
        public void GetComputerRolesAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID) {
            this.GetComputerRolesAsync(SerialNumber, AssetTag, MacAddress, UUID, null);
        }
        
        /// <remarks/>
        public void GetComputerRolesAsync(string SerialNumber, string AssetTag, string MacAddress, string UUID, object userState) {
            if ((this.GetComputerRolesOperationCompleted == null)) {
                this.GetComputerRolesOperationCompleted = new System.Threading.SendOrPostCallback(this.OnGetComputerRolesOperationCompleted);
            }
            // Sends the same four values as the blocking call and completes through
            // GetComputerRolesCompleted.
            this.InvokeAsync("GetComputerRoles", new object[] {
                        SerialNumber,
                        AssetTag,
                        MacAddress,
                        UUID}, this.GetComputerRolesOperationCompleted, userState);
        }
        
        private void OnGetComputerRolesOperationCompleted(object arg) {
            if ((this.getComputerRolesCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Subscribers read the role list from the args object, not from a return value.
                this.getComputerRolesCompleted(this, new GetComputerRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }
        
        /// <remarks/>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://deploymentservice.example/Deployment/AddLocation", RequestNamespace="http://deploymentservice.example/Deployment", ResponseNamespace="http://deploymentservice.example/Deployment", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public int AddLocation(string Location) {
            // Location is sent as a single element. The integer reply is returned as is, with no
            // check on its value.
            object[] results = this.Invoke("AddLocation", new object[] {
                        Location});
            return ((int)(results[0]));
        }
        
        /// <remarks/>
        public void AddLocationAsync(string Location) {
            this.AddLocationAsync(Location, null);
        }
        
        /// <remarks/>
        public void AddLocationAsync(string Location, object userState) {
            // Caches the AddLocation callback on first use, like every other operation in this
            // class.
            if ((this.AddLocationOperationCompleted == null)) {
                this.AddLocationOperationCompleted = new System.Threading.SendOrPostCallback(this.OnAddLocationOperationCompleted);
            }
            // Starts the request and returns at once. The outcome arrives only through the
            // AddLocationCompleted event.
            this.InvokeAsync("AddLocation", new object[] {
                        Location}, this.AddLocationOperationCompleted, userState);
        }
        
        private void OnAddLocationOperationCompleted(object arg) {
            if ((this.addLocationCompleted != null)) {
                System.Web.Services.Protocols.InvokeCompletedEventArgs invokeArgs = ((System.Web.Services.Protocols.InvokeCompletedEventArgs)(arg));
                // Wraps the completion record for AddLocation subscribers, with this client as the
                // sender.
                this.addLocationCompleted(this, new AddLocationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState));
            }
        }

    }
}
