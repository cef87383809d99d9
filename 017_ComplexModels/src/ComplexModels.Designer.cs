[assembly: global::System.Data.Entity.Core.Objects.DataClasses.EdmSchemaAttribute()]

namespace ComplexModels {
    using System;
    using System.Data.Entity.Core.EntityClient;
    using System.Data.Entity.Core.Objects;
    using System.Data.Entity.Core.Objects.DataClasses;
    using System.Runtime.Serialization;
    
    
    public partial class TPHEntities : ObjectContext {
        public TPHEntities() : 
                base("name=TPHEntities", "TPHEntities") {
            this.ContextOptions.LazyLoadingEnabled = true;
        }
        
        public TPHEntities(string connectionString) : 
                base(connectionString, "TPHEntities") {
            this.ContextOptions.LazyLoadingEnabled = true;
        }
        
        public TPHEntities(EntityConnection connection) : 
                base(connection, "TPHEntities") {
            this.ContextOptions.LazyLoadingEnabled = true;
        }
        
        private ObjectSet<TPHRecipe> _TPHRecipes;
        
        public ObjectSet<TPHRecipe> TPHRecipes {
            get {
                if ((_TPHRecipes == null)) {
                    _TPHRecipes = base.CreateObjectSet<TPHRecipe>("TPHRecipes");
                }
                return _TPHRecipes;
            }
        }        
        public void AddToTPHRecipes(TPHRecipe tPHRecipe) {
            base.AddObject("TPHRecipes", tPHRecipe);
        }
    }
    
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter04Model4", Name="TPHRecipe")]
    [KnownTypeAttribute(typeof(ComplexModels.BakedGood))]
    public partial class TPHRecipe : EntityObject {
        public static TPHRecipe CreateTPHRecipe(int recipeId) {
            TPHRecipe tPHRecipe = new TPHRecipe();
            tPHRecipe.RecipeId = recipeId;
            return tPHRecipe;
        }
        
        private int _RecipeId;
        
        [DataMemberAttribute()]
        [EdmScalarPropertyAttribute(EntityKeyProperty=true, IsNullable=false)]
        public int RecipeId {
            get {
                return _RecipeId;
            }
            set {
                if ((_RecipeId != value)) {
                    this.ReportPropertyChanging("RecipeId");
                    _RecipeId = StructuralObject.SetValidValue(value);
                    this.ReportPropertyChanged("RecipeId");
                }
            }
        }
        
        private string _RecipeName;
        
        [DataMemberAttribute()]
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public string RecipeName {
            get {
                return _RecipeName;
            }
            set {
                this.ReportPropertyChanging("RecipeName");
                _RecipeName = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("RecipeName");
            }
        }
        
        private string _Headnote;
        
        [DataMemberAttribute()]
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public string Headnote {
            get {
                return _Headnote;
            }
            set {
                this.ReportPropertyChanging("Headnote");
                _Headnote = StructuralObject.SetValidValue(value, true);
                this.ReportPropertyChanged("Headnote");
            }
        }
    }
    
    [Serializable()]
    [DataContractAttribute(IsReference=true)]
    [EdmEntityTypeAttribute(NamespaceName="FluentEFChapter04Model4", Name="BakedGood")]
    public partial class BakedGood : TPHRecipe {
        public static BakedGood CreateBakedGood(int recipeId) {
            BakedGood bakedGood = new BakedGood();
            bakedGood.RecipeId = recipeId;
            return bakedGood;
        }
        
        private Nullable<decimal> _TotalPercentage;
        
        [DataMemberAttribute()]
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public Nullable<decimal> TotalPercentage {
            get {
                return _TotalPercentage;
            }
            set {
                this.ReportPropertyChanging("TotalPercentage");
                _TotalPercentage = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("TotalPercentage");
            }
        }
        
        private Nullable<decimal> _TotalFat;
        
        [DataMemberAttribute()]
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public Nullable<decimal> TotalFat {
            get {
                return _TotalFat;
            }
            set {
                this.ReportPropertyChanging("TotalFat");
                _TotalFat = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("TotalFat");
            }
        }
        
        private Nullable<decimal> _TotalLiquid;
        
        [DataMemberAttribute()]
        [EdmScalarPropertyAttribute(EntityKeyProperty=false, IsNullable=true)]
        public Nullable<decimal> TotalLiquid {
            get {
                return _TotalLiquid;
            }
            set {
                this.ReportPropertyChanging("TotalLiquid");
                _TotalLiquid = StructuralObject.SetValidValue(value);
                this.ReportPropertyChanged("TotalLiquid");
            }
        }
    }
}
