#region EDM Relationship Metadata

[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmSchemaAttribute()]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeCategory", "RecipeCategory", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, typeof(global::SayHello.RecipeCategory), "Recipe", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.Recipe))]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "RecipePan", "Recipe", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.Recipe), "Pan", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.Pan))]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Ingredient", "Ingredient", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, typeof(global::SayHello.Ingredient), "RecipeIngredient", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.RecipeIngredient))]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Recipe", "Recipe", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, typeof(global::SayHello.Recipe), "RecipeIngredient", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.RecipeIngredient))]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit", "Unit", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, typeof(global::SayHello.Unit), "RecipeIngredient", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.RecipeIngredient))]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit1", "Unit", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, typeof(global::SayHello.Unit), "RecipeIngredient", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.RecipeIngredient))]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeStep_Recipe", "Recipe", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, typeof(global::SayHello.Recipe), "RecipeStep", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.RecipeStep))]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeType", "RecipeType", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, typeof(global::SayHello.RecipeType), "Recipe", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.Recipe))]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Ingredient", "Ingredient", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, typeof(global::SayHello.Ingredient), "WeightByUnit", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.WeightByUnit))]
[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Unit", "Unit", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, typeof(global::SayHello.Unit), "WeightByUnit", global::System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, typeof(global::SayHello.WeightByUnit))]

#endregion

namespace SayHello {
    #region Entities
    
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Serializable()]
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="FluentEFChapter01Model", Name="RecipeIngredient")]
    public class RecipeIngredient : global::System.Data.Entity.Core.Objects.DataClasses.EntityObject {
        /// <summary>
        /// Create a new RecipeIngredient object.
        /// </summary>
        /// <param name="recipeID">Initial value of the RecipeID property.</param>
        /// <param name="ingredientID">Initial value of the IngredientID property.</param>
        public static RecipeIngredient CreateRecipeIngredient(int recipeID, int ingredientID) {
            RecipeIngredient recipeIngredient = new RecipeIngredient();
            recipeIngredient.RecipeID = recipeID;
            recipeIngredient.IngredientID = ingredientID;
            return recipeIngredient;
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RecipeID {
            get {
                return _RecipeID;
            }
            set {
                if ((_RecipeID != value)) {
                    ReportPropertyChanging("RecipeID");
                    _RecipeID = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("RecipeID");
                }
            }
        }
        private int _RecipeID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int IngredientID {
            get {
                return _IngredientID;
            }
            set {
                if ((_IngredientID != value)) {
                    ReportPropertyChanging("IngredientID");
                    _IngredientID = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("IngredientID");
                }
            }
        }
        private int _IngredientID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string MinimumAmount {
            get {
                return _MinimumAmount;
            }
            set {
                ReportPropertyChanging("MinimumAmount");
                _MinimumAmount = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("MinimumAmount");
            }
        }
        private string _MinimumAmount;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.Nullable<int> MinimumUnitID {
            get {
                return _MinimumUnitID;
            }
            set {
                ReportPropertyChanging("MinimumUnitID");
                _MinimumUnitID = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                ReportPropertyChanged("MinimumUnitID");
            }
        }
        private global::System.Nullable<int> _MinimumUnitID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string MaximumAmount {
            get {
                return _MaximumAmount;
            }
            set {
                ReportPropertyChanging("MaximumAmount");
                _MaximumAmount = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("MaximumAmount");
            }
        }
        private string _MaximumAmount;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.Nullable<int> MaximumUnitId {
            get {
                return _MaximumUnitId;
            }
            set {
                ReportPropertyChanging("MaximumUnitId");
                _MaximumUnitId = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                ReportPropertyChanged("MaximumUnitId");
            }
        }
        private global::System.Nullable<int> _MaximumUnitId;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string BakersPercentage {
            get {
                return _BakersPercentage;
            }
            set {
                ReportPropertyChanging("BakersPercentage");
                _BakersPercentage = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("BakersPercentage");
            }
        }
        private string _BakersPercentage;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Preparation {
            get {
                return _Preparation;
            }
            set {
                ReportPropertyChanging("Preparation");
                _Preparation = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Preparation");
            }
        }
        private string _Preparation;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Ingredient", "Ingredient")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Ingredient Ingredient {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Ingredient>("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "Ingredient").Value;
            }
            set {
                ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Ingredient>("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "Ingredient").Value = value;
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityReference<Ingredient> IngredientReference {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Ingredient>("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "Ingredient");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedReference<Ingredient>("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "Ingredient", value);
                }
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Recipe", "Recipe")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Recipe Recipe {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "Recipe").Value;
            }
            set {
                ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "Recipe").Value = value;
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityReference<Recipe> RecipeReference {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "Recipe");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedReference<Recipe>("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "Recipe", value);
                }
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit", "Unit")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Unit MaximumUnit {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "Unit").Value;
            }
            set {
                ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "Unit").Value = value;
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityReference<Unit> MaximumUnitReference {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "Unit");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedReference<Unit>("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "Unit", value);
                }
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit1", "Unit")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Unit MinimumUnit {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "Unit").Value;
            }
            set {
                ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "Unit").Value = value;
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityReference<Unit> MinimumUnitReference {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "Unit");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedReference<Unit>("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "Unit", value);
                }
            }
        }
    }
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Serializable()]
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="FluentEFChapter01Model", Name="RecipeStep")]
    public class RecipeStep : global::System.Data.Entity.Core.Objects.DataClasses.EntityObject {
        /// <summary>
        /// Create a new RecipeStep object.
        /// </summary>
        /// <param name="recipeID">Initial value of the RecipeID property.</param>
        /// <param name="stepNumber">Initial value of the StepNumber property.</param>
        public static RecipeStep CreateRecipeStep(int recipeID, int stepNumber) {
            RecipeStep recipeStep = new RecipeStep();
            recipeStep.RecipeID = recipeID;
            recipeStep.StepNumber = stepNumber;
            return recipeStep;
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int RecipeID {
            get {
                return _RecipeID;
            }
            set {
                if ((_RecipeID != value)) {
                    ReportPropertyChanging("RecipeID");
                    _RecipeID = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("RecipeID");
                }
            }
        }
        private int _RecipeID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int StepNumber {
            get {
                return _StepNumber;
            }
            set {
                if ((_StepNumber != value)) {
                    ReportPropertyChanging("StepNumber");
                    _StepNumber = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("StepNumber");
                }
            }
        }
        private int _StepNumber;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Text {
            get {
                return _Text;
            }
            set {
                ReportPropertyChanging("Text");
                _Text = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Text");
            }
        }
        private string _Text;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeStep_Recipe", "Recipe")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Recipe Recipe {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter01Model.FK_RecipeStep_Recipe", "Recipe").Value;
            }
            set {
                ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter01Model.FK_RecipeStep_Recipe", "Recipe").Value = value;
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityReference<Recipe> RecipeReference {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Recipe>("FluentEFChapter01Model.FK_RecipeStep_Recipe", "Recipe");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedReference<Recipe>("FluentEFChapter01Model.FK_RecipeStep_Recipe", "Recipe", value);
                }
            }
        }
    }
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Serializable()]
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="FluentEFChapter01Model", Name="RecipeType")]
    public class RecipeType : global::System.Data.Entity.Core.Objects.DataClasses.EntityObject {
        /// <summary>
        /// Create a new RecipeType object.
        /// </summary>
        /// <param name="typeID">Initial value of the TypeID property.</param>
        public static RecipeType CreateRecipeType(int typeID) {
            RecipeType recipeType = new RecipeType();
            recipeType.TypeID = typeID;
            return recipeType;
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int TypeID {
            get {
                return _TypeID;
            }
            set {
                if ((_TypeID != value)) {
                    ReportPropertyChanging("TypeID");
                    _TypeID = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("TypeID");
                }
            }
        }
        private int _TypeID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Description {
            get {
                return _Description;
            }
            set {
                ReportPropertyChanging("Description");
                _Description = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Description");
            }
        }
        private string _Description;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeType", "Recipe")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityCollection<Recipe> Recipes {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedCollection<Recipe>("FluentEFChapter01Model.FK_Recipe_RecipeType", "Recipe");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedCollection<Recipe>("FluentEFChapter01Model.FK_Recipe_RecipeType", "Recipe", value);
                }
            }
        }
    }
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Serializable()]
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="FluentEFChapter01Model", Name="Unit")]
    public class Unit : global::System.Data.Entity.Core.Objects.DataClasses.EntityObject {
        /// <summary>
        /// Create a new Unit object.
        /// </summary>
        /// <param name="unitID">Initial value of the UnitID property.</param>
        public static Unit CreateUnit(int unitID) {
            Unit unit = new Unit();
            unit.UnitID = unitID;
            return unit;
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int UnitID {
            get {
                return _UnitID;
            }
            set {
                if ((_UnitID != value)) {
                    ReportPropertyChanging("UnitID");
                    _UnitID = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("UnitID");
                }
            }
        }
        private int _UnitID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Name {
            get {
                return _Name;
            }
            set {
                ReportPropertyChanging("Name");
                _Name = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Name");
            }
        }
        private string _Name;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Description {
            get {
                return _Description;
            }
            set {
                ReportPropertyChanging("Description");
                _Description = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Description");
            }
        }
        private string _Description;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit", "RecipeIngredient")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityCollection<RecipeIngredient> RecipeIngredients {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedCollection<RecipeIngredient>("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "RecipeIngredient");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedCollection<RecipeIngredient>("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "RecipeIngredient", value);
                }
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit1", "RecipeIngredient")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityCollection<RecipeIngredient> RecipeIngredients1 {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedCollection<RecipeIngredient>("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "RecipeIngredient");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedCollection<RecipeIngredient>("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "RecipeIngredient", value);
                }
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Unit", "WeightByUnit")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityCollection<WeightByUnit> WeightByUnits {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedCollection<WeightByUnit>("FluentEFChapter01Model.FK_WeightByUnit_Unit", "WeightByUnit");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedCollection<WeightByUnit>("FluentEFChapter01Model.FK_WeightByUnit_Unit", "WeightByUnit", value);
                }
            }
        }
    }
    /// <summary>
    /// No Metadata Documentation available.
    /// </summary>
    [global::System.Serializable()]
    [global::System.Runtime.Serialization.DataContractAttribute(IsReference=true)]
    [global::System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName="FluentEFChapter01Model", Name="WeightByUnit")]
    public class WeightByUnit : global::System.Data.Entity.Core.Objects.DataClasses.EntityObject {
        /// <summary>
        /// Create a new WeightByUnit object.
        /// </summary>
        /// <param name="ingredientID">Initial value of the IngredientID property.</param>
        /// <param name="unitID">Initial value of the UnitID property.</param>
        public static WeightByUnit CreateWeightByUnit(int ingredientID, int unitID) {
            WeightByUnit weightByUnit = new WeightByUnit();
            weightByUnit.IngredientID = ingredientID;
            weightByUnit.UnitID = unitID;
            return weightByUnit;
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int IngredientID {
            get {
                return _IngredientID;
            }
            set {
                if ((_IngredientID != value)) {
                    ReportPropertyChanging("IngredientID");
                    _IngredientID = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("IngredientID");
                }
            }
        }
        private int _IngredientID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public int UnitID {
            get {
                return _UnitID;
            }
            set {
                if ((_UnitID != value)) {
                    ReportPropertyChanging("UnitID");
                    _UnitID = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value);
                    ReportPropertyChanged("UnitID");
                }
            }
        }
        private int _UnitID;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public string Weight {
            get {
                return _Weight;
            }
            set {
                ReportPropertyChanging("Weight");
                _Weight = global::System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true);
                ReportPropertyChanged("Weight");
            }
        }
        private string _Weight;
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Ingredient", "Ingredient")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Ingredient Ingredient {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Ingredient>("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "Ingredient").Value;
            }
            set {
                ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Ingredient>("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "Ingredient").Value = value;
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityReference<Ingredient> IngredientReference {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Ingredient>("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "Ingredient");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedReference<Ingredient>("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "Ingredient", value);
                }
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Unit", "Unit")]
        [global::System.Xml.Serialization.XmlIgnoreAttribute()]
        [global::System.Xml.Serialization.SoapIgnoreAttribute()]
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        public Unit Unit {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter01Model.FK_WeightByUnit_Unit", "Unit").Value;
            }
            set {
                ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter01Model.FK_WeightByUnit_Unit", "Unit").Value = value;
            }
        }
        /// <summary>
        /// No Metadata Documentation available.
        /// </summary>
        [global::System.Runtime.Serialization.DataMemberAttribute()]
        [global::System.ComponentModel.Browsable(false)]
        public global::System.Data.Entity.Core.Objects.DataClasses.EntityReference<Unit> UnitReference {
            get {
                return ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.GetRelatedReference<Unit>("FluentEFChapter01Model.FK_WeightByUnit_Unit", "Unit");
            }
            set {
                if ((value != null)) {
                    ((global::System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships)this).RelationshipManager.InitializeRelatedReference<Unit>("FluentEFChapter01Model.FK_WeightByUnit_Unit", "Unit", value);
                }
            }
        }
    }
    #endregion
}
