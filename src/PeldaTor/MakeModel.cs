/*
 * Five entity classes map rows of an Entity Framework model named MDT2010U1Model: four pair a Make
 * and Model with a Type, ID and Sequence key plus one free-text column, and one pairs a Make and
 * Model with an ID key alone. Each class derives from EntityObject, so every property setter sends
 * its new value through StructuralObject.SetValidValue and brackets the field write with
 * ReportPropertyChanging and ReportPropertyChanged. This lets an ObjectContext track changes and
 * keep original values. Callers build new rows through each class's static Create method, which
 * sets only the key members, and then assign the nullable columns separately. Key setters skip the
 * notifications when the value is unchanged, while nullable column setters always raise them.
 */
namespace PeldaTor {
    using System;
    using System.Data.Objects.DataClasses;
    using System.Runtime.Serialization;
    
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="MakeModelAdministrator")]
    public class MakeModelAdministrator : EntityObject {
        /// <summary>
        /// Create a new MakeModelAdministrator object.
        /// </summary>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="sequence">Initial value of the Sequence property.</param>
        public static MakeModelAdministrator CreateMakeModelAdministrator(string type, int id, int sequence) {
            // Builds a detached instance and assigns only the three key members. Make, Model and
            // Administrators stay null until set. For example, CreateMakeModelAdministrator("A",
            // 5, 1) returns an object keyed by Type "A", ID 5 and Sequence 1.
            MakeModelAdministrator makeModelAdministrator = new MakeModelAdministrator();
            // Type is assigned first, so a null type throws a ConstraintException from
            // SetValidValue before ID or Sequence are touched, and the half-built object is never
            // returned.
            makeModelAdministrator.Type = type;
            // The _ID field starts at 0, so passing id 0 fails the inequality guard in the setter.
            // No notification is raised and the field keeps its default of 0, which gives the same
            // end state.
            makeModelAdministrator.ID = id;
            makeModelAdministrator.Sequence = sequence;
            return makeModelAdministrator;
        }
        #region Primitive Properties
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Make {
            get {
                return _Make;
            }
            set {
                // This setter has no equality guard. Assigning the current value again still
                // raises both notifications, and the change tracker may then count the column as
                // modified.
                ReportPropertyChanging("Make");
                // Passing true lets null through unchanged, matching IsNullable=true on the
                // attribute above, so clearing the column is allowed.
                _Make = StructuralObject.SetValidValue(value, true);
                // The changed notification must follow the field write. The tracker records the
                // original value on the changing call and reads the new value on this one, so
                // reversing the order would lose the original.
                ReportPropertyChanged("Make");
            }
        }
        /// <summary>
        /// Backing field for Make. It is null on a fresh instance because the factory never sets
        /// it.
        /// </summary>
        private string _Make;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Model {
            get {
                return _Model;
            }
            set {
                ReportPropertyChanging("Model");
                _Model = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Model");
            }
        }
        private string _Model;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public string Type {
            get {
                return _Type;
            }
            set {
                // Type is part of the entity key. Once an entity carries a key, the framework
                // rejects changes to key members reported through ReportPropertyChanging. Because
                // of this guard, assigning an identical string is a harmless no-op. The string
                // comparison is ordinal, so "a" and "A" count as different values.
                if (_Type != value) {
                    ReportPropertyChanging("Type");
                    // Passing false makes SetValidValue throw a ConstraintException on null, which
                    // enforces IsNullable=false. The check runs after ReportPropertyChanging has
                    // already been called.
                    _Type = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("Type");
                }
            }
        }
        private string _Type;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int ID {
            get {
                return _ID;
            }
            set {
                // This is the same key guard as for Type. For example, if _ID is 5, setting ID to
                // 5 skips both notifications, while setting it to 6 raises them.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    // The int overload of SetValidValue returns its argument unchanged. Zero,
                    // negative and extreme values are all stored, and no range check happens here.
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }
        private int _ID;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int Sequence {
            get {
                return _Sequence;
            }
            set {
                // Sequence is the third key member, so the same no-op-on-equal rule applies. Two
                // rows with equal Type and ID are told apart only by this value.
                if (_Sequence != value) {
                    ReportPropertyChanging("Sequence");
                    // As with ID, any int is accepted, including 0, which is also the field's
                    // default.
                    _Sequence = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("Sequence");
                }
            }
        }
        private int _Sequence;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Administrators {
            get {
                return _Administrators;
            }
            set {
                // Administrators holds one nullable string. No parsing or splitting happens in
                // this class, so any format rules belong to whatever code writes or reads it.
                ReportPropertyChanging("Administrators");
                _Administrators = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Administrators");
            }
        }
        /// <summary>
        /// Backing field for Administrators, null until assigned.
        /// </summary>
        private string _Administrators;
        #endregion
    }
}
namespace PeldaTor {
    using System;
    using System.Data.Objects.DataClasses;
    using System.Runtime.Serialization;
    
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="MakeModelApplication")]
    public class MakeModelApplication : EntityObject {
        /// <summary>
        /// Create a new MakeModelApplication object.
        /// </summary>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="sequence">Initial value of the Sequence property.</param>
        public static MakeModelApplication CreateMakeModelApplication(string type, int id, int sequence) {
            // Mirrors the administrator factory: it sets Type, ID and Sequence in that order, and
            // a null type throws before the integer keys are set. The Applications column is left
            // null.
            MakeModelApplication makeModelApplication = new MakeModelApplication();
            makeModelApplication.Type = type;
            makeModelApplication.ID = id;
            makeModelApplication.Sequence = sequence;
            return makeModelApplication;
        }
        #region Primitive Properties
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Make {
            get {
                return _Make;
            }
            set {
                // Unguarded like the other nullable setters, so repeated assignment of the same
                // Make still reports a change.
                ReportPropertyChanging("Make");
                _Make = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Make");
            }
        }
        private string _Make;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Model {
            get {
                return _Model;
            }
            set {
                ReportPropertyChanging("Model");
                _Model = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Model");
            }
        }
        private string _Model;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public string Type {
            get {
                return _Type;
            }
            set {
                // Key member. The equality check keeps the framework's rejection of key changes
                // from firing when the same string is assigned again.
                if (_Type != value) {
                    ReportPropertyChanging("Type");
                    _Type = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("Type");
                }
            }
        }
        private string _Type;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int ID {
            get {
                return _ID;
            }
            set {
                // The integer key guard means assigning the current ID raises nothing. For
                // example, 0 on a new instance is skipped.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }
        private int _ID;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int Sequence {
            get {
                return _Sequence;
            }
            set {
                // Sequence completes the three-part key, and it has the same no-op-on-equal
                // behaviour as ID.
                if (_Sequence != value) {
                    ReportPropertyChanging("Sequence");
                    _Sequence = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("Sequence");
                }
            }
        }
        private int _Sequence;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Applications {
            get {
                return _Applications;
            }
            set {
                ReportPropertyChanging("Applications");
                // Applications accepts null through SetValidValue(value, true) and is stored as
                // given, with no validation of its content.
                _Applications = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Applications");
            }
        }
        /// <summary>
        /// Backing field for Applications, null until assigned.
        /// </summary>
        private string _Applications;
        #endregion
    }
}
namespace PeldaTor {
    using System;
    using System.Data.Objects.DataClasses;
    using System.Runtime.Serialization;
    
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="MakeModelIdentity")]
    public class MakeModelIdentity : EntityObject {
        /// <summary>
        /// Create a new MakeModelIdentity object.
        /// </summary>
        /// <param name="id">Initial value of the ID property.</param>
        public static MakeModelIdentity CreateMakeModelIdentity(int id) {
            // This entity has a single key member, so the factory takes only an id. Make and Model
            // stay null. For example, CreateMakeModelIdentity(0) sends no notifications, because 0
            // equals the field's default.
            MakeModelIdentity makeModelIdentity = new MakeModelIdentity();
            makeModelIdentity.ID = id;
            return makeModelIdentity;
        }
        #region Primitive Properties
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int ID {
            get {
                return _ID;
            }
            set {
                // ID is the whole key here, so once the entity carries a key, changing it to a
                // different value is refused by the framework. Reassigning the same value passes
                // because of this check.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    // Any int is stored unchanged, with no range check.
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }
        private int _ID;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Make {
            get {
                return _Make;
            }
            set {
                // Make is nullable and not part of the key, so it is written without an equality
                // check and always notifies.
                ReportPropertyChanging("Make");
                _Make = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Make");
            }
        }
        private string _Make;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Model {
            get {
                return _Model;
            }
            set {
                ReportPropertyChanging("Model");
                // Model works like Make: null is accepted, and every assignment is reported as a
                // change.
                _Model = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Model");
            }
        }
        private string _Model;
        #endregion
    }
}
namespace PeldaTor {
    using System;
    using System.Data.Objects.DataClasses;
    using System.Runtime.Serialization;
    
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="MakeModelPackage")]
    public class MakeModelPackage : EntityObject {
        /// <summary>
        /// Create a new MakeModelPackage object.
        /// </summary>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="sequence">Initial value of the Sequence property.</param>
        public static MakeModelPackage CreateMakeModelPackage(string type, int id, int sequence) {
            // Sets the same three key members as the other composite-key factories. The Packages
            // column is left null.
            MakeModelPackage makeModelPackage = new MakeModelPackage();
            makeModelPackage.Type = type;
            makeModelPackage.ID = id;
            makeModelPackage.Sequence = sequence;
            return makeModelPackage;
        }
        #region Primitive Properties
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Make {
            get {
                return _Make;
            }
            set {
                // The changing call is made before the field write, so the tracker can capture the
                // old Make, even when the old and new values are equal.
                ReportPropertyChanging("Make");
                _Make = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Make");
            }
        }
        private string _Make;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Model {
            get {
                return _Model;
            }
            set {
                ReportPropertyChanging("Model");
                _Model = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Model");
            }
        }
        private string _Model;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public string Type {
            get {
                return _Type;
            }
            set {
                if (_Type != value) {
                    ReportPropertyChanging("Type");
                    _Type = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("Type");
                }
            }
        }
        private string _Type;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int ID {
            get {
                return _ID;
            }
            set {
                // Reassigning an equal ID does nothing, so setting it repeatedly to the current
                // key is safe.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }
        private int _ID;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int Sequence {
            get {
                return _Sequence;
            }
            set {
                // This is the last key member's guard. A different Sequence raises both
                // notifications and stores the value unchanged.
                if (_Sequence != value) {
                    ReportPropertyChanging("Sequence");
                    _Sequence = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("Sequence");
                }
            }
        }
        private int _Sequence;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Packages {
            get {
                return _Packages;
            }
            set {
                // Packages is nullable and unguarded. Each assignment reports a change, and the
                // string is stored as given.
                ReportPropertyChanging("Packages");
                _Packages = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Packages");
            }
        }
        /// <summary>
        /// Backing field for Packages, null until assigned.
        /// </summary>
        private string _Packages;
        #endregion
    }
}
namespace PeldaTor {
    using System;
    using System.Data.Objects.DataClasses;
    using System.Runtime.Serialization;
    
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    [EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="MakeModelRole")]
    public class MakeModelRole : EntityObject {
        /// <summary>
        /// Create a new MakeModelRole object.
        /// </summary>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="id">Initial value of the ID property.</param>
        /// <param name="sequence">Initial value of the Sequence property.</param>
        public static MakeModelRole CreateMakeModelRole(string type, int id, int sequence) {
            // Sets Type, ID and Sequence in that order. Role, Make and Model remain null until
            // assigned.
            MakeModelRole makeModelRole = new MakeModelRole();
            makeModelRole.Type = type;
            makeModelRole.ID = id;
            makeModelRole.Sequence = sequence;
            return makeModelRole;
        }
        #region Primitive Properties
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Make {
            get {
                return _Make;
            }
            set {
                ReportPropertyChanging("Make");
                _Make = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Make");
            }
        }
        private string _Make;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Model {
            get {
                return _Model;
            }
            set {
                // As elsewhere, the field write sits between the two notifications, so the
                // original Model is captured before it is replaced.
                ReportPropertyChanging("Model");
                _Model = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Model");
            }
        }
        private string _Model;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public string Type {
            get {
                return _Type;
            }
            set {
                // Type is a key member again. Unequal strings raise notifications, and equal ones,
                // compared ordinally, skip them.
                if (_Type != value) {
                    ReportPropertyChanging("Type");
                    _Type = StructuralObject.SetValidValue(value, false);
                    ReportPropertyChanged("Type");
                }
            }
        }
        private string _Type;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int ID {
            get {
                return _ID;
            }
            set {
                // Reassigning an equal ID is a no-op here too, which avoids the framework's
                // refusal to change a key.
                if (_ID != value) {
                    ReportPropertyChanging("ID");
                    _ID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("ID");
                }
            }
        }
        private int _ID;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int Sequence {
            get {
                return _Sequence;
            }
            set {
                // This is the same guard for the final part of the key. Both integer members use
                // the overload that performs no validation.
                if (_Sequence != value) {
                    ReportPropertyChanging("Sequence");
                    _Sequence = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("Sequence");
                }
            }
        }
        private int _Sequence;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Role {
            get {
                return _Role;
            }
            set {
                // The Role setter always reports a change, even when the same text is assigned
                // again, because it has no equality check.
                ReportPropertyChanging("Role");
                // Null is accepted because of the true flag, so Role can be cleared back to its
                // initial state.
                _Role = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Role");
            }
        }
        /// <summary>
        /// Backing field for Role, null on instances built by the factory.
        /// </summary>
        private string _Role;
        #endregion
    }
}
