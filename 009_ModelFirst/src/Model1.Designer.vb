Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Assembly: EdmSchemaAttribute()>
<Assembly: EdmRelationshipAttribute("ModelFirstRecipes", "RecipeRecipeIngredient", "Recipe", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.ModelFirst.Recipe), "RecipeIngredient", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.ModelFirst.RecipeIngredient))>
<Assembly: EdmRelationshipAttribute("ModelFirstRecipes", "RecipeRecipeStep", "Recipe", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.ModelFirst.Recipe), "RecipeStep", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.ModelFirst.RecipeStep))>

Public Class ModelFirstRecipesContainer
    Inherits ObjectContext

    '''<summary>
    '''Initializes a new ModelFirstRecipesContainer object using the connection string found in the 'ModelFirstRecipesContainer' section of the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=ModelFirstRecipesContainer", "ModelFirstRecipesContainer")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    '''<summary>
    '''Initialize a new ModelFirstRecipesContainer object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "ModelFirstRecipesContainer")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    '''<summary>
    '''Initialize a new ModelFirstRecipesContainer object.
    '''</summary>
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "ModelFirstRecipesContainer")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    Private _Recipes As ObjectSet(Of Recipe)

    Public ReadOnly Property Recipes() As ObjectSet(Of Recipe)
        Get
            If (Me._Recipes Is Nothing) Then
                Me._Recipes = MyBase.CreateObjectSet(Of Recipe)("Recipes")
            End If
            Return Me._Recipes
        End Get
    End Property

    Private _RecipeIngredients As ObjectSet(Of RecipeIngredient)

    Public ReadOnly Property RecipeIngredients() As ObjectSet(Of RecipeIngredient)
        Get
            If (Me._RecipeIngredients Is Nothing) Then
                Me._RecipeIngredients = MyBase.CreateObjectSet(Of RecipeIngredient)("RecipeIngredients")
            End If
            Return Me._RecipeIngredients
        End Get
    End Property

    Private _RecipeSteps As ObjectSet(Of RecipeStep)

    Public ReadOnly Property RecipeSteps() As ObjectSet(Of RecipeStep)
        Get
            If (Me._RecipeSteps Is Nothing) Then
                Me._RecipeSteps = MyBase.CreateObjectSet(Of RecipeStep)("RecipeSteps")
            End If
            Return Me._RecipeSteps
        End Get
    End Property

    Public Sub AddToRecipes(recipe As Recipe)
        MyBase.AddObject("Recipes", recipe)
    End Sub

    Public Sub AddToRecipeIngredients(recipeIngredient As RecipeIngredient)
        MyBase.AddObject("RecipeIngredients", recipeIngredient)
    End Sub

    Public Sub AddToRecipeSteps(recipeStep As RecipeStep)
        MyBase.AddObject("RecipeSteps", recipeStep)
    End Sub

End Class

<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ModelFirstRecipes", Name:="Recipe")>  _
<DataContract(IsReference:=true)>  _
<Serializable()>  _
Public Class Recipe
    Inherits EntityObject

    '''<summary>
    '''Create a new Recipe object.
    '''</summary>
    '''<param name="recipeId">Initial value of the RecipeId property.</param>
    Public Shared Function CreateRecipe(recipeId As Integer) As Recipe
        Dim recipe As New Recipe()
        recipe.RecipeId = recipeId
        Return recipe
    End Function

    Private _RecipeId As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMember()>  _
    Public Property RecipeId() As Integer
        Get
            Return Me._RecipeId
        End Get
        Set
            If (Me._RecipeId <> value) Then
                Me.ReportPropertyChanging("RecipeId")
                Me._RecipeId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RecipeId")
            End If
        End Set
    End Property

    Private _RecipeName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMember()>  _
    Public Property RecipeName() As String
        Get
            Return Me._RecipeName
        End Get
        Set
            Me.ReportPropertyChanging("RecipeName")
            Me._RecipeName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RecipeName")
        End Set
    End Property

    Private _Headnote As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMember()>  _
    Public Property Headnote() As String
        Get
            Return Me._Headnote
        End Get
        Set
            Me.ReportPropertyChanging("Headnote")
            Me._Headnote = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Headnote")
        End Set
    End Property

    <XmlIgnore(),  _
     SoapIgnore(),  _
     EdmRelationshipNavigationPropertyAttribute("ModelFirstRecipes", "RecipeRecipeIngredient", "RecipeIngredient")>  _
    <DataMember()>  _
    Public Property RecipeIngredients() As EntityCollection(Of RecipeIngredient)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RecipeIngredient)("ModelFirstRecipes.RecipeRecipeIngredient", "RecipeIngredient")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RecipeIngredient)("ModelFirstRecipes.RecipeRecipeIngredient", "RecipeIngredient", value)
            End If
        End Set
    End Property

    <XmlIgnore(),  _
     SoapIgnore(),  _
     EdmRelationshipNavigationPropertyAttribute("ModelFirstRecipes", "RecipeRecipeStep", "RecipeStep")>  _
    <DataMember()>  _
    Public Property RecipeSteps() As EntityCollection(Of RecipeStep)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RecipeStep)("ModelFirstRecipes.RecipeRecipeStep", "RecipeStep")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RecipeStep)("ModelFirstRecipes.RecipeRecipeStep", "RecipeStep", value)
            End If
        End Set
    End Property

End Class

<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ModelFirstRecipes", Name:="RecipeIngredient")>  _
<DataContract(IsReference:=true)>  _
<Serializable()>  _
Public Class RecipeIngredient
    Inherits EntityObject

    '''<summary>
    '''Create a new RecipeIngredient object.
    '''</summary>
    '''<param name="ingredientId">Initial value of the IngredientId property.</param>
    '''<param name="recipeID">Initial value of the RecipeID property.</param>
    Public Shared Function CreateRecipeIngredient(ingredientId As Integer, recipeID As Integer) As RecipeIngredient
        Dim recipeIngredient As New RecipeIngredient()
        recipeIngredient.IngredientId = ingredientId
        recipeIngredient.RecipeID = recipeID
        Return recipeIngredient
    End Function

    Private _IngredientId As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMember()>  _
    Public Property IngredientId() As Integer
        Get
            Return Me._IngredientId
        End Get
        Set
            If (Me._IngredientId <> value) Then
                Me.ReportPropertyChanging("IngredientId")
                Me._IngredientId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IngredientId")
            End If
        End Set
    End Property

    Private _RecipeID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMember()>  _
    Public Property RecipeID() As Integer
        Get
            Return Me._RecipeID
        End Get
        Set
            Me.ReportPropertyChanging("RecipeID")
            Me._RecipeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RecipeID")
        End Set
    End Property

    Private _Preparation As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMember()>  _
    Public Property Preparation() As String
        Get
            Return Me._Preparation
        End Get
        Set
            Me.ReportPropertyChanging("Preparation")
            Me._Preparation = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Preparation")
        End Set
    End Property

    Private _Amount As Global.System.Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMember()>  _
    Public Property Amount() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Amount
        End Get
        Set
            Me.ReportPropertyChanging("Amount")
            Me._Amount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Amount")
        End Set
    End Property

    Private _Unit As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMember()>  _
    Public Property Unit() As String
        Get
            Return Me._Unit
        End Get
        Set
            Me.ReportPropertyChanging("Unit")
            Me._Unit = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Unit")
        End Set
    End Property

    <XmlIgnore(),  _
     SoapIgnore(),  _
     EdmRelationshipNavigationPropertyAttribute("ModelFirstRecipes", "RecipeRecipeIngredient", "Recipe")>  _
    <DataMember()>  _
    Public Property Recipe() As Recipe
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("ModelFirstRecipes.RecipeRecipeIngredient", "Recipe").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("ModelFirstRecipes.RecipeRecipeIngredient", "Recipe").Value = value
        End Set
    End Property

    <Browsable(false),  _
     DataMember()>  _
    Public Property RecipeReference() As EntityReference(Of Recipe)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("ModelFirstRecipes.RecipeRecipeIngredient", "Recipe")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Recipe)("ModelFirstRecipes.RecipeRecipeIngredient", "Recipe", value)
            End If
        End Set
    End Property

End Class

<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="ModelFirstRecipes", Name:="RecipeStep")>  _
<DataContract(IsReference:=true)>  _
<Serializable()>  _
Public Class RecipeStep
    Inherits EntityObject

    '''<summary>
    '''Create a new RecipeStep object.
    '''</summary>
    '''<param name="stepNumber">Initial value of the StepNumber property.</param>
    '''<param name="recipeID">Initial value of the RecipeID property.</param>
    Public Shared Function CreateRecipeStep(stepNumber As Integer, recipeID As Integer) As RecipeStep
        Dim recipeStep As New RecipeStep()
        recipeStep.StepNumber = stepNumber
        recipeStep.RecipeID = recipeID
        Return recipeStep
    End Function

    Private _StepNumber As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMember()>  _
    Public Property StepNumber() As Integer
        Get
            Return Me._StepNumber
        End Get
        Set
            If (Me._StepNumber <> value) Then
                Me.ReportPropertyChanging("StepNumber")
                Me._StepNumber = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("StepNumber")
            End If
        End Set
    End Property

    Private _RecipeID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMember()>  _
    Public Property RecipeID() As Integer
        Get
            Return Me._RecipeID
        End Get
        Set
            If (Me._RecipeID <> value) Then
                Me.ReportPropertyChanging("RecipeID")
                Me._RecipeID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RecipeID")
            End If
        End Set
    End Property

    Private _Text As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMember()>  _
    Public Property Text() As String
        Get
            Return Me._Text
        End Get
        Set
            Me.ReportPropertyChanging("Text")
            Me._Text = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Text")
        End Set
    End Property

    <XmlIgnore(),  _
     SoapIgnore(),  _
     EdmRelationshipNavigationPropertyAttribute("ModelFirstRecipes", "RecipeRecipeStep", "Recipe")>  _
    <DataMember()>  _
    Public Property Recipe() As Recipe
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("ModelFirstRecipes.RecipeRecipeStep", "Recipe").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("ModelFirstRecipes.RecipeRecipeStep", "Recipe").Value = value
        End Set
    End Property

    <Browsable(false),  _
     DataMember()>  _
    Public Property RecipeReference() As EntityReference(Of Recipe)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("ModelFirstRecipes.RecipeRecipeStep", "Recipe")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Recipe)("ModelFirstRecipes.RecipeRecipeStep", "Recipe", value)
            End If
        End Set
    End Property

End Class
