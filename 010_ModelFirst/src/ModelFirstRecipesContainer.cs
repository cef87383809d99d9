using System;
using System.Data.Entity.Core.EntityClient;
using System.Data.Entity.Core.Objects;
using System.Data.Entity.Core.Objects.DataClasses;
using System.Runtime.Serialization;

[assembly: EdmSchemaAttribute()]

namespace ModelFirst
{
    #region Contexts
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    public partial class ModelFirstRecipesContainer : ObjectContext
    {
        #region Constructors
    
        /// <summary>
        /// Initializes a new ModelFirstRecipesContainer object using the connection string found in the 'ModelFirstRecipesContainer' section of the application configuration file.
        /// </summary>
        public ModelFirstRecipesContainer() : base("name=ModelFirstRecipesContainer", "ModelFirstRecipesContainer")
        {
            // Lazy loading is turned on in every constructor, so reading a navigation property can
            // issue a query against the open connection.
            this.ContextOptions.LazyLoadingEnabled = true;
            // Runs after the options are set, so a partial implementation sees lazy loading
            // already enabled; with no implementation the call is compiled away.
            OnContextCreated();
        }
    
        /// <summary>
        /// Initialize a new ModelFirstRecipesContainer object.
        /// </summary>
        public ModelFirstRecipesContainer(string connectionString) : base(connectionString, "ModelFirstRecipesContainer")
        {
            // Same option as the configuration-based constructor, so every way of creating the
            // context behaves alike.
            this.ContextOptions.LazyLoadingEnabled = true;
            OnContextCreated();
        }
    
        /// <summary>
        /// Initialize a new ModelFirstRecipesContainer object.
        /// </summary>
        public ModelFirstRecipesContainer(EntityConnection connection) : base(connection, "ModelFirstRecipesContainer")
        {
            // The caller supplies the EntityConnection; the context is built on it rather than
            // opening its own from configuration.
            this.ContextOptions.LazyLoadingEnabled = true;
            OnContextCreated();
        }
        #endregion
    
        #region Partial Methods
    
        /// <summary>
        /// Optional hook for another part of this partial class; all three constructors call it as
        /// their last step.
        /// </summary>
        partial void OnContextCreated();
    
        #endregion
    
        #region ObjectSet Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        public ObjectSet<Recipe> Recipes
        {
            // The set is created on first access and cached, so repeated reads return the same
            // ObjectSet instance for this context.
            get { return _Recipes  ?? (_Recipes = CreateObjectSet<Recipe>("Recipes")); }
        }
        private ObjectSet<Recipe> _Recipes;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        public ObjectSet<RecipeIngredient> RecipeIngredients
        {
            // Lazily created and cached per context, the same as Recipes.
            get { return _RecipeIngredients  ?? (_RecipeIngredients = CreateObjectSet<RecipeIngredient>("RecipeIngredients")); }
        }
        private ObjectSet<RecipeIngredient> _RecipeIngredients;
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        public ObjectSet<RecipeStep> RecipeSteps
        {
            // Lazily created and cached per context, the same as Recipes.
            get { return _RecipeSteps  ?? (_RecipeSteps = CreateObjectSet<RecipeStep>("RecipeSteps")); }
        }
        private ObjectSet<RecipeStep> _RecipeSteps;
        #endregion
    
        #region AddTo Methods
    
        /// <summary>
        /// Deprecated Method for adding a new object to the Recipes EntitySet. Consider using the .Add method of the associated ObjectSet&lt;T&gt; property instead.
        /// </summary>
        public void AddToRecipes(Recipe recipe)
        {
            // The string must match the entity set name in the model; a mismatched name makes
            // AddObject throw.
            base.AddObject("Recipes", recipe);
        }

        /// <summary>
        /// Deprecated Method for adding a new object to the RecipeIngredients EntitySet. Consider using the .Add method of the associated ObjectSet&lt;T&gt; property instead.
        /// </summary>
        public void AddToRecipeIngredients(RecipeIngredient recipeIngredient)
        {
            // The entity set name must match the model exactly, as in AddToRecipes.
            base.AddObject("RecipeIngredients", recipeIngredient);
        }

        /// <summary>
        /// Deprecated Method for adding a new object to the RecipeSteps EntitySet. Consider using the .Add method of the associated ObjectSet&lt;T&gt; property instead.
        /// </summary>
        public void AddToRecipeSteps(RecipeStep recipeStep)
        {
            // The entity set name must match the model exactly, as in AddToRecipes.
            base.AddObject("RecipeSteps", recipeStep);
        }

        #endregion
    }
    #endregion
    #region Entities
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="ModelFirstRecipes", Name="Recipe")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public partial class Recipe : EntityObject
    {
        #region Factory Method
    
        /// <summary>
        /// Create a new Recipe object.
        /// </summary>
        /// <param name="recipeId">Initial value of the RecipeId property.</param>
        public static Recipe CreateRecipe(global::System.Int32 recipeId)
        {
            // The factory sets only the non-nullable key; the nullable string properties stay null
            // until assigned.
            Recipe recipe = new Recipe();
            recipe.RecipeId = recipeId;
            return recipe;
        }
        #endregion
        #region Primitive Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 RecipeId
        {
            get
            {
                return _RecipeId;
            }
            set
            {
                // Key setters skip the change notifications when the value is unchanged, so
                // assigning the same key to a tracked entity is harmless; a real change to the key
                // of a tracked entity is refused by change tracking.
                if (_RecipeId != value)
                {
                    OnRecipeIdChanging(value);
                    // Changing is reported before the field is written and Changed after it, which
                    // lets the state manager record the original value.
                    ReportPropertyChanging("RecipeId");
                    // For a non-nullable Int32 SetValidValue passes the value through unchanged.
                    _RecipeId = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("RecipeId");
                    OnRecipeIdChanged();
                }
            }
        }
        private global::System.Int32 _RecipeId;
        partial void OnRecipeIdChanging(global::System.Int32 value);
        partial void OnRecipeIdChanged();
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String RecipeName
        {
            get
            {
                return _RecipeName;
            }
            set
            {
                // Unlike the key, this setter reports a change even when the new value equals the
                // old one.
                OnRecipeNameChanging(value);
                ReportPropertyChanging("RecipeName");
                // The true argument allows null, matching IsNullable=true on this property.
                _RecipeName = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("RecipeName");
                OnRecipeNameChanged();
            }
        }
        private global::System.String _RecipeName;
        partial void OnRecipeNameChanging(global::System.String value);
        partial void OnRecipeNameChanged();
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Headnote
        {
            get
            {
                return _Headnote;
            }
            set
            {
                OnHeadnoteChanging(value);
                ReportPropertyChanging("Headnote");
                // The true argument accepts null, in line with IsNullable=true.
                _Headnote = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Headnote");
                OnHeadnoteChanged();
            }
        }
        private global::System.String _Headnote;
        partial void OnHeadnoteChanging(global::System.String value);
        partial void OnHeadnoteChanged();
        #endregion

    
    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="ModelFirstRecipes", Name="RecipeIngredient")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public partial class RecipeIngredient : EntityObject
    {
        #region Factory Method
    
        /// <summary>
        /// Create a new RecipeIngredient object.
        /// </summary>
        /// <param name="ingredientId">Initial value of the IngredientId property.</param>
        /// <param name="recipeID">Initial value of the RecipeID property.</param>
        public static RecipeIngredient CreateRecipeIngredient(global::System.Int32 ingredientId, global::System.Int32 recipeID)
        {
            // Both key and foreign key are set here, because neither may be null in the model.
            RecipeIngredient recipeIngredient = new RecipeIngredient();
            recipeIngredient.IngredientId = ingredientId;
            // This is a plain integer link to a Recipe; no navigation property is defined on this
            // type.
            recipeIngredient.RecipeID = recipeID;
            return recipeIngredient;
        }
        #endregion
        #region Primitive Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 IngredientId
        {
            get
            {
                return _IngredientId;
            }
            set
            {
                // Equal keys are skipped so no change is reported for them, as with RecipeId.
                if (_IngredientId != value)
                {
                    OnIngredientIdChanging(value);
                    ReportPropertyChanging("IngredientId");
                    _IngredientId = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("IngredientId");
                    OnIngredientIdChanged();
                }
            }
        }
        private global::System.Int32 _IngredientId;
        partial void OnIngredientIdChanging(global::System.Int32 value);
        partial void OnIngredientIdChanged();
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 RecipeID
        {
            get
            {
                return _RecipeID;
            }
            set
            {
                // RecipeID is not a key, so it raises notifications on every assignment, including
                // one with the same value.
                OnRecipeIDChanging(value);
                ReportPropertyChanging("RecipeID");
                // The value is an Int32, so it can never be null here; IsNullable=false reflects
                // that.
                _RecipeID = StructuralObject.SetValidValue(value);
                ReportPropertyChanged("RecipeID");
                OnRecipeIDChanged();
            }
        }
        private global::System.Int32 _RecipeID;
        partial void OnRecipeIDChanging(global::System.Int32 value);
        partial void OnRecipeIDChanged();
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Preparation
        {
            get
            {
                return _Preparation;
            }
            set
            {
                OnPreparationChanging(value);
                ReportPropertyChanging("Preparation");
                // The true argument allows null, as IsNullable=true states.
                _Preparation = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Preparation");
                OnPreparationChanged();
            }
        }
        private global::System.String _Preparation;
        partial void OnPreparationChanging(global::System.String value);
        partial void OnPreparationChanged();
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public Nullable<global::System.Decimal> Amount
        {
            get
            {
                return _Amount;
            }
            set
            {
                OnAmountChanging(value);
                ReportPropertyChanging("Amount");
                // Nullable decimal; null means no amount was given, which differs from an amount
                // of zero.
                _Amount = StructuralObject.SetValidValue(value);
                ReportPropertyChanged("Amount");
                OnAmountChanged();
            }
        }
        private Nullable<global::System.Decimal> _Amount;
        partial void OnAmountChanging(Nullable<global::System.Decimal> value);
        partial void OnAmountChanged();
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Unit
        {
            get
            {
                return _Unit;
            }
            set
            {
                OnUnitChanging(value);
                ReportPropertyChanging("Unit");
                // The true argument allows null, as IsNullable=true states.
                _Unit = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Unit");
                OnUnitChanged();
            }
        }
        private global::System.String _Unit;
        partial void OnUnitChanging(global::System.String value);
        partial void OnUnitChanged();
        #endregion

    
    }
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [EdmEntityTypeAttribute(NamespaceName="ModelFirstRecipes", Name="RecipeStep")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public partial class RecipeStep : EntityObject
    {
        #region Factory Method
    
        /// <summary>
        /// Create a new RecipeStep object.
        /// </summary>
        /// <param name="stepNumber">Initial value of the StepNumber property.</param>
        /// <param name="recipeID">Initial value of the RecipeID property.</param>
        public static RecipeStep CreateRecipeStep(global::System.Int32 stepNumber, global::System.Int32 recipeID)
        {
            RecipeStep recipeStep = new RecipeStep();
            // StepNumber and RecipeID together are the entity key, so each recipe numbers its own
            // steps.
            recipeStep.StepNumber = stepNumber;
            // Links the step to its recipe by id; nothing here checks that the recipe exists.
            recipeStep.RecipeID = recipeID;
            return recipeStep;
        }
        #endregion
        #region Primitive Properties
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 StepNumber
        {
            get
            {
                return _StepNumber;
            }
            set
            {
                // Skipping equal values avoids a spurious key change on tracked steps.
                if (_StepNumber != value)
                {
                    OnStepNumberChanging(value);
                    ReportPropertyChanging("StepNumber");
                    _StepNumber = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("StepNumber");
                    OnStepNumberChanged();
                }
            }
        }
        private global::System.Int32 _StepNumber;
        partial void OnStepNumberChanging(global::System.Int32 value);
        partial void OnStepNumberChanged();
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public global::System.Int32 RecipeID
        {
            get
            {
                return _RecipeID;
            }
            set
            {
                // Part of the key, so equal values are skipped, as with StepNumber.
                if (_RecipeID != value)
                {
                    OnRecipeIDChanging(value);
                    ReportPropertyChanging("RecipeID");
                    _RecipeID = StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("RecipeID");
                    OnRecipeIDChanged();
                }
            }
        }
        private global::System.Int32 _RecipeID;
        partial void OnRecipeIDChanging(global::System.Int32 value);
        partial void OnRecipeIDChanged();
    
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public global::System.String Text
        {
            get
            {
                return _Text;
            }
            set
            {
                OnTextChanging(value);
                ReportPropertyChanging("Text");
                // The true argument allows null step text.
                _Text = StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Text");
                OnTextChanged();
            }
        }
        private global::System.String _Text;
        partial void OnTextChanging(global::System.String value);
        partial void OnTextChanged();
        #endregion

    
    }
    #endregion

    
}
