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
                this.addMakeModelCompleted = ((AddMakeModelCompletedEventHandler)(System.Delegate.Combine(this.addMakeModelCompleted, value)));
            }
            remove {
                // Delegate.Remove drops only the last occurrence of value in the list. For
                // example, after adding h1, h2 and h1 the list is h1, h2, h1, and removing h1 once
                // leaves h1, h2. Removing a handler that was never added, or removing null,
                // returns the list unchanged and does not throw. Removing the only remaining
                // handler sets the field back to null.
                this.addMakeModelCompleted = ((AddMakeModelCompletedEventHandler)(System.Delegate.Remove(this.addMakeModelCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteMakeModelCompletedEventHandler DeleteMakeModelCompleted {
            add {
                // Delegates are immutable, so each add or remove builds a new list and assigns it.
                // A copy of the field taken before this assignment still holds the old handlers.
                this.deleteMakeModelCompleted = ((DeleteMakeModelCompletedEventHandler)(System.Delegate.Combine(this.deleteMakeModelCompleted, value)));
            }
            remove {
                // Handlers are matched by equality of target and method. To be able to remove a
                // handler later, keep a reference to the same delegate that was added.
                this.deleteMakeModelCompleted = ((DeleteMakeModelCompletedEventHandler)(System.Delegate.Remove(this.deleteMakeModelCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteMakeModelByIDCompletedEventHandler DeleteMakeModelByIDCompleted {
            add {
                // Adding the same handler twice makes it run twice for each completion, and it
                // must be removed twice to stop it running.
                this.deleteMakeModelByIDCompleted = ((DeleteMakeModelByIDCompletedEventHandler)(System.Delegate.Combine(this.deleteMakeModelByIDCompleted, value)));
            }
            remove {
                // If the handler passed in is itself a multicast list, for example h1 combined
                // with h2, Remove looks for that whole sequence as one contiguous run. A list h1,
                // h3, h2 has no run h1, h2, so nothing is removed from it.
                this.deleteMakeModelByIDCompleted = ((DeleteMakeModelByIDCompletedEventHandler)(System.Delegate.Remove(this.deleteMakeModelByIDCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetMakeModelCompletedEventHandler GetMakeModelCompleted {
            add {
                // Combining lists keeps the order of subscription, so handlers run in the order
                // they were added.
                this.getMakeModelCompleted = ((GetMakeModelCompletedEventHandler)(System.Delegate.Combine(this.getMakeModelCompleted, value)));
            }
            remove {
                // The field becomes null again once its last handler is removed. Code that reads
                // it to raise the event must therefore check for null first, because invoking a
                // null delegate throws NullReferenceException.
                this.getMakeModelCompleted = ((GetMakeModelCompletedEventHandler)(System.Delegate.Remove(this.getMakeModelCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetMakeModelsCompletedEventHandler GetMakeModelsCompleted {
            add {
                // Each Combine copies the existing invocation list into a new one, so adding
                // handlers one at a time copies every earlier entry again. For example, the fourth
                // add copies the three handlers already present.
                this.getMakeModelsCompleted = ((GetMakeModelsCompletedEventHandler)(System.Delegate.Combine(this.getMakeModelsCompleted, value)));
            }
            remove {
                // For an instance method, the delegate stored here holds a reference to the
                // method's target object. That object stays reachable for as long as the handler
                // remains in this field, until it is removed with -=.
                this.getMakeModelsCompleted = ((GetMakeModelsCompletedEventHandler)(System.Delegate.Remove(this.getMakeModelsCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetMakeModelIDCompletedEventHandler GetMakeModelIDCompleted {
            add {
                // Invoking the field calls the handlers one after another on the calling thread.
                // Each handler starts only after the previous one has returned; none run in
                // parallel.
                this.getMakeModelIDCompleted = ((GetMakeModelIDCompletedEventHandler)(System.Delegate.Combine(this.getMakeModelIDCompleted, value)));
            }
            remove {
                // A delegate for the same method on a different object is not equal to this one.
                // Removing object B's handler therefore leaves object A's handler in place.
                this.getMakeModelIDCompleted = ((GetMakeModelIDCompletedEventHandler)(System.Delegate.Remove(this.getMakeModelIDCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event UpdateMakeModelCompletedEventHandler UpdateMakeModelCompleted {
            add {
                // When the list is invoked as a single call, an exception thrown by one handler
                // stops the handlers after it from running. Calling GetInvocationList on the field
                // and invoking each entry on its own lets every handler run.
                this.updateMakeModelCompleted = ((UpdateMakeModelCompletedEventHandler)(System.Delegate.Combine(this.updateMakeModelCompleted, value)));
            }
            remove {
                this.updateMakeModelCompleted = ((UpdateMakeModelCompletedEventHandler)(System.Delegate.Remove(this.updateMakeModelCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event AddRoleCompletedEventHandler AddRoleCompleted {
            add {
                // A method group such as obj.M is converted into a new delegate at each += or -=,
                // yet two such delegates compare equal by target and method. So -= with the same
                // method group removes a handler that was added with +=.
                this.addRoleCompleted = ((AddRoleCompletedEventHandler)(System.Delegate.Combine(this.addRoleCompleted, value)));
            }
            remove {
                // A lambda written out again at the -= site is a different delegate from the one
                // that was added. When it captures variables it also has a different closure
                // target, so it matches nothing and the handler stays.
                this.addRoleCompleted = ((AddRoleCompletedEventHandler)(System.Delegate.Remove(this.addRoleCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event AddRoleToObjectCompletedEventHandler AddRoleToObjectCompleted {
            add {
                // The name-based and ID-based variants, such as AddRoleToObject and
                // AddRoleToObjectByID, each have a field of their own. Code that uses both forms
                // must subscribe to both events.
                this.addRoleToObjectCompleted = ((AddRoleToObjectCompletedEventHandler)(System.Delegate.Combine(this.addRoleToObjectCompleted, value)));
            }
            remove {
                this.addRoleToObjectCompleted = ((AddRoleToObjectCompletedEventHandler)(System.Delegate.Remove(this.addRoleToObjectCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event AddRoleToObjectByIDCompletedEventHandler AddRoleToObjectByIDCompleted {
            add {
                this.addRoleToObjectByIDCompleted = ((AddRoleToObjectByIDCompletedEventHandler)(System.Delegate.Combine(this.addRoleToObjectByIDCompleted, value)));
            }
            remove {
                this.addRoleToObjectByIDCompleted = ((AddRoleToObjectByIDCompletedEventHandler)(System.Delegate.Remove(this.addRoleToObjectByIDCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteAllRolesFromObjectCompletedEventHandler DeleteAllRolesFromObjectCompleted {
            add {
                // Because the event declares explicit add and remove accessors, its name can only
                // appear with += or -=, both outside and inside the class. Those operators run
                // these accessors, and the handler list is reached directly only through the
                // private field.
                this.deleteAllRolesFromObjectCompleted = ((DeleteAllRolesFromObjectCompletedEventHandler)(System.Delegate.Combine(this.deleteAllRolesFromObjectCompleted, value)));
            }
            remove {
                this.deleteAllRolesFromObjectCompleted = ((DeleteAllRolesFromObjectCompletedEventHandler)(System.Delegate.Remove(this.deleteAllRolesFromObjectCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteRoleCompletedEventHandler DeleteRoleCompleted {
            add {
                this.deleteRoleCompleted = ((DeleteRoleCompletedEventHandler)(System.Delegate.Combine(this.deleteRoleCompleted, value)));
            }
            remove {
                this.deleteRoleCompleted = ((DeleteRoleCompletedEventHandler)(System.Delegate.Remove(this.deleteRoleCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteRoleByIDCompletedEventHandler DeleteRoleByIDCompleted {
            add {
                this.deleteRoleByIDCompleted = ((DeleteRoleByIDCompletedEventHandler)(System.Delegate.Combine(this.deleteRoleByIDCompleted, value)));
            }
            remove {
                this.deleteRoleByIDCompleted = ((DeleteRoleByIDCompletedEventHandler)(System.Delegate.Remove(this.deleteRoleByIDCompleted, value)));
            }
        }

        /// <remarks/>
        public event DeleteRoleFromObjectCompletedEventHandler DeleteRoleFromObjectCompleted {
            add {
                this.deleteRoleFromObjectCompleted = ((DeleteRoleFromObjectCompletedEventHandler)(System.Delegate.Combine(this.deleteRoleFromObjectCompleted, value)));
            }
            remove {
                this.deleteRoleFromObjectCompleted = ((DeleteRoleFromObjectCompletedEventHandler)(System.Delegate.Remove(this.deleteRoleFromObjectCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteRoleFromObjectByIDCompletedEventHandler DeleteRoleFromObjectByIDCompleted {
            add {
                this.deleteRoleFromObjectByIDCompleted = ((DeleteRoleFromObjectByIDCompletedEventHandler)(System.Delegate.Combine(this.deleteRoleFromObjectByIDCompleted, value)));
            }
            remove {
                this.deleteRoleFromObjectByIDCompleted = ((DeleteRoleFromObjectByIDCompletedEventHandler)(System.Delegate.Remove(this.deleteRoleFromObjectByIDCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetRoleCompletedEventHandler GetRoleCompleted {
            add {
                this.getRoleCompleted = ((GetRoleCompletedEventHandler)(System.Delegate.Combine(this.getRoleCompleted, value)));
            }
            remove {
                this.getRoleCompleted = ((GetRoleCompletedEventHandler)(System.Delegate.Remove(this.getRoleCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetRoleIDCompletedEventHandler GetRoleIDCompleted {
            add {
                // The number of subscribers can be read as the length of the field's
                // GetInvocationList, after checking the field for null. For example, after two
                // different handlers are added and one of them is removed, the length is 1.
                this.getRoleIDCompleted = ((GetRoleIDCompletedEventHandler)(System.Delegate.Combine(this.getRoleIDCompleted, value)));
            }
            remove {
                this.getRoleIDCompleted = ((GetRoleIDCompletedEventHandler)(System.Delegate.Remove(this.getRoleIDCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetRolesCompletedEventHandler GetRolesCompleted {
            add {
                this.getRolesCompleted = ((GetRolesCompletedEventHandler)(System.Delegate.Combine(this.getRolesCompleted, value)));
            }
            remove {
                this.getRolesCompleted = ((GetRolesCompletedEventHandler)(System.Delegate.Remove(this.getRolesCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event UpdateRoleCompletedEventHandler UpdateRoleCompleted {
            add {
                this.updateRoleCompleted = ((UpdateRoleCompletedEventHandler)(System.Delegate.Combine(this.updateRoleCompleted, value)));
            }
            remove {
                this.updateRoleCompleted = ((UpdateRoleCompletedEventHandler)(System.Delegate.Remove(this.updateRoleCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event AddRoleMappingCompletedEventHandler AddRoleMappingCompleted {
            add {
                this.addRoleMappingCompleted = ((AddRoleMappingCompletedEventHandler)(System.Delegate.Combine(this.addRoleMappingCompleted, value)));
            }
            remove {
                this.addRoleMappingCompleted = ((AddRoleMappingCompletedEventHandler)(System.Delegate.Remove(this.addRoleMappingCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteRoleMappingCompletedEventHandler DeleteRoleMappingCompleted {
            add {
                this.deleteRoleMappingCompleted = ((DeleteRoleMappingCompletedEventHandler)(System.Delegate.Combine(this.deleteRoleMappingCompleted, value)));
            }
            remove {
                this.deleteRoleMappingCompleted = ((DeleteRoleMappingCompletedEventHandler)(System.Delegate.Remove(this.deleteRoleMappingCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event DeleteAllRoleMappingsCompletedEventHandler DeleteAllRoleMappingsCompleted {
            add {
                this.deleteAllRoleMappingsCompleted = ((DeleteAllRoleMappingsCompletedEventHandler)(System.Delegate.Combine(this.deleteAllRoleMappingsCompleted, value)));
            }
            remove {
                this.deleteAllRoleMappingsCompleted = ((DeleteAllRoleMappingsCompletedEventHandler)(System.Delegate.Remove(this.deleteAllRoleMappingsCompleted, value)));
            }
        }

        /// <remarks/>
        public event GetRoleMappingsCompletedEventHandler GetRoleMappingsCompleted {
            add {
                this.getRoleMappingsCompleted = ((GetRoleMappingsCompletedEventHandler)(System.Delegate.Combine(this.getRoleMappingsCompleted, value)));
            }
            remove {
                this.getRoleMappingsCompleted = ((GetRoleMappingsCompletedEventHandler)(System.Delegate.Remove(this.getRoleMappingsCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event GetRoleMappingsForRoleCompletedEventHandler GetRoleMappingsForRoleCompleted {
            add {
                this.getRoleMappingsForRoleCompleted = ((GetRoleMappingsForRoleCompletedEventHandler)(System.Delegate.Combine(this.getRoleMappingsForRoleCompleted, value)));
            }
            remove {
                this.getRoleMappingsForRoleCompleted = ((GetRoleMappingsForRoleCompletedEventHandler)(System.Delegate.Remove(this.getRoleMappingsForRoleCompleted, value)));
            }
        }

        /// <remarks/>
        public event AddPackageCompletedEventHandler AddPackageCompleted {
            add {
                // The package events use the same pattern as the make/model and role events. Each
                // event has its own field, so subscribing to one operation's completion never
                // affects the handlers of another operation.
                this.addPackageCompleted = ((AddPackageCompletedEventHandler)(System.Delegate.Combine(this.addPackageCompleted, value)));
            }
            remove {
                this.addPackageCompleted = ((AddPackageCompletedEventHandler)(System.Delegate.Remove(this.addPackageCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event AddPackageToObjectCompletedEventHandler AddPackageToObjectCompleted {
            add {
                // Nothing here unsubscribes a handler on its own. A subscriber that is no longer
                // needed keeps being called on every completion until it is removed with -=.
                this.addPackageToObjectCompleted = ((AddPackageToObjectCompletedEventHandler)(System.Delegate.Combine(this.addPackageToObjectCompleted, value)));
            }
            remove {
                this.addPackageToObjectCompleted = ((AddPackageToObjectCompletedEventHandler)(System.Delegate.Remove(this.addPackageToObjectCompleted, value)));
            }
        }
        
        /// <remarks/>
        public event AddPackageToObjectByIDCompletedEventHandler AddPackageToObjectByIDCompleted {
            add {
                this.addPackageToObjectByIDCompleted = ((AddPackageToObjectByIDCompletedEventHandler)(System.Delegate.Combine(this.addPackageToObjectByIDCompleted, value)));
            }
            remove {
                this.addPackageToObjectByIDCompleted = ((AddPackageToObjectByIDCompletedEventHandler)(System.Delegate.Remove(this.addPackageToObjectByIDCompleted, value)));
            }
        }
    }
}

#pragma warning restore 1591
