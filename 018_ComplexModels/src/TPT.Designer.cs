[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmSchemaAttribute()]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter04Model3", "FK_TPTIngredient_TPTRecipe", "TPTRecipe", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, typeof(global::ComplexModels.TPTRecipe), "TPTIngredient", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::ComplexModels.TPTIngredient), true)]

namespace ComplexModels
{
    using System;
    using System.ComponentModel;
    using System.Data.Entity.Core.EntityClient;
    using System.Data.Entity.Core.Objects;
    using System.Data.Entity.Core.Objects.DataClasses;
    using System.Runtime.Serialization;
    using System.Xml.Serialization;
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="FluentEFChapter04Model3", Name="TPTIngredient")]
    [KnownType(typeof(global::ComplexModels.TPTBakedGood))]
    [Serializable()]
    [DataContract(IsReference=true)]
    public class TPTIngredient : EntityObject
    {
        /// <summary>
        /// Create a new TPTIngredient object.
        /// </summary>
        /// <param name="recipeID">Initial value of the RecipeID property.</param>
        /// <param name="ingredientID">Initial value of the IngredientID property.</param>
        public static TPTIngredient CreateTPTIngredient(global::System.Int32 recipeID, global::System.Int32 ingredientID)
        {
            TPTIngredient tPTIngredient = new TPTIngredient();
            tPTIngredient.RecipeID = recipeID;
            tPTIngredient.IngredientID = ingredientID;
            return tPTIngredient;
        }

        #region Primitive Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=true, IsNullable=false)]
        [DataMember()]
        public global::System.Int32 RecipeID
        {
            get
            {
                return _RecipeID;
            }
            set
            {
                if (_RecipeID != value)
                {
                    this.ReportPropertyChanging("RecipeID");
                    _RecipeID = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("RecipeID");
                }
            }
        }
        private global::System.Int32 _RecipeID;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=true, IsNullable=false)]
        [DataMember()]
        public global::System.Int32 IngredientID
        {
            get
            {
                return _IngredientID;
            }
            set
            {
                if (_IngredientID != value)
                {
                    this.ReportPropertyChanging("IngredientID");
                    _IngredientID = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("IngredientID");
                }
            }
        }
        private global::System.Int32 _IngredientID;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=false, IsNullable=true)]
        [DataMember()]
        public Nullable<global::System.Int32> Amount
        {
            get
            {
                return _Amount;
            }
            set
            {
                this.ReportPropertyChanging("Amount");
                _Amount = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("Amount");
            }
        }
        private Nullable<global::System.Int32> _Amount;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=false, IsNullable=true)]
        [DataMember()]
        public Nullable<global::System.Int32> Unit
        {
            get
            {
                return _Unit;
            }
            set
            {
                this.ReportPropertyChanging("Unit");
                _Unit = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("Unit");
            }
        }
        private Nullable<global::System.Int32> _Unit;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=false, IsNullable=true)]
        [DataMember()]
        public global::System.String Preparation
        {
            get
            {
                return _Preparation;
            }
            set
            {
                this.ReportPropertyChanging("Preparation");
                _Preparation = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Preparation");
            }
        }
        private global::System.String _Preparation;

        #endregion

        #region Navigation Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [XmlIgnore()]
        [SoapIgnore()]
        [DataMember()]
        [EdmRelationshipNavigationProperty("FluentEFChapter04Model3", "FK_TPTIngredient_TPTRecipe", "TPTRecipe")]
        public global::ComplexModels.TPTRecipe TPTRecipe
        {
            get
            {
                return ((IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<global::ComplexModels.TPTRecipe>("FluentEFChapter04Model3.FK_TPTIngredient_TPTRecipe", "TPTRecipe").Value;
            }
            set
            {
                ((IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<global::ComplexModels.TPTRecipe>("FluentEFChapter04Model3.FK_TPTIngredient_TPTRecipe", "TPTRecipe").Value = value;
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [BrowsableAttribute(false)]
        [DataMember()]
        public EntityReference<global::ComplexModels.TPTRecipe> TPTRecipeReference
        {
            get
            {
                return ((IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<global::ComplexModels.TPTRecipe>("FluentEFChapter04Model3.FK_TPTIngredient_TPTRecipe", "TPTRecipe");
            }
            set
            {
                if ((value != null))
                {
                    ((IEntityWithRelationships)this).RelationshipManager.InitializeRelatedReference<global::ComplexModels.TPTRecipe>("FluentEFChapter04Model3.FK_TPTIngredient_TPTRecipe", "TPTRecipe", value);
                }
            }
        }

        #endregion

    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="FluentEFChapter04Model3", Name="TPTBakedGood")]
    [Serializable()]
    [DataContract(IsReference=true)]
    public class TPTBakedGood : TPTIngredient
    {
        /// <summary>
        /// Create a new TPTBakedGood object.
        /// </summary>
        /// <param name="recipeID">Initial value of the RecipeID property.</param>
        /// <param name="ingredientID">Initial value of the IngredientID property.</param>
        public static TPTBakedGood CreateTPTBakedGood(global::System.Int32 recipeID, global::System.Int32 ingredientID)
        {
            TPTBakedGood tPTBakedGood = new TPTBakedGood();
            tPTBakedGood.RecipeID = recipeID;
            tPTBakedGood.IngredientID = ingredientID;
            return tPTBakedGood;
        }

        #region Primitive Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=false, IsNullable=true)]
        [DataMember()]
        public Nullable<global::System.Decimal> BakersPercentage
        {
            get
            {
                return _BakersPercentage;
            }
            set
            {
                this.ReportPropertyChanging("BakersPercentage");
                _BakersPercentage = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("BakersPercentage");
            }
        }
        private Nullable<global::System.Decimal> _BakersPercentage;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=false, IsNullable=true)]
        [DataMember()]
        public Nullable<global::System.Decimal> FatPercentage
        {
            get
            {
                return _FatPercentage;
            }
            set
            {
                this.ReportPropertyChanging("FatPercentage");
                _FatPercentage = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("FatPercentage");
            }
        }
        private Nullable<global::System.Decimal> _FatPercentage;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=false, IsNullable=true)]
        [DataMember()]
        public Nullable<global::System.Decimal> LiquidPercentage
        {
            get
            {
                return _LiquidPercentage;
            }
            set
            {
                this.ReportPropertyChanging("LiquidPercentage");
                _LiquidPercentage = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("LiquidPercentage");
            }
        }
        private Nullable<global::System.Decimal> _LiquidPercentage;

        #endregion

    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="FluentEFChapter04Model3", Name="TPTRecipe")]
    [Serializable()]
    [DataContract(IsReference=true)]
    public class TPTRecipe : EntityObject
    {
        /// <summary>
        /// Create a new TPTRecipe object.
        /// </summary>
        /// <param name="recipeID">Initial value of the RecipeID property.</param>
        public static TPTRecipe CreateTPTRecipe(global::System.Int32 recipeID)
        {
            TPTRecipe tPTRecipe = new TPTRecipe();
            tPTRecipe.RecipeID = recipeID;
            return tPTRecipe;
        }

        #region Primitive Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=true, IsNullable=false)]
        [DataMember()]
        public global::System.Int32 RecipeID
        {
            get
            {
                return _RecipeID;
            }
            set
            {
                if (_RecipeID != value)
                {
                    this.ReportPropertyChanging("RecipeID");
                    _RecipeID = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("RecipeID");
                }
            }
        }
        private global::System.Int32 _RecipeID;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=false, IsNullable=true)]
        [DataMember()]
        public global::System.String RecipeName
        {
            get
            {
                return _RecipeName;
            }
            set
            {
                this.ReportPropertyChanging("RecipeName");
                _RecipeName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("RecipeName");
            }
        }
        private global::System.String _RecipeName;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarProperty(EntityKeyProperty=false, IsNullable=true)]
        [DataMember()]
        public global::System.String Headnote
        {
            get
            {
                return _Headnote;
            }
            set
            {
                this.ReportPropertyChanging("Headnote");
                _Headnote = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Headnote");
            }
        }
        private global::System.String _Headnote;

        #endregion

        #region Navigation Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [XmlIgnore()]
        [DataMember()]
        [EdmRelationshipNavigationProperty("FluentEFChapter04Model3", "FK_TPTIngredient_TPTRecipe", "TPTIngredient")]
        [SoapIgnore()]
        public EntityCollection<global::ComplexModels.TPTIngredient> TPTIngredients
        {
            get
            {
                return ((IEntityWithRelationships)this).RelationshipManager.GetRelatedCollection<global::ComplexModels.TPTIngredient>("FluentEFChapter04Model3.FK_TPTIngredient_TPTRecipe", "TPTIngredient");
            }
            set
            {
                if ((value != null))
                {
                    ((IEntityWithRelationships)this).RelationshipManager.InitializeRelatedCollection<global::ComplexModels.TPTIngredient>("FluentEFChapter04Model3.FK_TPTIngredient_TPTRecipe", "TPTIngredient", value);
                }
            }
        }

        #endregion

    }

    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    public class TPTEntities : ObjectContext
    {
        #region Constructors
    
        /// <summary>
        /// Initializes a new TPTEntities object using the connection string found in the 'TPTEntities' section of the application configuration file.
        /// </summary>
        public TPTEntities() : base("name=TPTEntities", "TPTEntities")
        {
            this.ContextOptions.LazyLoadingEnabled = true;
        }
    
        /// <summary>
        /// Initializes a new TPTEntities object.
        /// </summary>
        public TPTEntities(string connectionString) : base(connectionString, "TPTEntities")
        {
            this.ContextOptions.LazyLoadingEnabled = true;
        }
    
        /// <summary>
        /// Initialize a new TPTEntities object.
        /// </summary>
        public TPTEntities(EntityConnection connection) : base(connection, "TPTEntities")
        {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        #endregion

        #region ObjectSet Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        public ObjectSet<global::ComplexModels.TPTIngredient> TPTIngredients
        {
            get
            {
                if ((_TPTIngredients == null))
                {
                    _TPTIngredients = base.CreateObjectSet<global::ComplexModels.TPTIngredient>("TPTIngredients");
                }
                return _TPTIngredients;
            }
        }
        private ObjectSet<global::ComplexModels.TPTIngredient> _TPTIngredients;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        public ObjectSet<global::ComplexModels.TPTRecipe> TPTRecipes
        {
            get
            {
                if ((_TPTRecipes == null))
                {
                    _TPTRecipes = base.CreateObjectSet<global::ComplexModels.TPTRecipe>("TPTRecipes");
                }
                return _TPTRecipes;
            }
        }
        private ObjectSet<global::ComplexModels.TPTRecipe> _TPTRecipes;

        #endregion

        #region AddTo Methods
    
        /// <summary>
        /// Deprecated Method for adding a new object to the TPTIngredients EntitySet. Consider using the .Add method of the associated ObjectSet&lt;T&gt; property instead.
        /// </summary>
        public void AddToTPTIngredients(TPTIngredient tPTIngredient)
        {
            base.AddObject("TPTIngredients", tPTIngredient);
        }
    
        /// <summary>
        /// Deprecated Method for adding a new object to the TPTRecipes EntitySet. Consider using the .Add method of the associated ObjectSet&lt;T&gt; property instead.
        /// </summary>
        public void AddToTPTRecipes(TPTRecipe tPTRecipe)
        {
            base.AddObject("TPTRecipes", tPTRecipe);
        }

        #endregion

    }

}
