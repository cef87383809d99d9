#pragma warning disable 1591

[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmSchemaAttribute()]

namespace ComplexModels
{
    using System;
    using System.ComponentModel;
    using System.Data.Entity.Core.EntityClient;
    using System.Data.Entity.Core.Objects;
    using System.Data.Entity.Core.Objects.DataClasses;
    using System.Runtime.Serialization;
    using System.Xml.Serialization;
    
    public class ComplexTypesEntities : ObjectContext
    {
        #region Private Fields

        private ObjectSet<Customer> _Customers;
        private ObjectSet<Supplier> _Suppliers;

        #endregion

        #region Constructors
        /// <summary>
        /// Initializes a new ComplexTypesEntities object using the connection string found in the 'ComplexTypesEntities' section of the application configuration file.
        /// </summary>
        public ComplexTypesEntities() : base("name=ComplexTypesEntities", "ComplexTypesEntities")
        {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        /// <summary>
        /// Initialize a new ComplexTypesEntities object.
        /// </summary>
        public ComplexTypesEntities(string connectionString) : base(connectionString, "ComplexTypesEntities")
        {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        /// <summary>
        /// Initialize a new ComplexTypesEntities object.
        /// </summary>
        public ComplexTypesEntities(EntityConnection connection) : base(connection, "ComplexTypesEntities")
        {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        #endregion

        #region ObjectSet Properties

        public ObjectSet<Customer> Customers
        {
            get
            {
                if ((_Customers == null))
                {
                    _Customers = base.CreateObjectSet<Customer>("Customers");
                }
                return _Customers;
            }
        }

        public ObjectSet<Supplier> Suppliers
        {
            get
            {
                if ((_Suppliers == null))
                {
                    _Suppliers = base.CreateObjectSet<Supplier>("Suppliers");
                }
                return _Suppliers;
            }
        }
        #endregion




        #region AddTo Methods
    
        /// <summary>
        /// Deprecated Method for adding a new object to the Customers EntitySet. Consider using the .Add method of the associated ObjectSet&lt;T&gt; property instead.
        /// </summary>
        public void AddToCustomers(Customer customer)
        {
            base.AddObject("Customers", customer);
        }

        /// <summary>
        /// Deprecated Method for adding a new object to the Suppliers EntitySet. Consider using the .Add method of the associated ObjectSet&lt;T&gt; property instead.
        /// </summary>
        public void AddToSuppliers(Supplier supplier)
        {
            base.AddObject("Suppliers", supplier);
        }

        #endregion

    }
    

    #region Entities
    
    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter04Model", Name="Customer")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class Customer : EntityObject
    {
        #region Factory Method
        /// <summary>
        /// Create a new Customer object.
        /// </summary>
        /// <param name="customerId">Initial value of the CustomerId property.</param>
        /// <param name="homeAddress">Initial value of the HomeAddress property.</param>
        /// <param name="businessAddress">Initial value of the BusinessAddress property.</param>
        public static Customer CreateCustomer(global::System.Int32 customerId, Address homeAddress, Address businessAddress)
        {
            Customer customer = new Customer();
            customer.CustomerId = customerId;
            customer.HomeAddress = StructuralObject.VerifyComplexObjectIsNotNull(homeAddress, "HomeAddress");
            customer.BusinessAddress = StructuralObject.VerifyComplexObjectIsNotNull(businessAddress, "BusinessAddress");
            return customer;
        }
        #endregion

        #region Primitive Properties
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 CustomerId
        {
            get
            {
                return _CustomerId;
            }
            set
            {
                if (_CustomerId != value)
                {
                    ReportPropertyChanging("CustomerId");
                    _CustomerId = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("CustomerId");
                }
            }
        }
        private global::System.Int32 _CustomerId;

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String FirstName
        {
            get
            {
                return _FirstName;
            }
            set
            {
                ReportPropertyChanging("FirstName");
                _FirstName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("FirstName");
            }
        }
        private global::System.String _FirstName;

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Surname
        {
            get
            {
                return _Surname;
            }
            set
            {
                ReportPropertyChanging("Surname");
                _Surname = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Surname");
            }
        }
        private global::System.String _Surname;

        #endregion

    
        #region Complex Properties
    
        [EdmComplexPropertyAttribute()]
        [DataMemberAttribute()]
        [SoapElementAttribute(IsNullable=true)]
        [XmlElementAttribute(IsNullable=true)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public Address HomeAddress
        {
            get
            {
                _HomeAddress = GetValidValue(_HomeAddress, "HomeAddress", false, _HomeAddressInitialized);
                _HomeAddressInitialized = true;
                return _HomeAddress;
            }
            set
            {
                ReportPropertyChanging("HomeAddress");
                _HomeAddress = SetValidValue(_HomeAddress, value, "HomeAddress");
                _HomeAddressInitialized = true;
                ReportPropertyChanged("HomeAddress");
            }
        }
        private Address _HomeAddress;
        private bool _HomeAddressInitialized;

        [EdmComplexPropertyAttribute()]
        [DataMemberAttribute()]
        [SoapElementAttribute(IsNullable=true)]
        [XmlElementAttribute(IsNullable=true)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public Address BusinessAddress
        {
            get
            {
                _BusinessAddress = GetValidValue(_BusinessAddress, "BusinessAddress", false, _BusinessAddressInitialized);
                _BusinessAddressInitialized = true;
                return _BusinessAddress;
            }
            set
            {
                ReportPropertyChanging("BusinessAddress");
                _BusinessAddress = SetValidValue(_BusinessAddress, value, "BusinessAddress");
                _BusinessAddressInitialized = true;
                ReportPropertyChanged("BusinessAddress");
            }
        }
        private Address _BusinessAddress;
        private bool _BusinessAddressInitialized;

        #endregion

    }
    
    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter04Model", Name="Supplier")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class Supplier : EntityObject
    {
        #region Factory Method
        /// <summary>
        /// Create a new Supplier object.
        /// </summary>
        /// <param name="supplierID">Initial value of the SupplierID property.</param>
        /// <param name="address">Initial value of the Address property.</param>
        public static Supplier CreateSupplier(global::System.Int32 supplierID, Address address)
        {
            Supplier supplier = new Supplier();
            supplier.SupplierID = supplierID;
            supplier.Address = StructuralObject.VerifyComplexObjectIsNotNull(address, "Address");
            return supplier;
        }
        #endregion

        #region Primitive Properties
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 SupplierID
        {
            get
            {
                return _SupplierID;
            }
            set
            {
                if (_SupplierID != value)
                {
                    ReportPropertyChanging("SupplierID");
                    _SupplierID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("SupplierID");
                }
            }
        }
        private global::System.Int32 _SupplierID;

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String CompanyName
        {
            get
            {
                return _CompanyName;
            }
            set
            {
                ReportPropertyChanging("CompanyName");
                _CompanyName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("CompanyName");
            }
        }
        private global::System.String _CompanyName;

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String ContactFirstName
        {
            get
            {
                return _ContactFirstName;
            }
            set
            {
                ReportPropertyChanging("ContactFirstName");
                _ContactFirstName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ContactFirstName");
            }
        }
        private global::System.String _ContactFirstName;

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String ContactSurname
        {
            get
            {
                return _ContactSurname;
            }
            set
            {
                ReportPropertyChanging("ContactSurname");
                _ContactSurname = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("ContactSurname");
            }
        }
        private global::System.String _ContactSurname;

        #endregion

    
        #region Complex Properties
    
        [EdmComplexPropertyAttribute()]
        [DataMemberAttribute()]
        [SoapElementAttribute(IsNullable=true)]
        [XmlElementAttribute(IsNullable=true)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public Address Address
        {
            get
            {
                _Address = GetValidValue(_Address, "Address", false, _AddressInitialized);
                _AddressInitialized = true;
                return _Address;
            }
            set
            {
                ReportPropertyChanging("Address");
                _Address = SetValidValue(_Address, value, "Address");
                _AddressInitialized = true;
                ReportPropertyChanged("Address");
            }
        }
        private Address _Address;
        private bool _AddressInitialized;

        #endregion

    }
    
    #endregion

    
    #region Complex Types
    
    [EdmComplexTypeAttribute(NamespaceName="FluentEFChapter04Model", Name="Address")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class Address : ComplexObject
    {
        #region Primitive Properties
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Street
        {
            get
            {
                return _Street;
            }
            set
            {
                ReportPropertyChanging("Street");
                _Street = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Street");
            }
        }
        private global::System.String _Street;
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String City
        {
            get
            {
                return _City;
            }
            set
            {
                ReportPropertyChanging("City");
                _City = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("City");
            }
        }
        private global::System.String _City;
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String State
        {
            get
            {
                return _State;
            }
            set
            {
                ReportPropertyChanging("State");
                _State = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("State");
            }
        }
        private global::System.String _State;
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Zip
        {
            get
            {
                return _Zip;
            }
            set
            {
                ReportPropertyChanging("Zip");
                _Zip = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Zip");
            }
        }
        private global::System.String _Zip;
        #endregion
    }
    
    [EdmComplexTypeAttribute(NamespaceName="FluentEFChapter04Model", Name="ComplexType1")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class ComplexType1 : ComplexObject
    {
        #region Primitive Properties
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String AddressStreet
        {
            get
            {
                return _AddressStreet;
            }
            set
            {
                ReportPropertyChanging("AddressStreet");
                _AddressStreet = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("AddressStreet");
            }
        }
        private global::System.String _AddressStreet;
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String AddressCity
        {
            get
            {
                return _AddressCity;
            }
            set
            {
                ReportPropertyChanging("AddressCity");
                _AddressCity = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("AddressCity");
            }
        }
        private global::System.String _AddressCity;
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String AddressState
        {
            get
            {
                return _AddressState;
            }
            set
            {
                ReportPropertyChanging("AddressState");
                _AddressState = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("AddressState");
            }
        }
        private global::System.String _AddressState;
    
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String AddressZip
        {
            get
            {
                return _AddressZip;
            }
            set
            {
                ReportPropertyChanging("AddressZip");
                _AddressZip = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("AddressZip");
            }
        }
        private global::System.String _AddressZip;
        #endregion
    }
    
    #endregion
    
}
