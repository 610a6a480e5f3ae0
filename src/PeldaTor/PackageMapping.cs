/*
 * Holds one pair of non-null strings, ARPName and Packages, as an Entity Framework complex type
 * that has no key of its own; the RetrievePackages web method in MDT returns lists of these from
 * the call it makes on the context. Each setter reports the change before and after storing the
 * value, so an owner that tracks changes sees the edit. Each setter also passes the value through
 * SetValidValue, which rejects null.
 */
namespace PeldaTor
{
    #region Complex Types
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Serializable()]
    [global::System.Data.Objects.DataClasses.EdmComplexTypeAttribute(NamespaceName="MDT2010U1Model", Name="PackageMapping")]
    public class PackageMapping : global::System.Data.Objects.DataClasses.ComplexObject
    {
        #region Factory Method
    
        /// <summary>
        /// Create a new PackageMapping object.
        /// </summary>
        /// <param name="aRPName">Initial value of the ARPName property.</param>
        /// <param name="packages">Initial value of the Packages property.</param>
        public static PackageMapping CreatePackageMapping(global::System.String aRPName, global::System.String packages)
        {
            // Values go through the property setters rather than straight into the fields. A null
            // aRPName or packages therefore throws a ConstraintException here, instead of
            // producing an object that breaks the non-nullable rule.
            PackageMapping packageMapping = new PackageMapping();
            packageMapping.ARPName = aRPName;
            packageMapping.Packages = packages;
            return packageMapping;
        }

        #endregion
        #region Primitive Properties
    
        private global::System.String _ARPName;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=false)]
        public global::System.String ARPName
        {
            get
            {
                return _ARPName;
            }
            set
            {
                // This setter has no equality check, unlike the key setters of the entity classes,
                // so assigning the same string again still raises the changing and changed
                // notifications.
                this.ReportPropertyChanging("ARPName");
                _ARPName = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false);
                this.ReportPropertyChanged("ARPName");
            }
        }

        private global::System.String _Packages;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=false)]
        public global::System.String Packages
        {
            get
            {
                return _Packages;
            }
            set
            {
                this.ReportPropertyChanging("Packages");
                _Packages = global::System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false);
                this.ReportPropertyChanged("Packages");
            }
        }

        #endregion
    }

    #endregion
    
}
