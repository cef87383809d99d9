Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Assembly: EdmSchemaAttribute()>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeCategory", "RecipeCategory", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Global.SayHello.RecipeCategory), "Recipe", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.Recipe))>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeType", "RecipeType", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Global.SayHello.RecipeType), "Recipe", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.Recipe))>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Ingredient", "Ingredient", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.SayHello.Ingredient), "RecipeIngredient", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.RecipeIngredient))>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Recipe", "Recipe", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.SayHello.Recipe), "RecipeIngredient", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.RecipeIngredient))>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit", "Unit", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Global.SayHello.Unit), "RecipeIngredient", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.RecipeIngredient))>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit1", "Unit", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Global.SayHello.Unit), "RecipeIngredient", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.RecipeIngredient))>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "FK_RecipeStep_Recipe", "Recipe", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.SayHello.Recipe), "RecipeStep", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.RecipeStep))>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Ingredient", "Ingredient", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.SayHello.Ingredient), "WeightByUnit", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.WeightByUnit))>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Unit", "Unit", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.SayHello.Unit), "WeightByUnit", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.WeightByUnit))>
<Assembly: EdmRelationshipAttribute("FluentEFChapter01Model", "RecipePan", "Recipe", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.Recipe), "Pan", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SayHello.Pan))>

''' <summary>
''' There are no comments for FluentEFChapter01Entities in the schema.
''' </summary>
Partial Public Class FluentEFChapter01Entities
    Inherits ObjectContext
	''' <summary>
	''' Initializes a new FluentEFChapter01Entities object using the connection string found in the 'FluentEFChapter01Entities' section of the application configuration file.
	''' </summary>
    Public Sub New()
        MyBase.New("name=FluentEFChapter01Entities", "FluentEFChapter01Entities")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated()
    End Sub

	''' <summary>
	''' Initialize a new FluentEFChapter01Entities object.
	''' </summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "FluentEFChapter01Entities")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated()
    End Sub

	''' <summary>
	''' Initialize a new FluentEFChapter01Entities object.
	''' </summary>
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "FluentEFChapter01Entities")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated()
    End Sub

    Partial Private Sub OnContextCreated()
    End Sub

	''' <summary>
	''' There are no comments for Ingredients in the schema.
	''' </summary>
    Public ReadOnly Property Ingredients() As ObjectSet(Of Ingredient)
        Get
            If (Me._Ingredients Is Nothing) Then
                Me._Ingredients = MyBase.CreateObjectSet(Of Ingredient)("Ingredients")
            End If
            Return Me._Ingredients
        End Get
    End Property
    Private _Ingredients As ObjectSet(Of Ingredient)

	''' <summary>
	''' There are no comments for Pans in the schema.
	''' </summary>
    Public ReadOnly Property Pans() As ObjectSet(Of Pan)
        Get
            If (Me._Pans Is Nothing) Then
                Me._Pans = MyBase.CreateObjectSet(Of Pan)("Pans")
            End If
            Return Me._Pans
        End Get
    End Property
    Private _Pans As ObjectSet(Of Pan)

	''' <summary>
	''' There are no comments for Recipes in the schema.
	''' </summary>
    Public ReadOnly Property Recipes() As ObjectSet(Of Recipe)
        Get
            If (Me._Recipes Is Nothing) Then
                Me._Recipes = MyBase.CreateObjectSet(Of Recipe)("Recipes")
            End If
            Return Me._Recipes
        End Get
    End Property
    Private _Recipes As ObjectSet(Of Recipe)

	''' <summary>
	''' There are no comments for RecipeCategories in the schema.
	''' </summary>
    Public ReadOnly Property RecipeCategories() As ObjectSet(Of RecipeCategory)
        Get
            If (Me._RecipeCategories Is Nothing) Then
                Me._RecipeCategories = MyBase.CreateObjectSet(Of RecipeCategory)("RecipeCategories")
            End If
            Return Me._RecipeCategories
        End Get
    End Property
    Private _RecipeCategories As ObjectSet(Of RecipeCategory)

	''' <summary>
	''' There are no comments for RecipeIngredients in the schema.
	''' </summary>
    Public ReadOnly Property RecipeIngredients() As ObjectSet(Of RecipeIngredient)
        Get
            If (Me._RecipeIngredients Is Nothing) Then
                Me._RecipeIngredients = MyBase.CreateObjectSet(Of RecipeIngredient)("RecipeIngredients")
            End If
            Return Me._RecipeIngredients
        End Get
    End Property
    Private _RecipeIngredients As ObjectSet(Of RecipeIngredient)

	''' <summary>
	''' There are no comments for RecipeSteps in the schema.
	''' </summary>
    Public ReadOnly Property RecipeSteps() As ObjectSet(Of RecipeStep)
        Get
            If (Me._RecipeSteps Is Nothing) Then
                Me._RecipeSteps = MyBase.CreateObjectSet(Of RecipeStep)("RecipeSteps")
            End If
            Return Me._RecipeSteps
        End Get
    End Property
    Private _RecipeSteps As ObjectSet(Of RecipeStep)

	''' <summary>
	''' There are no comments for RecipeTypes in the schema.
	''' </summary>
    Public ReadOnly Property RecipeTypes() As ObjectSet(Of RecipeType)
        Get
            If (Me._RecipeTypes Is Nothing) Then
                Me._RecipeTypes = MyBase.CreateObjectSet(Of RecipeType)("RecipeTypes")
            End If
            Return Me._RecipeTypes
        End Get
    End Property
    Private _RecipeTypes As ObjectSet(Of RecipeType)

	''' <summary>
	''' There are no comments for Units in the schema.
	''' </summary>
    Public ReadOnly Property Units() As ObjectSet(Of Unit)
        Get
            If (Me._Units Is Nothing) Then
                Me._Units = MyBase.CreateObjectSet(Of Unit)("Units")
            End If
            Return Me._Units
        End Get
    End Property
    Private _Units As ObjectSet(Of Unit)

	''' <summary>
	''' There are no comments for WeightByUnits in the schema.
	''' </summary>
    Public ReadOnly Property WeightByUnits() As ObjectSet(Of WeightByUnit)
        Get
            If (Me._WeightByUnits Is Nothing) Then
                Me._WeightByUnits = MyBase.CreateObjectSet(Of WeightByUnit)("WeightByUnits")
            End If
            Return Me._WeightByUnits
        End Get
    End Property
    Private _WeightByUnits As ObjectSet(Of WeightByUnit)

#Region "AddTo Methods"

	''' <summary>
	''' Deprecated Method for adding a new object to the Ingredients EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
	''' </summary>
    Public Sub AddToIngredients(ByVal ingredient As Ingredient)
        MyBase.AddObject("Ingredients", ingredient)
    End Sub

	''' <summary>
	''' Deprecated Method for adding a new object to the Pans EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
	''' </summary>
    Public Sub AddToPans(ByVal pan As Pan)
        MyBase.AddObject("Pans", pan)
    End Sub

	''' <summary>
	''' Deprecated Method for adding a new object to the Recipes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
	''' </summary>
    Public Sub AddToRecipes(ByVal recipe As Recipe)
        MyBase.AddObject("Recipes", recipe)
    End Sub

	''' <summary>
	''' Deprecated Method for adding a new object to the RecipeCategories EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
	''' </summary>
    Public Sub AddToRecipeCategories(ByVal recipeCategory As RecipeCategory)
        MyBase.AddObject("RecipeCategories", recipeCategory)
    End Sub

	''' <summary>
	''' Deprecated Method for adding a new object to the RecipeIngredients EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
	''' </summary>
    Public Sub AddToRecipeIngredients(ByVal recipeIngredient As RecipeIngredient)
        MyBase.AddObject("RecipeIngredients", recipeIngredient)
    End Sub

	''' <summary>
	''' Deprecated Method for adding a new object to the RecipeSteps EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
	''' </summary>
    Public Sub AddToRecipeSteps(ByVal recipeStep As RecipeStep)
        MyBase.AddObject("RecipeSteps", recipeStep)
    End Sub

	''' <summary>
	''' Deprecated Method for adding a new object to the RecipeTypes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
	''' </summary>
    Public Sub AddToRecipeTypes(ByVal recipeType As RecipeType)
        MyBase.AddObject("RecipeTypes", recipeType)
    End Sub

	''' <summary>
	''' Deprecated Method for adding a new object to the Units EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
	''' </summary>
    Public Sub AddToUnits(ByVal unit As Unit)
        MyBase.AddObject("Units", unit)
    End Sub

	''' <summary>
	''' Deprecated Method for adding a new object to the WeightByUnits EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
	''' </summary>
    Public Sub AddToWeightByUnits(ByVal weightByUnit As WeightByUnit)
        MyBase.AddObject("WeightByUnits", weightByUnit)
    End Sub

#End Region

End Class

''' <summary>
''' There are no comments for Ingredient in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter01Model", Name:="Ingredient"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class Ingredient
    Inherits EntityObject
    ''' <summary>
    ''' Create a new Ingredient object.
    ''' </summary>
    ''' <param name="ingredientID">Initial value of IngredientID.</param>
    Public Shared Function CreateIngredient(ByVal ingredientID As Integer) As Ingredient
        Dim ingredient As New Ingredient
        ingredient.IngredientID = ingredientID
        Return ingredient
    End Function
    ''' <summary>
    ''' There are no comments for Property IngredientID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IngredientID() As Integer
        Get
            Return Me._IngredientID
        End Get
        Set(ByVal value As Integer)
            If (Me._IngredientID <> value) Then
                Me.ReportPropertyChanging("IngredientID")
                Me._IngredientID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IngredientID")
            End If
        End Set
    End Property
    Private _IngredientID As Integer
    ''' <summary>
    ''' There are no comments for Property Name in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    ''' <summary>
    ''' There are no comments for Property Description in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    #Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for RecipeIngredients in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Ingredient", "RecipeIngredient")>  _
    Public Property RecipeIngredients() As EntityCollection(Of RecipeIngredient)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RecipeIngredient)("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "RecipeIngredient")
        End Get
        Set(ByVal value As EntityCollection(Of RecipeIngredient))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RecipeIngredient)("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "RecipeIngredient", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for WeightByUnits in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Ingredient", "WeightByUnit")>  _
    Public Property WeightByUnits() As EntityCollection(Of WeightByUnit)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of WeightByUnit)("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "WeightByUnit")
        End Get
        Set(ByVal value As EntityCollection(Of WeightByUnit))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of WeightByUnit)("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "WeightByUnit", value)
            End If
        End Set
    End Property

    #End Region
End Class

''' <summary>
''' There are no comments for Pan in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter01Model", Name:="Pan"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class Pan
    Inherits EntityObject
    ''' <summary>
    ''' Create a new Pan object.
    ''' </summary>
    ''' <param name="panID">Initial value of PanID.</param>
    Public Shared Function CreatePan(ByVal panID As Integer) As Pan
        Dim pan As New Pan
        pan.PanID = panID
        Return pan
    End Function
    ''' <summary>
    ''' There are no comments for Property PanID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PanID() As Integer
        Get
            Return Me._PanID
        End Get
        Set(ByVal value As Integer)
            If (Me._PanID <> value) Then
                Me.ReportPropertyChanging("PanID")
                Me._PanID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("PanID")
            End If
        End Set
    End Property
    Private _PanID As Integer
    ''' <summary>
    ''' There are no comments for Property Description in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String
    ''' <summary>
    ''' There are no comments for Property Volume in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Volume() As String
        Get
            Return Me._Volume
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Volume")
            Me._Volume = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Volume")
        End Set
    End Property
    Private _Volume As String

    #Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for Recipes in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "RecipePan", "Recipe")>  _
    Public Property Recipes() As EntityCollection(Of Recipe)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Recipe)("FluentEFChapter01Model.RecipePan", "Recipe")
        End Get
        Set(ByVal value As EntityCollection(Of Recipe))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Recipe)("FluentEFChapter01Model.RecipePan", "Recipe", value)
            End If
        End Set
    End Property

    #End Region
End Class

''' <summary>
''' There are no comments for Recipe in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter01Model", Name:="Recipe"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class Recipe
    Inherits EntityObject
    ''' <summary>
    ''' Create a new Recipe object.
    ''' </summary>
    ''' <param name="recipeID">Initial value of RecipeID.</param>
    Public Shared Function CreateRecipe(ByVal recipeID As Integer) As Recipe
        Dim recipe As New Recipe
        recipe.RecipeID = recipeID
        Return recipe
    End Function
    ''' <summary>
    ''' There are no comments for Property RecipeID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RecipeID() As Integer
        Get
            Return Me._RecipeID
        End Get
        Set(ByVal value As Integer)
            If (Me._RecipeID <> value) Then
                Me.ReportPropertyChanging("RecipeID")
                Me._RecipeID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RecipeID")
            End If
        End Set
    End Property
    Private _RecipeID As Integer
    ''' <summary>
    ''' There are no comments for Property Title in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Title() As String
        Get
            Return Me._Title
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Title")
            Me._Title = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Title")
        End Set
    End Property
    Private _Title As String
    ''' <summary>
    ''' There are no comments for Property Source in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Source() As String
        Get
            Return Me._Source
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Source")
            Me._Source = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Source")
        End Set
    End Property
    Private _Source As String
    ''' <summary>
    ''' There are no comments for Property Headnote in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Headnote() As String
        Get
            Return Me._Headnote
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Headnote")
            Me._Headnote = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Headnote")
        End Set
    End Property
    Private _Headnote As String
    ''' <summary>
    ''' There are no comments for Property TypeID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TypeID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._TypeID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("TypeID")
            Me._TypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TypeID")
        End Set
    End Property
    Private _TypeID As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' There are no comments for Property CategoryID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CategoryID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._CategoryID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("CategoryID")
            Me._CategoryID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CategoryID")
        End Set
    End Property
    Private _CategoryID As Global.System.Nullable(Of Integer)

    #Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for RecipeCategory in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeCategory", "RecipeCategory")>  _
    Public Property RecipeCategory() As RecipeCategory
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RecipeCategory)("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "RecipeCategory").Value
        End Get
        Set(ByVal value As RecipeCategory)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RecipeCategory)("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "RecipeCategory").Value = value
        End Set
    End Property
    ''' <summary>
    ''' There are no comments for RecipeCategory in the schema.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RecipeCategoryReference() As EntityReference(Of RecipeCategory)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RecipeCategory)("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "RecipeCategory")
        End Get
        Set(ByVal value As EntityReference(Of RecipeCategory))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RecipeCategory)("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "RecipeCategory", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for RecipeType in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeType", "RecipeType")>  _
    Public Property RecipeType() As RecipeType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RecipeType)("FluentEFChapter01Model.FK_Recipe_RecipeType", "RecipeType").Value
        End Get
        Set(ByVal value As RecipeType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RecipeType)("FluentEFChapter01Model.FK_Recipe_RecipeType", "RecipeType").Value = value
        End Set
    End Property
    ''' <summary>
    ''' There are no comments for RecipeType in the schema.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RecipeTypeReference() As EntityReference(Of RecipeType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RecipeType)("FluentEFChapter01Model.FK_Recipe_RecipeType", "RecipeType")
        End Get
        Set(ByVal value As EntityReference(Of RecipeType))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RecipeType)("FluentEFChapter01Model.FK_Recipe_RecipeType", "RecipeType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for RecipeIngredients in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Recipe", "RecipeIngredient")>  _
    Public Property RecipeIngredients() As EntityCollection(Of RecipeIngredient)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RecipeIngredient)("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "RecipeIngredient")
        End Get
        Set(ByVal value As EntityCollection(Of RecipeIngredient))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RecipeIngredient)("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "RecipeIngredient", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for RecipeSteps in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeStep_Recipe", "RecipeStep")>  _
    Public Property RecipeSteps() As EntityCollection(Of RecipeStep)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RecipeStep)("FluentEFChapter01Model.FK_RecipeStep_Recipe", "RecipeStep")
        End Get
        Set(ByVal value As EntityCollection(Of RecipeStep))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RecipeStep)("FluentEFChapter01Model.FK_RecipeStep_Recipe", "RecipeStep", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' There are no comments for Pans in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "RecipePan", "Pan")>  _
    Public Property Pans() As EntityCollection(Of Pan)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Pan)("FluentEFChapter01Model.RecipePan", "Pan")
        End Get
        Set(ByVal value As EntityCollection(Of Pan))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Pan)("FluentEFChapter01Model.RecipePan", "Pan", value)
            End If
        End Set
    End Property

    #End Region
End Class

''' <summary>
''' There are no comments for RecipeCategory in the schema.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter01Model", Name:="RecipeCategory"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class RecipeCategory
    Inherits EntityObject
    ''' <summary>
    ''' Create a new RecipeCategory object.
    ''' </summary>
    ''' <param name="categoryID">Initial value of CategoryID.</param>
    Public Shared Function CreateRecipeCategory(ByVal categoryID As Integer) As RecipeCategory
        Dim recipeCategory As New RecipeCategory
        recipeCategory.CategoryID = categoryID
        Return recipeCategory
    End Function
    ''' <summary>
    ''' There are no comments for Property CategoryID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CategoryID() As Integer
        Get
            Return Me._CategoryID
        End Get
        Set(ByVal value As Integer)
            If (Me._CategoryID <> value) Then
                Me.ReportPropertyChanging("CategoryID")
                Me._CategoryID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("CategoryID")
            End If
        End Set
    End Property
    Private _CategoryID As Integer
    ''' <summary>
    ''' There are no comments for Property Description in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    #Region "Navigation Properties"

    ''' <summary>
    ''' There are no comments for Recipes in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeCategory", "Recipe")>  _
    Public Property Recipes() As EntityCollection(Of Recipe)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Recipe)("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "Recipe")
        End Get
        Set(ByVal value As EntityCollection(Of Recipe))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Recipe)("FluentEFChapter01Model.FK_Recipe_RecipeCategory", "Recipe", value)
            End If
        End Set
    End Property

    #End Region
End Class
