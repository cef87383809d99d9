namespace Chapter03 {
    using System;
    using System.ComponentModel;
    using System.Data.Objects.DataClasses;
    using System.Runtime.Serialization;
    using System.Xml.Serialization;
    
    
    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter03Model", Name="RecipeIngredient")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public partial class RecipeIngredient : EntityObject {
        private int _RecipeID;
        private int _IngredientID;
        private string _MinimumAmount;
        private Nullable<int> _MinimumUnitID;
        private string _MaximumAmount;
        private Nullable<int> _MaximumUnitId;
        private string _BakersPercentage;
        private string _Preparation;
        public static RecipeIngredient CreateRecipeIngredient(int recipeID, int ingredientID) {
            RecipeIngredient recipeIngredient = new RecipeIngredient();
            recipeIngredient.RecipeID = recipeID;
            recipeIngredient.IngredientID = ingredientID;
            return recipeIngredient;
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
        public string MinimumAmount {
            get {
                return this._MinimumAmount;
            }
            set {
                this.ReportPropertyChanging("MinimumAmount");
                this._MinimumAmount = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("MinimumAmount");
            }
        }
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public Nullable<int> MinimumUnitID {
            get {
                return this._MinimumUnitID;
            }
            set {
                this.ReportPropertyChanging("MinimumUnitID");
                this._MinimumUnitID = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("MinimumUnitID");
            }
        }
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string MaximumAmount {
            get {
                return this._MaximumAmount;
            }
            set {
                this.ReportPropertyChanging("MaximumAmount");
                this._MaximumAmount = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("MaximumAmount");
            }
        }
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public Nullable<int> MaximumUnitId {
            get {
                return this._MaximumUnitId;
            }
            set {
                this.ReportPropertyChanging("MaximumUnitId");
                this._MaximumUnitId = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("MaximumUnitId");
            }
        }
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string BakersPercentage {
            get {
                return this._BakersPercentage;
            }
            set {
                this.ReportPropertyChanging("BakersPercentage");
                this._BakersPercentage = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("BakersPercentage");
            }
        }
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Preparation {
            get {
                return this._Preparation;
            }
            set {
                this.ReportPropertyChanging("Preparation");
                this._Preparation = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Preparation");
            }
        }
        [XmlIgnoreAttribute()]
        [SoapIgnoreAttribute()]
        [DataMemberAttribute()]
        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter03Model", "FK_RecipeIngredient_Ingredient", "Ingredient")]
        public Ingredient Ingredient {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Ingredient>("FluentEFChapter03Model.FK_RecipeIngredient_Ingredient", "Ingredient").Value;
            }
            set {
                ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Ingredient>("FluentEFChapter03Model.FK_RecipeIngredient_Ingredient", "Ingredient").Value = value;
            }
        }
        [BrowsableAttribute(false)]
        [DataMemberAttribute()]
        public EntityReference<Ingredient> IngredientReference {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Ingredient>("FluentEFChapter03Model.FK_RecipeIngredient_Ingredient", "Ingredient");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedReference<Ingredient>("FluentEFChapter03Model.FK_RecipeIngredient_Ingredient", "Ingredient", value);
                }
            }
        }
        [XmlIgnoreAttribute()]
        [SoapIgnoreAttribute()]
        [DataMemberAttribute()]
        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter03Model", "FK_RecipeIngredient_Recipe", "Recipe")]
        public Recipe Recipe {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter03Model.FK_RecipeIngredient_Recipe", "Recipe").Value;
            }
            set {
                ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter03Model.FK_RecipeIngredient_Recipe", "Recipe").Value = value;
            }
        }
        [BrowsableAttribute(false)]
        [DataMemberAttribute()]
        public EntityReference<Recipe> RecipeReference {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter03Model.FK_RecipeIngredient_Recipe", "Recipe");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedReference<Recipe>("FluentEFChapter03Model.FK_RecipeIngredient_Recipe", "Recipe", value);
                }
            }
        }
        [XmlIgnoreAttribute()]
        [SoapIgnoreAttribute()]
        [DataMemberAttribute()]
        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter03Model", "FK_RecipeIngredient_Unit", "Unit")]
        public Unit MaximumUnit {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter03Model.FK_RecipeIngredient_Unit", "Unit").Value;
            }
            set {
                ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter03Model.FK_RecipeIngredient_Unit", "Unit").Value = value;
            }
        }
        [BrowsableAttribute(false)]
        [DataMemberAttribute()]
        public EntityReference<Unit> MaximumUnitReference {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter03Model.FK_RecipeIngredient_Unit", "Unit");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedReference<Unit>("FluentEFChapter03Model.FK_RecipeIngredient_Unit", "Unit", value);
                }
            }
        }
        [XmlIgnoreAttribute()]
        [SoapIgnoreAttribute()]
        [DataMemberAttribute()]
        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter03Model", "FK_RecipeIngredient_Unit1", "Unit")]
        public Unit MinimumUnit {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter03Model.FK_RecipeIngredient_Unit1", "Unit").Value;
            }
            set {
                ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter03Model.FK_RecipeIngredient_Unit1", "Unit").Value = value;
            }
        }
        [BrowsableAttribute(false)]
        [DataMemberAttribute()]
        public EntityReference<Unit> MinimumUnitReference {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter03Model.FK_RecipeIngredient_Unit1", "Unit");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedReference<Unit>("FluentEFChapter03Model.FK_RecipeIngredient_Unit1", "Unit", value);
                }
            }
        }
    }
    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter03Model", Name="RecipeStep")]
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    public partial class RecipeStep : EntityObject {
        private int _RecipeID;
        private int _StepNumber;
        private string _Text;
        public static RecipeStep CreateRecipeStep(int recipeID, int stepNumber) {
            RecipeStep recipeStep = new RecipeStep();
            recipeStep.RecipeID = recipeID;
            recipeStep.StepNumber = stepNumber;
            return recipeStep;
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
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [DataMemberAttribute()]
        public int StepNumber {
            get {
                return this._StepNumber;
            }
            set {
                if ((this._StepNumber != value)) {
                    this.ReportPropertyChanging("StepNumber");
                    this._StepNumber = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("StepNumber");
                }
            }
        }
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [DataMemberAttribute()]
        public string Text {
            get {
                return this._Text;
            }
            set {
                this.ReportPropertyChanging("Text");
                this._Text = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Text");
            }
        }
        [XmlIgnoreAttribute()]
        [SoapIgnoreAttribute()]
        [DataMemberAttribute()]
        [EdmRelationshipNavigationPropertyAttribute("FluentEFChapter03Model", "FK_RecipeStep_Recipe", "Recipe")]
        public Recipe Recipe {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter03Model.FK_RecipeStep_Recipe", "Recipe").Value;
            }
            set {
                ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter03Model.FK_RecipeStep_Recipe", "Recipe").Value = value;
            }
        }
        [BrowsableAttribute(false)]
        [DataMemberAttribute()]
        public EntityReference<Recipe> RecipeReference {
            get {
                return ((IEntityWithRelationships)(this)).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter03Model.FK_RecipeStep_Recipe", "Recipe");
            }
            set {
                if ((value != null)) {
                    ((IEntityWithRelationships)(this)).RelationshipManager.InitializeRelatedReference<Recipe>("FluentEFChapter03Model.FK_RecipeStep_Recipe", "Recipe", value);
                }
            }
        }
    }
}
