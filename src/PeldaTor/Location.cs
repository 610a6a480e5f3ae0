/*
 * Defines Entity Framework entity classes for the entity types of the MDT2010U1Model conceptual
 * model, each deriving from EntityObject so an ObjectContext can track its changes. Every scalar
 * setter wraps its field write between ReportPropertyChanging and ReportPropertyChanged, which
 * feeds the change tracker and raises the property-change events. Key setters skip both calls when
 * the new value equals the stored one, but nullable setters never compare. Static Create methods
 * fill only the non-nullable key members and leave the nullable strings null. LocationIdentity and
 * LocationIdentity_DefaultGateway are linked through the FK_LocationIdentity association, which
 * lives in each entity's RelationshipManager rather than in fields.
 */
using System;
using System.ComponentModel;
using System.Data.Objects.DataClasses;
using System.Runtime.Serialization;
using System.Xml.Serialization;

namespace PeldaTor {
    
    #region Entities
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="Location")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class Location : EntityObject {
        /// <summary>
        /// Create a new Location object.
        /// </summary>
        /// <param name="defaultGateway">Initial value of the DefaultGateway property.</param>
        public static Location CreateLocation(global::System.String defaultGateway) {
            // Builds a detached Location and sets only its key, DefaultGateway, through the
            // property so the setter's checks and reporting run; Location1 stays null. If
            // defaultGateway is null, it equals the field's initial null, so the setter's guard
            // skips the write and no ConstraintException is raised.
            Location location = new Location();
            location.DefaultGateway = defaultGateway;
            return location;
        }

        /// <summary>
        /// Backing field for the optional Location1 value; null is allowed, so a value that was
        /// never set and a cleared value both read as null.
        /// </summary>
        private global::System.String _Location1;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Location1 {
            get {
                return _Location1;
            }
            set {
                // This setter has no equality guard, so assigning the value already stored still
                // notifies the tracker and raises both events.
                ReportPropertyChanging("Location1");
                // Passing true to SetValidValue lets null through. The Changing call must come
                // before the write and the Changed call after it, so the tracker can capture the
                // old value before it is overwritten.
                _Location1 = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Location1");
            }
        }

        /// <summary>
        /// Single-member key of Location. It is non-nullable in the model, so SetValidValue with
        /// false guards every real change.
        /// </summary>
        private global::System.String _DefaultGateway;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String DefaultGateway {
            get {
                return _DefaultGateway;
            }
            set {
                // String inequality is an ordinal value comparison: reassigning "A" is a no-op,
                // while "A" to "a" counts as a change. Skipping equal values keeps a repeat
                // assignment away from key-change reporting, which Entity Framework refuses for a
                // key of an attached entity that is not in the Added state.
                if (_DefaultGateway != value) {
                    ReportPropertyChanging("DefaultGateway");
                    // With false, SetValidValue throws a ConstraintException for null, so null can
                    // only reach this field when it already holds null.
                    _DefaultGateway = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("DefaultGateway");
                }
            }
        }
    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="LocationAdministrator")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class LocationAdministrator : EntityObject {
        /// <summary>
        /// Create a new LocationAdministrator object.
        /// </summary>
        /// <param name="defaultGateway">Initial value of the DefaultGateway property.</param>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="sequence">Initial value of the Sequence property.</param>
        public static LocationAdministrator CreateLocationAdministrator(global::System.String defaultGateway, global::System.String type, global::System.Int32 id, global::System.Int32 sequence) {
            // The key of a LocationAdministrator is four members taken together: DefaultGateway,
            // Type, ID and Sequence. Location and Administrators are not parameters and stay null
            // until assigned.
            LocationAdministrator locationAdministrator = new LocationAdministrator();
            locationAdministrator.DefaultGateway = defaultGateway;
            locationAdministrator.Type = type;
            locationAdministrator.ID = id;
            // Because Sequence is part of the key, two rows with the same gateway, type and ID but
            // Sequence 1 and 2 are distinct entities. Passing 0 for id or sequence matches the int
            // field's default, so those setters return without reporting.
            locationAdministrator.Sequence = sequence;
            return locationAdministrator;
        }

        /// <summary>
        /// Optional string. Unlike the key members, its setter accepts null and never compares
        /// against the old value.
        /// </summary>
        private global::System.String _Location;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Location {
            get {
                return _Location;
            }
            set {
                // Each assignment reports Location as changing, even when the same text is
                // assigned again or null replaces null.
                ReportPropertyChanging("Location");
                _Location = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Location");
            }
        }

        private global::System.String _DefaultGateway;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String DefaultGateway {
            get {
                return _DefaultGateway;
            }
            set {
                // Returning early on an equal value means that reassigning the current gateway
                // does not touch the change tracker at all.
                if (_DefaultGateway != value) {
                    ReportPropertyChanging("DefaultGateway");
                    _DefaultGateway = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("DefaultGateway");
                }
            }
        }

        private global::System.String _Type;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String Type {
            get {
                return _Type;
            }
            set {
                // Type is a key string like DefaultGateway. On a fresh object holding null,
                // assigning null passes silently, but after a value is stored, assigning null
                // reaches SetValidValue and throws.
                if (_Type != value) {
                    ReportPropertyChanging("Type");
                    _Type = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("Type");
                }
            }
        }

        private global::System.Int32 _ID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 ID {
            get {
                return _ID;
            }
            set {
                // This is an Int32 comparison, so setting ID to its present value sends no
                // notification; on a new instance that present value is 0.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    // The Int32 overload of SetValidValue takes no nullability flag, because a
                    // value type cannot be null, and it returns the value unchanged.
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }

        private global::System.Int32 _Sequence;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 Sequence {
            get {
                return _Sequence;
            }
            set {
                // Any different Sequence is a key change and goes through ReportPropertyChanging.
                // An equal one is dropped here before reaching it.
                if (_Sequence != value) {
                    ReportPropertyChanging("Sequence");
                    _Sequence = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("Sequence");
                }
            }
        }

        /// <summary>
        /// Optional text stored alongside the composite key. Nothing in this class reads or parses
        /// its content.
        /// </summary>
        private global::System.String _Administrators;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Administrators {
            get {
                return _Administrators;
            }
            set {
                // With no guard, setting Administrators to its existing text still raises
                // PropertyChanging and PropertyChanged for any subscribers.
                ReportPropertyChanging("Administrators");
                _Administrators = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Administrators");
            }
        }
    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="LocationApplication")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class LocationApplication : EntityObject {
        /// <summary>
        /// Create a new LocationApplication object.
        /// </summary>
        /// <param name="defaultGateway">Initial value of the DefaultGateway property.</param>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="sequence">Initial value of the Sequence property.</param>
        public static LocationApplication CreateLocationApplication(global::System.String defaultGateway, global::System.String type, global::System.Int32 id, global::System.Int32 sequence) {
            // Uses the same four-part key as LocationAdministrator. Each argument passes through
            // its own setter, so string keys get the null check and the ints get the equality
            // guard.
            LocationApplication locationApplication = new LocationApplication();
            locationApplication.DefaultGateway = defaultGateway;
            locationApplication.Type = type;
            locationApplication.ID = id;
            locationApplication.Sequence = sequence;
            return locationApplication;
        }

        private global::System.String _Location;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Location {
            get {
                return _Location;
            }
            // The optional Location of an application row is stored without comparison; assigning
            // null clears it and is still reported as a change.
            set {
                ReportPropertyChanging("Location");
                _Location = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Location");
            }
        }

        private global::System.String _DefaultGateway;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String DefaultGateway {
            get {
                return _DefaultGateway;
            }
            set {
                // Reads of this key return null on a new instance until this setter runs with a
                // different, non-null value.
                if (_DefaultGateway != value) {
                    ReportPropertyChanging("DefaultGateway");
                    _DefaultGateway = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("DefaultGateway");
                }
            }
        }

        private global::System.String _Type;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String Type {
            get {
                return _Type;
            }
            set {
                // For example, with Type currently null, assigning null leaves it null without
                // error, while assigning "x" stores it and reports one Changing/Changed pair.
                if (_Type != value) {
                    ReportPropertyChanging("Type");
                    _Type = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("Type");
                }
            }
        }

        private global::System.Int32 _ID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 ID {
            get {
                return _ID;
            }
            set {
                // Same Int32 guard as the other key IDs: an equal value, including the default 0,
                // produces no events.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }

        private global::System.Int32 _Sequence;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 Sequence {
            get {
                return _Sequence;
            }
            set {
                // Sequence stays 0 on a new instance unless a nonzero value is passed, because 0
                // equals the default and is skipped.
                if (_Sequence != value) {
                    ReportPropertyChanging("Sequence");
                    _Sequence = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("Sequence");
                }
            }
        }

        /// <summary>
        /// Nullable text beside the key; CreateLocationApplication never sets it.
        /// </summary>
        private global::System.String _Applications;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Applications {
            get {
                return _Applications;
            }
            set {
                // Reported on every assignment, whether or not the text differs.
                ReportPropertyChanging("Applications");
                _Applications = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Applications");
            }
        }
    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="LocationIdentity")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class LocationIdentity : EntityObject {
        /// <summary>
        /// Create a new LocationIdentity object.
        /// </summary>
        /// <param name="id">Initial value of the ID property.</param>
        public static LocationIdentity CreateLocationIdentity(global::System.Int32 id) {
            // Builds a LocationIdentity with only its single-member ID key. Related
            // LocationIdentity_DefaultGateway entities are not created here; they are reached
            // through the navigation collection.
            LocationIdentity locationIdentity = new LocationIdentity();
            locationIdentity.ID = id;
            return locationIdentity;
        }

        /// <summary>
        /// Sole key of LocationIdentity. The dependent LocationIdentity_DefaultGateway entities
        /// also have an Int32 ID, as one of their two key members.
        /// </summary>
        private global::System.Int32 _ID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 ID {
            get {
                return _ID;
            }
            set {
                // An unchanged ID, such as 0 on a new instance, skips the Changing and Changed
                // calls entirely.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }

        /// <summary>
        /// Optional string; the factory leaves it null.
        /// </summary>
        private global::System.String _Location;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Location {
            get {
                return _Location;
            }
            set {
                // No equality check, so reassigning the same Location still notifies the tracker.
                ReportPropertyChanging("Location");
                _Location = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Location");
            }
        }
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmRelationshipNavigationPropertyAttribute("MDT2010U1Model", "FK_LocationIdentity", "LocationIdentity_DefaultGateway")]
        [XmlIgnoreAttribute()]
        [SoapIgnoreAttribute()]
        [DataMemberAttribute()]
        public EntityCollection<LocationIdentity_DefaultGateway> LocationIdentity_DefaultGateway {
            get {
                // Returns the many end of FK_LocationIdentity from the RelationshipManager, not
                // from a field. Adding an entity to this collection relates that
                // LocationIdentity_DefaultGateway to this LocationIdentity.
                return ((IEntityWithRelationships)this).RelationshipManager.GetRelatedCollection<LocationIdentity_DefaultGateway>("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity_DefaultGateway");
            }
            set {
                // A null assignment is ignored rather than clearing the relationship. A non-null
                // collection is bound to this entity's relationship end through
                // InitializeRelatedCollection.
                if ((value != null)) {
                    ((IEntityWithRelationships)this).RelationshipManager.InitializeRelatedCollection<LocationIdentity_DefaultGateway>("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity_DefaultGateway", value);
                }
            }
        }
    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="LocationIdentity_DefaultGateway")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class LocationIdentity_DefaultGateway : EntityObject {
        /// <summary>
        /// Create a new LocationIdentity_DefaultGateway object.
        /// </summary>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="defaultGateway">Initial value of the DefaultGateway property.</param>
        public static LocationIdentity_DefaultGateway CreateLocationIdentity_DefaultGateway(global::System.Int32 id, global::System.String defaultGateway) {
            // Creates the dependent side of FK_LocationIdentity, keyed by ID and DefaultGateway
            // together. The link to a parent is not set here; it is made by assigning
            // LocationIdentity or by adding this entity to the parent's collection.
            LocationIdentity_DefaultGateway locationIdentity_DefaultGateway = new LocationIdentity_DefaultGateway();
            locationIdentity_DefaultGateway.ID = id;
            locationIdentity_DefaultGateway.DefaultGateway = defaultGateway;
            return locationIdentity_DefaultGateway;
        }

        /// <summary>
        /// First of two key members. For example, ID 5 paired with two different gateway strings
        /// gives two separate entities.
        /// </summary>
        private global::System.Int32 _ID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 ID {
            get {
                return _ID;
            }
            set {
                // An equal ID returns early, so a factory call with id 0 leaves the field at 0 and
                // reports nothing.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }

        /// <summary>
        /// Second key member. It is non-nullable, so a real change to null is refused by
        /// SetValidValue.
        /// </summary>
        private global::System.String _DefaultGateway;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String DefaultGateway {
            get {
                return _DefaultGateway;
            }
            set {
                // The ordinal comparison decides whether key-change reporting happens at all; only
                // a textually different gateway reaches ReportPropertyChanging.
                if (_DefaultGateway != value) {
                    ReportPropertyChanging("DefaultGateway");
                    _DefaultGateway = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("DefaultGateway");
                }
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmRelationshipNavigationPropertyAttribute("MDT2010U1Model", "FK_LocationIdentity", "LocationIdentity")]
        [XmlIgnoreAttribute()]
        [SoapIgnoreAttribute()]
        [DataMemberAttribute()]
        public LocationIdentity LocationIdentity {
            get {
                // Reads the single-valued end of FK_LocationIdentity, which is the Value of the
                // EntityReference. It is null when no LocationIdentity is related or none has been
                // loaded.
                return ((IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<LocationIdentity>("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity").Value;
            }
            // Writing Value relates this entity to the given LocationIdentity. Both this property
            // and LocationIdentityReference fetch the reference from the RelationshipManager by
            // the same association and role names, so they act on the same relationship end.
            set {
                ((IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<LocationIdentity>("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity").Value = value;
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [BrowsableAttribute(false)]
        [DataMemberAttribute()]
        public EntityReference<LocationIdentity> LocationIdentityReference {
            get {
                // Exposes the EntityReference itself, hidden from designers by Browsable(false),
                // for work the plain property cannot do, such as checking IsLoaded or calling
                // Load.
                return ((IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<LocationIdentity>("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity");
            }
            set {
                // Null is ignored, as in the collection setter on LocationIdentity. A non-null
                // reference is bound through InitializeRelatedReference.
                if ((value != null)) {
                    ((IEntityWithRelationships)this).RelationshipManager.InitializeRelatedReference<LocationIdentity>("MDT2010U1Model.FK_LocationIdentity", "LocationIdentity", value);
                }
            }
        }
    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="LocationPackage")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class LocationPackage : EntityObject {
        /// <summary>
        /// Create a new LocationPackage object.
        /// </summary>
        /// <param name="defaultGateway">Initial value of the DefaultGateway property.</param>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="sequence">Initial value of the Sequence property.</param>
        public static LocationPackage CreateLocationPackage(global::System.String defaultGateway, global::System.String type, global::System.Int32 id, global::System.Int32 sequence) {
            // Builds a LocationPackage keyed by DefaultGateway, Type, ID and Sequence. Location
            // and Packages stay null.
            LocationPackage locationPackage = new LocationPackage();
            locationPackage.DefaultGateway = defaultGateway;
            locationPackage.Type = type;
            locationPackage.ID = id;
            locationPackage.Sequence = sequence;
            return locationPackage;
        }

        /// <summary>
        /// Optional string stored beside the four-part key.
        /// </summary>
        private global::System.String _Location;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Location {
            get {
                return _Location;
            }
            set {
                // Reported even when unchanged, because there is no comparison before
                // ReportPropertyChanging.
                ReportPropertyChanging("Location");
                _Location = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Location");
            }
        }

        private global::System.String _DefaultGateway;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String DefaultGateway {
            get {
                return _DefaultGateway;
            }
            set {
                // Skipping an equal gateway prevents a redundant key notification; a null argument
                // on a fresh instance also lands here as equal and is skipped.
                if (_DefaultGateway != value) {
                    ReportPropertyChanging("DefaultGateway");
                    _DefaultGateway = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("DefaultGateway");
                }
            }
        }

        private global::System.String _Type;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String Type {
            get {
                return _Type;
            }
            set {
                // A different, non-null Type is stored and reported; a different null makes
                // SetValidValue throw after ReportPropertyChanging has already been called.
                if (_Type != value) {
                    ReportPropertyChanging("Type");
                    _Type = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("Type");
                }
            }
        }

        private global::System.Int32 _ID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 ID {
            get {
                return _ID;
            }
            set {
                // The int guard: passing the current ID is a no-op.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }

        private global::System.Int32 _Sequence;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 Sequence {
            get {
                return _Sequence;
            }
            set {
                // Sequence separates otherwise identical keys, so rows that differ only in
                // Sequence, such as 1 and 2, are separate entities.
                if (_Sequence != value) {
                    ReportPropertyChanging("Sequence");
                    _Sequence = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("Sequence");
                }
            }
        }

        /// <summary>
        /// Nullable text carried alongside the key; the factory does not set it.
        /// </summary>
        private global::System.String _Packages;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Packages {
            get {
                return _Packages;
            }
            set {
                // Every assignment, including null or a repeat, raises the change events.
                ReportPropertyChanging("Packages");
                _Packages = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Packages");
            }
        }
    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="LocationRole")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class LocationRole : EntityObject {
        /// <summary>
        /// Create a new LocationRole object.
        /// </summary>
        /// <param name="defaultGateway">Initial value of the DefaultGateway property.</param>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="sequence">Initial value of the Sequence property.</param>
        public static LocationRole CreateLocationRole(global::System.String defaultGateway, global::System.String type, global::System.Int32 id, global::System.Int32 sequence) {
            // Builds a LocationRole keyed by the same four members as the other Location* entities
            // with a Sequence. Location and Role remain null.
            LocationRole locationRole = new LocationRole();
            locationRole.DefaultGateway = defaultGateway;
            locationRole.Type = type;
            locationRole.ID = id;
            locationRole.Sequence = sequence;
            return locationRole;
        }

        /// <summary>
        /// Optional string, written without an equality check.
        /// </summary>
        private global::System.String _Location;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Location {
            get {
                return _Location;
            }
            set {
                // Reported on each assignment, even a repeat of the stored value.
                ReportPropertyChanging("Location");
                _Location = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Location");
            }
        }

        private global::System.String _DefaultGateway;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String DefaultGateway {
            get {
                return _DefaultGateway;
            }
            set {
                // Equal gateway strings return early, so reassigning the current key never reaches
                // the tracker.
                if (_DefaultGateway != value) {
                    ReportPropertyChanging("DefaultGateway");
                    _DefaultGateway = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("DefaultGateway");
                }
            }
        }

        private global::System.String _Type;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.String Type {
            get {
                return _Type;
            }
            set {
                // Type is compared ordinally, so casing differences count as key changes.
                if (_Type != value) {
                    ReportPropertyChanging("Type");
                    _Type = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("Type");
                }
            }
        }

        private global::System.Int32 _ID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 ID {
            get {
                return _ID;
            }
            set {
                // For example, an ID of 0 on a new instance equals the default and is skipped; 7
                // is stored and reported once.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }

        private global::System.Int32 _Sequence;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 Sequence {
            get {
                return _Sequence;
            }
            set {
                // A changed Sequence alters the composite key and is reported before and after the
                // write.
                if (_Sequence != value) {
                    ReportPropertyChanging("Sequence");
                    _Sequence = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("Sequence");
                }
            }
        }

        /// <summary>
        /// Nullable text stored beside the key; the factory leaves it null.
        /// </summary>
        private global::System.String _Role;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Role {
            get {
                return _Role;
            }
            set {
                // No guard, so subscribers see PropertyChanging and PropertyChanged for Role on
                // every set, including null over null.
                ReportPropertyChanging("Role");
                _Role = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Role");
            }
        }
    }
    
    #endregion
}
