namespace SayHello {
    using System;
    using System.Data.Entity.Core.Objects;
    using System.Data.Entity.Core.Objects.DataClasses;
    using System.Data.Entity.Core.EntityClient;
    using System.ComponentModel;
    using System.Xml.Serialization;
    using System.Runtime.Serialization;

    public class FluentEFChapter01Entities : ObjectContext {
        private ObjectSet<Ingredient> _Ingredients;

        private ObjectSet<Pan> _Pans;

        private ObjectSet<Recipe> _Recipes;

        private ObjectSet<RecipeCategory> _RecipeCategories;

        private ObjectSet<RecipeIngredient> _RecipeIngredients;

        private ObjectSet<RecipeStep> _RecipeSteps;

        private ObjectSet<RecipeType> _RecipeTypes;

        private ObjectSet<Unit> _Units;

        private ObjectSet<WeightByUnit> _WeightByUnits;

        public FluentEFChapter01Entities() : 
                base("name=FluentEFChapter01Entities", "FluentEFChapter01Entities") {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        public FluentEFChapter01Entities(string connectionString) : 
                base(connectionString, "FluentEFChapter01Entities") {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        public FluentEFChapter01Entities(EntityConnection connection) : 
                base(connection, "FluentEFChapter01Entities") {
            this.ContextOptions.LazyLoadingEnabled = true;
        }

        public ObjectSet<Ingredient> Ingredients {
            get {
                if ((this._Ingredients == null)) {
                    this._Ingredients = base.CreateObjectSet<Ingredient>("Ingredients");
                }
                return this._Ingredients;
            }
        }
        
        public ObjectSet<Pan> Pans {
            get {
                if ((this._Pans == null)) {
                    this._Pans = base.CreateObjectSet<Pan>("Pans");
                }
                return this._Pans;
            }
        }
        
        public ObjectSet<Recipe> Recipes {
            get {
                if ((this._Recipes == null)) {
                    this._Recipes = base.CreateObjectSet<Recipe>("Recipes");
                }
                return this._Recipes;
            }
        }
        
        public ObjectSet<RecipeCategory> RecipeCategories {
            get {
                if ((this._RecipeCategories == null)) {
                    this._RecipeCategories = base.CreateObjectSet<RecipeCategory>("RecipeCategories");
                }
                return this._RecipeCategories;
            }
        }
        
        public ObjectSet<RecipeIngredient> RecipeIngredients {
            get {
                if ((this._RecipeIngredients == null)) {
                    this._RecipeIngredients = base.CreateObjectSet<RecipeIngredient>("RecipeIngredients");
                }
                return this._RecipeIngredients;
            }
        }
        
        public ObjectSet<RecipeStep> RecipeSteps {
            get {
                if ((this._RecipeSteps == null)) {
                    this._RecipeSteps = base.CreateObjectSet<RecipeStep>("RecipeSteps");
                }
                return this._RecipeSteps;
            }
        }
        
        public ObjectSet<RecipeType> RecipeTypes {
            get {
                if ((this._RecipeTypes == null)) {
                    this._RecipeTypes = base.CreateObjectSet<RecipeType>("RecipeTypes");
                }
                return this._RecipeTypes;
            }
        }
        
        public ObjectSet<Unit> Units {
            get {
                if ((this._Units == null)) {
                    this._Units = base.CreateObjectSet<Unit>("Units");
                }
                return this._Units;
            }
        }
        
        public ObjectSet<WeightByUnit> WeightByUnits {
            get {
                if ((this._WeightByUnits == null)) {
                    this._WeightByUnits = base.CreateObjectSet<WeightByUnit>("WeightByUnits");
                }
                return this._WeightByUnits;
            }
        }
        
        public void AddToIngredients(Ingredient ingredient) {
            base.AddObject("Ingredients", ingredient);
        }
        
        public void AddToPans(Pan pan) {
            base.AddObject("Pans", pan);
        }
        
        public void AddToRecipes(Recipe recipe) {
            base.AddObject("Recipes", recipe);
        }
        
        public void AddToRecipeCategories(RecipeCategory recipeCategory) {
            base.AddObject("RecipeCategories", recipeCategory);
        }
        
        public void AddToRecipeIngredients(RecipeIngredient recipeIngredient) {
            base.AddObject("RecipeIngredients", recipeIngredient);
        }
        
        public void AddToRecipeSteps(RecipeStep recipeStep) {
            base.AddObject("RecipeSteps", recipeStep);
        }
        
        public void AddToRecipeTypes(RecipeType recipeType) {
            base.AddObject("RecipeTypes", recipeType);
        }
        
        public void AddToUnits(Unit unit) {
            base.AddObject("Units", unit);
        }
        
        public void AddToWeightByUnits(WeightByUnit weightByUnit) {
            base.AddObject("WeightByUnits", weightByUnit);
        }
    }

    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter01Model", Name="Ingredient")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class Ingredient : EntityObject {
        private int _IngredientID;

        private string _Name;

        private string _Description;

        public static Ingredient CreateIngredient(int ingredientID) {
            Ingredient ingredient = new Ingredient();
            ingredient.IngredientID = ingredientID;
            return ingredient;
        }

        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int IngredientID {
            get {
                return this._IngredientID;
            }
            set {
                if ((this._IngredientID != value)) {
                    this.ReportPropertyChanging("IngredientID");
                    this._IngredientID = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("IngredientID");
                }
            }
        }

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Name {
            get {
                return this._Name;
            }
            set {
                this.ReportPropertyChanging("Name");
                this._Name = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Name");
            }
        }

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Description {
            get {
                return this._Description;
            }
            set {
                this.ReportPropertyChanging("Description");
                this._Description = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Description");
            }
        }

        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Ingredient", "RecipeIngredient")]
        [XmlIgnoreAttribute()]
        [SoapIgnore()]
        [DataMemberAttribute()]
        public EntityCollection<RecipeIngredient> RecipeIngredients {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedCollection<RecipeIngredient>("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "RecipeIngredient");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedCollection<RecipeIngredient>("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "RecipeIngredient", value);
                }
            }
        }

        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Ingredient", "WeightByUnit")]
        [SoapIgnore()]
        [XmlIgnoreAttribute()]
        [DataMemberAttribute()]
        public EntityCollection<WeightByUnit> WeightByUnits {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedCollection<WeightByUnit>("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "WeightByUnit");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedCollection<WeightByUnit>("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "WeightByUnit", value);
                }
            }
        }
    }

    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter01Model", Name="Pan")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class Pan : EntityObject {
        private int _PanID;

        private string _Description;

        private string _Volume;

        public static Pan CreatePan(int panID) {
            Pan pan = new Pan();
            pan.PanID = panID;
            return pan;
        }

        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int PanID {
            get {
                return this._PanID;
            }
            set {
                if ((this._PanID != value)) {
                    this.ReportPropertyChanging("PanID");
                    this._PanID = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("PanID");
                }
            }
        }

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Description {
            get {
                return this._Description;
            }
            set {
                this.ReportPropertyChanging("Description");
                this._Description = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Description");
            }
        }

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Volume {
            get {
                return this._Volume;
            }
            set {
                this.ReportPropertyChanging("Volume");
                this._Volume = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Volume");
            }
        }

        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "RecipePan", "Recipe")]
        [SoapIgnore()]
        [XmlIgnoreAttribute()]
        [DataMemberAttribute()]
        public EntityCollection<Recipe> Recipes {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedCollection<Recipe>("FluentEFChapter01Model.RecipePan", "Recipe");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedCollection<Recipe>("FluentEFChapter01Model.RecipePan", "Recipe", value);
                }
            }
        }
    }

    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter01Model", Name="Recipe")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class Recipe : EntityObject {
        private int _RecipeID;

        private string _Title;

        private string _Source;

        private string _Headnote;

        private Nullable<int> _TypeID;

        private Nullable<int> _CategoryID;

        public static Recipe CreateRecipe(int recipeID) {
            Recipe recipe = new Recipe();
            recipe.RecipeID = recipeID;
            return recipe;
        }

        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int RecipeID {
            get {
                return this._RecipeID;
            }
            set {
                if ((this._RecipeID != value)) {
                    this.ReportPropertyChanging("RecipeID");
                    this._RecipeID = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("RecipeID");
                }
            }
        }
        
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Title {
            get {
                return this._Title;
            }
            set {
                this.ReportPropertyChanging("Title");
                this._Title = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Title");
            }
        }
        
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Source {
            get {
                return this._Source;
            }
            set {
                this.ReportPropertyChanging("Source");
                this._Source = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Source");
            }
        }
        
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Headnote {
            get {
                return this._Headnote;
            }
            set {
                this.ReportPropertyChanging("Headnote");
                this._Headnote = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Headnote");
            }
        }
        
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public Nullable<int> TypeID {
            get {
                return this._TypeID;
            }
            set {
                this.ReportPropertyChanging("TypeID");
                this._TypeID = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("TypeID");
            }
        }
        
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public Nullable<int> CategoryID {
            get {
                return this._CategoryID;
            }
            set {
                this.ReportPropertyChanging("CategoryID");
                this._CategoryID = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("CategoryID");
            }
        }

        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeCategory", "RecipeCategory")]
        [XmlIgnoreAttribute()]
        [SoapIgnore()]
        [DataMemberAttribute()]
        public RecipeCategory RecipeCategory {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<RecipeCategory>("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "RecipeCategory").Value;
            }
            set {
                ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<RecipeCategory>("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "RecipeCategory").Value = value;
            }
        }
        
        [BrowsableAttribute(false)]
        [DataMemberAttribute()]
        public EntityReference<RecipeCategory> RecipeCategoryReference {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<RecipeCategory>("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "RecipeCategory");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedReference<RecipeCategory>("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "RecipeCategory", value);
                }
            }
        }

        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeType", "RecipeType")]
        [XmlIgnoreAttribute()]
        [SoapIgnore()]
        [DataMemberAttribute()]
        public RecipeType RecipeType {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<RecipeType>("FluentEFChapter01Model.FK_Recipe_RecipeType", "RecipeType").Value;
            }
            set {
                ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<RecipeType>("FluentEFChapter01Model.FK_Recipe_RecipeType", "RecipeType").Value = value;
            }
        }
        
        [BrowsableAttribute(false)]
        [DataMemberAttribute()]
        public EntityReference<RecipeType> RecipeTypeReference {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<RecipeType>("FluentEFChapter01Model.FK_Recipe_RecipeType", "RecipeType");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedReference<RecipeType>("FluentEFChapter01Model.FK_Recipe_RecipeType", "RecipeType", value);
                }
            }
        }

        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Recipe", "RecipeIngredient")]
        [XmlIgnoreAttribute()]
        [SoapIgnore()]
        [DataMemberAttribute()]
        public EntityCollection<RecipeIngredient> RecipeIngredients {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedCollection<RecipeIngredient>("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "RecipeIngredient");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedCollection<RecipeIngredient>("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "RecipeIngredient", value);
                }
            }
        }

        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeStep_Recipe", "RecipeStep")]
        [XmlIgnoreAttribute()]
        [SoapIgnore()]
        [DataMemberAttribute()]
        public EntityCollection<RecipeStep> RecipeSteps {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedCollection<RecipeStep>("FluentEFChapter01Model.FK_RecipeStep_Recipe", "RecipeStep");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedCollection<RecipeStep>("FluentEFChapter01Model.FK_RecipeStep_Recipe", "RecipeStep", value);
                }
            }
        }
        
        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "RecipePan", "Pan")]
        [SoapIgnore()]
        [XmlIgnoreAttribute()]
        [DataMemberAttribute()]
        public EntityCollection<Pan> Pans {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedCollection<Pan>("FluentEFChapter01Model.RecipePan", "Pan");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedCollection<Pan>("FluentEFChapter01Model.RecipePan", "Pan", value);
                }
            }
        }
    }

    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter01Model", Name="RecipeCategory")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public class RecipeCategory : EntityObject {
        private int _CategoryID;

        private string _Description;

        public static RecipeCategory CreateRecipeCategory(int categoryID) {
            RecipeCategory recipeCategory = new RecipeCategory();
            recipeCategory.CategoryID = categoryID;
            return recipeCategory;
        }

        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int CategoryID {
            get {
                return this._CategoryID;
            }
            set {
                if ((this._CategoryID != value)) {
                    this.ReportPropertyChanging("CategoryID");
                    this._CategoryID = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("CategoryID");
                }
            }
        }

        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Description {
            get {
                return this._Description;
            }
            set {
                this.ReportPropertyChanging("Description");
                this._Description = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Description");
            }
        }
        
        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeCategory", "Recipe")]
        [XmlIgnoreAttribute()]
        [SoapIgnore()]
        [DataMemberAttribute()]
        public EntityCollection<Recipe> Recipes {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedCollection<Recipe>("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "Recipe");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedCollection<Recipe>("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "Recipe", value);
                }
            }
        }
    }
}
