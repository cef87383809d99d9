Option Strict On
Option Explicit On

<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmSchemaAttribute()>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("FluentEFChapter10Model", "FK_RecipeIngredient_Recipe", "Recipe", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.SimpleRecipes.Recipe), "RecipeIngredient", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.SimpleRecipes.RecipeIngredient), True)>

''' <summary>
''' There are no comments for FluentEFChapter10Entities in the schema.
''' </summary>
Partial Public Class FluentEFChapter10Entities
    Inherits Global.System.Data.Entity.Core.Objects.ObjectContext
    '''<summary>
    ''' Initializes a new FluentEFChapter10Entities object using the connection string found in the 'FluentEFChapter10Entities' section of the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=FluentEFChapter10Entities", "FluentEFChapter10Entities")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated
    End Sub

    '''<summary>
    ''' Initialize a new FluentEFChapter10Entities object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "FluentEFChapter10Entities")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated
    End Sub

    '''<summary>
    ''' Initialize a new FluentEFChapter10Entities object.
    '''</summary>
    Public Sub New(ByVal connection As Global.System.Data.Entity.Core.EntityClient.EntityConnection)
        MyBase.New(connection, "FluentEFChapter10Entities")
        Me.ContextOptions.LazyLoadingEnabled = true
        OnContextCreated
    End Sub
    Partial Private Sub OnContextCreated()
    End Sub

    '''<summary>
    ''' There are no comments for Recipes in the schema.
    '''</summary>
    Public ReadOnly Property Recipes() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of Recipe)
        Get
            If (Me._Recipes Is Nothing) Then
                Me._Recipes = MyBase.CreateObjectSet(Of Recipe)("Recipes")
            End If
            Return Me._Recipes
        End Get
    End Property
    Private _Recipes As Global.System.Data.Entity.Core.Objects.ObjectSet(Of Recipe)

    '''<summary>
    ''' Deprecated Method for adding a new object to the Recipes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToRecipes(ByVal recipe As Recipe)
        MyBase.AddObject("Recipes", recipe)
    End Sub

    '''<summary>
    ''' There are no comments for RecipeIngredients in the schema.
    '''</summary>
    Public ReadOnly Property RecipeIngredients() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of RecipeIngredient)
        Get
            If (Me._RecipeIngredients Is Nothing) Then
                Me._RecipeIngredients = MyBase.CreateObjectSet(Of RecipeIngredient)("RecipeIngredients")
            End If
            Return Me._RecipeIngredients
        End Get
    End Property
    Private _RecipeIngredients As Global.System.Data.Entity.Core.Objects.ObjectSet(Of RecipeIngredient)

    '''<summary>
    ''' Deprecated Method for adding a new object to the RecipeIngredients EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToRecipeIngredients(ByVal recipeIngredient As RecipeIngredient)
        MyBase.AddObject("RecipeIngredients", recipeIngredient)
    End Sub

End Class
