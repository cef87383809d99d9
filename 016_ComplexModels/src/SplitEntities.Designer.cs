#pragma warning disable 1591

[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmSchemaAttribute()]

namespace ComplexModels
{
    #region Contexts
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    public class SplitEntities : global::System.Data.Entity.Core.Objects.ObjectContext
    {
        /// <summary>
        /// Initializes a new SplitEntities object using the connection string found in the 'SplitEntities' section of the application configuration file.
        /// </summary>
        public SplitEntities()
            : base("name=SplitEntities", "SplitEntities")
        {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        /// <summary>
        /// Initialize a new SplitEntities object.
        /// </summary>
        public SplitEntities(string connectionString)
            : base(connectionString, "SplitEntities")
        {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        /// <summary>
        /// Initialize a new SplitEntities object.
        /// </summary>
        public SplitEntities(global::System.Data.Entity.Core.EntityClient.EntityConnection connection)
            : base(connection, "SplitEntities")
        {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        #region ObjectSet Properties
        
        private global::System.Data.Entity.Core.Objects.ObjectSet<SplitCustomer> _SplitCustomers;

        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        public global::System.Data.Entity.Core.Objects.ObjectSet<SplitCustomer> SplitCustomers
        {
            get
            {
                if ((_SplitCustomers == null))
                {
                    _SplitCustomers = CreateObjectSet<SplitCustomer>("SplitCustomers");
                }
                return _SplitCustomers;
            }
        }
        
        #endregion

        #region AddTo Methods
        
        /// <summary>
        /// Deprecated Method for adding a new object to the SplitCustomers EntitySet. Consider using the .Add method of the associated ObjectSet&lt;T&gt; property instead.
        /// </summary>
        public void AddToSplitCustomers(SplitCustomer splitCustomer) {
            base.AddObject("SplitCustomers", splitCustomer);
        }

        #endregion
    }

    #endregion

    #region Entities
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="FluentEFChapter04Model1", Name="SplitCustomer")]
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Serializable()]
    public class SplitCustomer : global::System.Data.Entity.Core.Objects.DataClasses.EntityObject
    {
        #region Factory Method
        
        /// <summary>
        /// Create a new SplitCustomer object.
        /// </summary>
        /// <param name="customerID">Initial value of the CustomerID property.</param>
        public static SplitCustomer CreateSplitCustomer(global::System.Int32 customerID)
        {
            SplitCustomer splitCustomer = new SplitCustomer();
            splitCustomer.CustomerID = customerID;
            return splitCustomer;
        }
        #endregion
        #region Primitive Properties
        
        private global::System.Int32 _CustomerID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.Int32 CustomerID
        {
            get
            {
                return _CustomerID;
            }
            set
            {
                if (_CustomerID != value)
                {
                    ReportPropertyChanging("CustomerID");
                    _CustomerID = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("CustomerID");
                }
            }
        }
        
        private global::System.String _FirstName;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String FirstName
        {
            get
            {
                return _FirstName;
            }
            set
            {
                ReportPropertyChanging("FirstName");
                _FirstName = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("FirstName");
            }
        }
        
        private global::System.String _Surname;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String Surname
        {
            get
            {
                return _Surname;
            }
            set
            {
                ReportPropertyChanging("Surname");
                _Surname = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Surname");
            }
        }
        
        private global::System.String _HomeAddressStreet;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String HomeAddressStreet
        {
            get
            {
                return _HomeAddressStreet;
            }
            set
            {
                ReportPropertyChanging("HomeAddressStreet");
                _HomeAddressStreet = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("HomeAddressStreet");
            }
        }
        
        private global::System.String _HomeAddressState;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String HomeAddressState
        {
            get
            {
                return _HomeAddressState;
            }
            set
            {
                ReportPropertyChanging("HomeAddressState");
                _HomeAddressState = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("HomeAddressState");
            }
        }
        
        private global::System.String _HomeAddressZip;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String HomeAddressZip
        {
            get
            {
                return _HomeAddressZip;
            }
            set
            {
                ReportPropertyChanging("HomeAddressZip");
                _HomeAddressZip = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("HomeAddressZip");
            }
        }
        
        private global::System.String _HomeAddressCity;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String HomeAddressCity
        {
            get
            {
                return _HomeAddressCity;
            }
            set
            {
                ReportPropertyChanging("HomeAddressCity");
                _HomeAddressCity = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("HomeAddressCity");
            }
        }
        
        private global::System.String _BusinessAddressStreet;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String BusinessAddressStreet
        {
            get
            {
                return _BusinessAddressStreet;
            }
            set
            {
                ReportPropertyChanging("BusinessAddressStreet");
                _BusinessAddressStreet = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BusinessAddressStreet");
            }
        }
        
        private global::System.String _BusinessAddressState;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String BusinessAddressState
        {
            get
            {
                return _BusinessAddressState;
            }
            set
            {
                ReportPropertyChanging("BusinessAddressState");
                _BusinessAddressState = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BusinessAddressState");
            }
        }
        
        private global::System.String _BusinessAddressZip;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String BusinessAddressZip
        {
            get
            {
                return _BusinessAddressZip;
            }
            set
            {
                ReportPropertyChanging("BusinessAddressZip");
                _BusinessAddressZip = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BusinessAddressZip");
            }
        }
        
        private global::System.String _BusinessAddressCity;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.String BusinessAddressCity
        {
            get
            {
                return _BusinessAddressCity;
            }
            set
            {
                ReportPropertyChanging("BusinessAddressCity");
                _BusinessAddressCity = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BusinessAddressCity");
            }
        }
        #endregion
        
    }
    
    #endregion
    
}
#pragma warning restore 1591
