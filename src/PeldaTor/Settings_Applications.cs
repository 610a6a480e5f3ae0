/*
 * Represents one row of Settings_Applications as an Entity Framework entity identified by the
 * composite key Type, ID and Sequence. It also carries a nullable Applications string. The factory
 * fills only the key, through the same setters callers use, so the non-null rule on Type applies
 * there too. Each setter brackets the field write with ReportPropertyChanging and
 * ReportPropertyChanged so that the owning context can track the edit. The MDTWCF data service
 * opens all entity sets for reading, and this one is among them.
 */
namespace PeldaTor
{
    #region Entities
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Serializable()]
    [global::System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="MDT2010U1Model", Name="Settings_Applications")]
    public class Settings_Applications : global::System.Data.Objects.DataClasses.EntityObject
    {
        #region Factory Method
    
        /// <summary>
        /// Create a new Settings_Applications object.
        /// </summary>
        /// <param name="type">Initial value of the Type property.</param>
        /// <param name="iD">Initial value of the ID property.</param>
        /// <param name="sequence">Initial value of the Sequence property.</param>
        public static Settings_Applications CreateSettings_Applications(global::System.String type, global::System.Int32 iD, global::System.Int32 sequence)
        {
            // Worked case: CreateSettings_Applications("B", 7, 0) gives the key (Type "B", ID 7,
            // Sequence 0) and leaves Applications null. Sequence 0 equals the field default, so
            // its setter raises no notification. Passing null for type throws a
            // ConstraintException.
            Settings_Applications settings_Applications = new Settings_Applications();
            settings_Applications.Type = type;
            settings_Applications.ID = iD;
            settings_Applications.Sequence = sequence;
            return settings_Applications;
        }

        #endregion
        #region Primitive Properties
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
                // The comparison keeps a same-value assignment from reaching
                // ReportPropertyChanging. Entity Framework rejects a reported change to a key
                // member of a tracked entity.
                if (_Type != value)
                {
                    this.ReportPropertyChanging("Type");
                    // With isNullable false, a null Type makes SetValidValue throw a
                    // ConstraintException before the field changes.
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
                    // Integers cannot be null, so this overload only hands the value back.
                    _ID = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("ID");
                }
            }
        }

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

        private global::System.String _Applications;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public global::System.String Applications
        {
            get
            {
                return _Applications;
            }
            set
            {
                // This column is nullable and not part of the key, so null is accepted here. The
                // missing equality check means every assignment, even an unchanged one, notifies
                // the context.
                this.ReportPropertyChanging("Applications");
                _Applications = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Applications");
            }
        }

        #endregion
    
    }

    #endregion
    
}
