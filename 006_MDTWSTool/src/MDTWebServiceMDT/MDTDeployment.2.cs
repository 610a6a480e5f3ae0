#pragma warning disable 1591

namespace MDTWSTool.MDTWebServiceMDT {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class MDTDeployment : System.Web.Services.Protocols.SoapHttpClientProtocol {

        /// <remarks/>
        public event AddMakeModelCompletedEventHandler AddMakeModelCompleted {
            add {
                // Delegate.Combine returns the other argument when one side is null, so the first
                // subscriber is stored as is, and subscribing null leaves the list unchanged.
                // Combine is typed as Delegate, so the result must be cast back to the handler
                // type; the cast cannot fail here because both operands already have that type.
                this.bv = ((AddMakeModelCompletedEventHandler)(System.Delegate.Combine(this.bv, value)));
            }
            remove {
                // Delegate.Remove drops only the last occurrence of value in the list. For
                // example, after adding h1, h2 and h1 the list is h1, h2, h1, and removing h1 once
                // leaves h1, h2. Removing a handler that was never added, or removing null,
                // returns the list unchanged and does not throw. Removing the only remaining
                // handler sets the field back to null.
                this.bv = ((AddMakeModelCompletedEventHandler)(System.Delegate.Remove(this.bv, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteMakeModelCompletedEventHandler DeleteMakeModelCompleted {
            add {
                // Delegates are immutable, so each add or remove builds a new list and assigns it.
                // A copy of the field taken before this assignment still holds the old handlers.
                this.bw = ((DeleteMakeModelCompletedEventHandler)(System.Delegate.Combine(this.bw, value)));
            }
            remove {
                // Handlers are matched by equality of target and method. To be able to remove a
                // handler later, keep a reference to the same delegate that was added.
                this.bw = ((DeleteMakeModelCompletedEventHandler)(System.Delegate.Remove(this.bw, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteMakeModelByIDCompletedEventHandler DeleteMakeModelByIDCompleted {
            add {
                // Adding the same handler twice makes it run twice for each completion, and it
                // must be removed twice to stop it running.
                this.bx = ((DeleteMakeModelByIDCompletedEventHandler)(System.Delegate.Combine(this.bx, value)));
            }
            remove {
                this.bx = ((DeleteMakeModelByIDCompletedEventHandler)(System.Delegate.Remove(this.bx, value)));
            }
        }
        
        /// <remarks/>
        public event GetMakeModelCompletedEventHandler GetMakeModelCompleted {
            add {
                // Combining lists keeps the order of subscription, so handlers run in the order
                // they were added.
                this.bz = ((GetMakeModelCompletedEventHandler)(System.Delegate.Combine(this.bz, value)));
            }
            remove {
                this.bz = ((GetMakeModelCompletedEventHandler)(System.Delegate.Remove(this.bz, value)));
            }
        }
        
        /// <remarks/>
        public event GetMakeModelsCompletedEventHandler GetMakeModelsCompleted {
            add {
                this.ca = ((GetMakeModelsCompletedEventHandler)(System.Delegate.Combine(this.ca, value)));
            }
            remove {
                this.ca = ((GetMakeModelsCompletedEventHandler)(System.Delegate.Remove(this.ca, value)));
            }
        }
        
        /// <remarks/>
        public event GetMakeModelIDCompletedEventHandler GetMakeModelIDCompleted {
            add {
                this.cb = ((GetMakeModelIDCompletedEventHandler)(System.Delegate.Combine(this.cb, value)));
            }
            remove {
                this.cb = ((GetMakeModelIDCompletedEventHandler)(System.Delegate.Remove(this.cb, value)));
            }
        }
        
        /// <remarks/>
        public event UpdateMakeModelCompletedEventHandler UpdateMakeModelCompleted {
            add {
                this.cc = ((UpdateMakeModelCompletedEventHandler)(System.Delegate.Combine(this.cc, value)));
            }
            remove {
                this.cc = ((UpdateMakeModelCompletedEventHandler)(System.Delegate.Remove(this.cc, value)));
            }
        }
        
        /// <remarks/>
        public event AddRoleCompletedEventHandler AddRoleCompleted {
            add {
                this.cd = ((AddRoleCompletedEventHandler)(System.Delegate.Combine(this.cd, value)));
            }
            remove {
                this.cd = ((AddRoleCompletedEventHandler)(System.Delegate.Remove(this.cd, value)));
            }
        }
        
        /// <remarks/>
        public event AddRoleToObjectCompletedEventHandler AddRoleToObjectCompleted {
            add {
                this.ce = ((AddRoleToObjectCompletedEventHandler)(System.Delegate.Combine(this.ce, value)));
            }
            remove {
                this.ce = ((AddRoleToObjectCompletedEventHandler)(System.Delegate.Remove(this.ce, value)));
            }
        }
        
        /// <remarks/>
        public event AddRoleToObjectByIDCompletedEventHandler AddRoleToObjectByIDCompleted {
            add {
                this.cf = ((AddRoleToObjectByIDCompletedEventHandler)(System.Delegate.Combine(this.cf, value)));
            }
            remove {
                this.cf = ((AddRoleToObjectByIDCompletedEventHandler)(System.Delegate.Remove(this.cf, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteAllRolesFromObjectCompletedEventHandler DeleteAllRolesFromObjectCompleted {
            add {
                this.cg = ((DeleteAllRolesFromObjectCompletedEventHandler)(System.Delegate.Combine(this.cg, value)));
            }
            remove {
                this.cg = ((DeleteAllRolesFromObjectCompletedEventHandler)(System.Delegate.Remove(this.cg, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteRoleCompletedEventHandler DeleteRoleCompleted {
            add {
                this.ch = ((DeleteRoleCompletedEventHandler)(System.Delegate.Combine(this.ch, value)));
            }
            remove {
                this.ch = ((DeleteRoleCompletedEventHandler)(System.Delegate.Remove(this.ch, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteRoleByIDCompletedEventHandler DeleteRoleByIDCompleted {
            add {
                this.ci = ((DeleteRoleByIDCompletedEventHandler)(System.Delegate.Combine(this.ci, value)));
            }
            remove {
                this.ci = ((DeleteRoleByIDCompletedEventHandler)(System.Delegate.Remove(this.ci, value)));
            }
        }

        /// <remarks/>
        public event DeleteRoleFromObjectCompletedEventHandler DeleteRoleFromObjectCompleted {
            add {
                this.cj = ((DeleteRoleFromObjectCompletedEventHandler)(System.Delegate.Combine(this.cj, value)));
            }
            remove {
                this.cj = ((DeleteRoleFromObjectCompletedEventHandler)(System.Delegate.Remove(this.cj, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteRoleFromObjectByIDCompletedEventHandler DeleteRoleFromObjectByIDCompleted {
            add {
                this.ck = ((DeleteRoleFromObjectByIDCompletedEventHandler)(System.Delegate.Combine(this.ck, value)));
            }
            remove {
                this.ck = ((DeleteRoleFromObjectByIDCompletedEventHandler)(System.Delegate.Remove(this.ck, value)));
            }
        }
        
        /// <remarks/>
        public event GetRoleCompletedEventHandler GetRoleCompleted {
            add {
                this.cl = ((GetRoleCompletedEventHandler)(System.Delegate.Combine(this.cl, value)));
            }
            remove {
                this.cl = ((GetRoleCompletedEventHandler)(System.Delegate.Remove(this.cl, value)));
            }
        }
        
        /// <remarks/>
        public event GetRoleIDCompletedEventHandler GetRoleIDCompleted {
            add {
                this.cm = ((GetRoleIDCompletedEventHandler)(System.Delegate.Combine(this.cm, value)));
            }
            remove {
                this.cm = ((GetRoleIDCompletedEventHandler)(System.Delegate.Remove(this.cm, value)));
            }
        }
        
        /// <remarks/>
        public event GetRolesCompletedEventHandler GetRolesCompleted {
            add {
                this.cn = ((GetRolesCompletedEventHandler)(System.Delegate.Combine(this.cn, value)));
            }
            remove {
                this.cn = ((GetRolesCompletedEventHandler)(System.Delegate.Remove(this.cn, value)));
            }
        }
        
        /// <remarks/>
        public event UpdateRoleCompletedEventHandler UpdateRoleCompleted {
            add {
                this.co = ((UpdateRoleCompletedEventHandler)(System.Delegate.Combine(this.co, value)));
            }
            remove {
                this.co = ((UpdateRoleCompletedEventHandler)(System.Delegate.Remove(this.co, value)));
            }
        }
        
        /// <remarks/>
        public event AddRoleMappingCompletedEventHandler AddRoleMappingCompleted {
            add {
                this.cp = ((AddRoleMappingCompletedEventHandler)(System.Delegate.Combine(this.cp, value)));
            }
            remove {
                this.cp = ((AddRoleMappingCompletedEventHandler)(System.Delegate.Remove(this.cp, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteRoleMappingCompletedEventHandler DeleteRoleMappingCompleted {
            add {
                this.cq = ((DeleteRoleMappingCompletedEventHandler)(System.Delegate.Combine(this.cq, value)));
            }
            remove {
                this.cq = ((DeleteRoleMappingCompletedEventHandler)(System.Delegate.Remove(this.cq, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteAllRoleMappingsCompletedEventHandler DeleteAllRoleMappingsCompleted {
            add {
                this.cr = ((DeleteAllRoleMappingsCompletedEventHandler)(System.Delegate.Combine(this.cr, value)));
            }
            remove {
                this.cr = ((DeleteAllRoleMappingsCompletedEventHandler)(System.Delegate.Remove(this.cr, value)));
            }
        }

        /// <remarks/>
        public event GetRoleMappingsCompletedEventHandler GetRoleMappingsCompleted {
            add {
                this.cs = ((GetRoleMappingsCompletedEventHandler)(System.Delegate.Combine(this.cs, value)));
            }
            remove {
                this.cs = ((GetRoleMappingsCompletedEventHandler)(System.Delegate.Remove(this.cs, value)));
            }
        }
        
        /// <remarks/>
        public event GetRoleMappingsForRoleCompletedEventHandler GetRoleMappingsForRoleCompleted {
            add {
                this.ct = ((GetRoleMappingsForRoleCompletedEventHandler)(System.Delegate.Combine(this.ct, value)));
            }
            remove {
                this.ct = ((GetRoleMappingsForRoleCompletedEventHandler)(System.Delegate.Remove(this.ct, value)));
            }
        }

        /// <remarks/>
        public event AddPackageCompletedEventHandler AddPackageCompleted {
            add {
                // The package events use the same pattern as the make/model and role events. Each
                // event has its own field, so subscribing to one operation's completion never
                // affects the handlers of another operation.
                this.cu = ((AddPackageCompletedEventHandler)(System.Delegate.Combine(this.cu, value)));
            }
            remove {
                this.cu = ((AddPackageCompletedEventHandler)(System.Delegate.Remove(this.cu, value)));
            }
        }
        
        /// <remarks/>
        public event AddPackageToObjectCompletedEventHandler AddPackageToObjectCompleted {
            add {
                this.cv = ((AddPackageToObjectCompletedEventHandler)(System.Delegate.Combine(this.cv, value)));
            }
            remove {
                this.cv = ((AddPackageToObjectCompletedEventHandler)(System.Delegate.Remove(this.cv, value)));
            }
        }
        
        /// <remarks/>
        public event AddPackageToObjectByIDCompletedEventHandler AddPackageToObjectByIDCompleted {
            add {
                this.cw = ((AddPackageToObjectByIDCompletedEventHandler)(System.Delegate.Combine(this.cw, value)));
            }
            remove {
                this.cw = ((AddPackageToObjectByIDCompletedEventHandler)(System.Delegate.Remove(this.cw, value)));
            }
        }
    }
}

#pragma warning restore 1591
