/*
 * Maps the model's RoleAdministrator entity onto an Entity Framework EntityObject with five scalar
 * properties. Type, ID and Sequence together form the entity key and are declared non-nullable,
 * while Role and Administrators are optional text. Every setter wraps its store between
 * ReportPropertyChanging and ReportPropertyChanged so the object context's change tracking sees
 * the edit. Each value also passes through SetValidValue before it is kept.
 */
namespace PeldaTor
{
    #region Entities
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Serializable()]
    [global::System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="RoleAdministrator")]
    public class RoleAdministrator : global::System.Data.Objects.DataClasses.EntityObject
    {
        #region Primitive Properties
        /// <summary>
        /// Backing field for an optional column. Null is accepted because the setter passes
        /// isNullable as true.
        /// </summary>
        private global::System.String _Role;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String Role
        {
            get
            {
                return _Role;
            }
            set
            {
                this.ReportPropertyChanging("Role");
                // Passing true lets null through. Unlike the key setters there is no equality
                // check, so assigning the same value again still raises both change notifications.
                _Role = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Role");
            }
        }

        /// <summary>
        /// First of three key fields. Type, ID and Sequence together identify a row, so two rows
        /// may share a Type as long as their ID or Sequence differs.
        /// </summary>
        private global::System.String _Type;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        public global::System.String Type
        {
            get
            {
                return _Type;
            }
            set
            {
                // Equal values are skipped, so reassigning the current key raises no change events
                // and an unchanged key is never reported as modified.
                if (_Type != value)
                {
                    this.ReportPropertyChanging("Type");
                    // With false, SetValidValue throws on a null Type instead of storing it, which
                    // keeps the non-nullable key column filled.
                    _Type = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false);
                    this.ReportPropertyChanged("Type");
                }
            }
        }

        private global::System.Int32 _ID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        public global::System.Int32 ID
        {
            get
            {
                return _ID;
            }
            set
            {
                if (_ID != value)
                {
                    this.ReportPropertyChanging("ID");
                    // Int32 cannot be null, so this overload has no null case to check.
                    _ID = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("ID");
                }
            }
        }

        /// <summary>
        /// Part of the composite key along with Type and ID. Like ID, it holds 0 until it is set.
        /// </summary>
        private global::System.Int32 _Sequence;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        public global::System.Int32 Sequence
        {
            get
            {
                return _Sequence;
            }
            set
            {
                if (_Sequence != value)
                {
                    this.ReportPropertyChanging("Sequence");
                    _Sequence = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("Sequence");
                }
            }
        }

        private global::System.String _Administrators;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String Administrators
        {
            get
            {
                return _Administrators;
            }
            set
            {
                // Change events are reported on every assignment, even when the new value equals
                // the old one.
                this.ReportPropertyChanging("Administrators");
                _Administrators = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Administrators");
            }
        }

        #endregion
    
    }

    #endregion
    
}
