' Defines Recipe as an Entity Framework EntityObject that keeps its scalar values in private
' fields and holds its link to RecipeIngredient rows in the inherited relationship manager. Each
' property setter wraps the field write in a fixed order: partial hook, ReportPropertyChanging,
' write, ReportPropertyChanged, partial hook. That order lets the change tracker see the old and
' new values around each write. CreateRecipe builds an instance through the same setter.
' RecipeIngredients exposes the many side of FK_RecipeIngredient_Recipe, which
' RecipeIngredient.Recipe views from the other end.
Option Strict On
Option Explicit On

Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter10Model", Name:="Recipe"), Serializable(), DataContractAttribute(IsReference:=True)> _
Partial Public Class Recipe
    Inherits EntityObject
    #Region "Factory Method"

    '''<summary>
    ''' Create a new Recipe object.
    '''</summary>
    '''<param name="recipeId">Initial value of the RecipeId property.</param>
    Public Shared Function CreateRecipe(recipeId As Integer) As Recipe
        ' The id is assigned through the property, not the field, so a nonzero id goes through
        ' change notification. CreateRecipe(0) matches the field's default of 0, so the guarded
        ' setter does nothing.
        Dim recipe As New Recipe()
        recipe.RecipeId = recipeId
        Return recipe
    End Function
    #End Region
    #Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),DataMemberAttribute()> _
    Public Property RecipeId() As Integer
        Get
            Return Me._RecipeId
        End Get
        Set
            ' Only this key setter skips equal values, so assigning the current id raises no hooks
            ' or notices. The string setters below report a change even when the value is
            ' unchanged.
            If Me._RecipeId <> value Then
                Me.OnRecipeIdChanging(value)
                Me.ReportPropertyChanging("RecipeId")
                Me._RecipeId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RecipeId")
                Me.OnRecipeIdChanged
            End If
        End Set
    End Property
    Private _RecipeId As Integer
    Partial Private Sub OnRecipeIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnRecipeIdChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),DataMemberAttribute()> _
    Public Property RecipeName() As String
        Get
            Return Me._RecipeName
        End Get
        Set
            Me.OnRecipeNameChanging(value)
            Me.ReportPropertyChanging("RecipeName")
            ' Passing True matches IsNullable:=True on the attribute, so Nothing is accepted and
            ' stored as the name.
            Me._RecipeName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RecipeName")
            Me.OnRecipeNameChanged
        End Set
    End Property
    Private _RecipeName As String
    Partial Private Sub OnRecipeNameChanging(value As String)
    End Sub
    Partial Private Sub OnRecipeNameChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),DataMemberAttribute()> _
    Public Property Headnote() As String
        Get
            Return Me._Headnote
        End Get
        Set
            Me.OnHeadnoteChanging(value)
            Me.ReportPropertyChanging("Headnote")
            Me._Headnote = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Headnote")
            Me.OnHeadnoteChanged
        End Set
    End Property
    Private _Headnote As String
    Partial Private Sub OnHeadnoteChanging(value As String)
    End Sub
    Partial Private Sub OnHeadnoteChanged()
    End Sub

    #End Region
    #Region "Navigation Properties"
    <SoapIgnore(), XmlIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("FluentEFChapter10Model", "FK_RecipeIngredient_Recipe", "RecipeIngredient")> _
    Public Property RecipeIngredients() As EntityCollection(Of RecipeIngredient)
        Get
            ' The relationship and role names must match the EdmRelationshipNavigationProperty
            ' attribute above. Adding to or removing from the returned collection changes which
            ' RecipeIngredient rows are linked to this recipe.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RecipeIngredient)("FluentEFChapter10Model.FK_RecipeIngredient_Recipe", "RecipeIngredient")
        End Get
        Set(value As EntityCollection(Of RecipeIngredient))
            ' Assigning Nothing is ignored and the current collection stays in place; only a
            ' non-null collection reaches InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RecipeIngredient)("FluentEFChapter10Model.FK_RecipeIngredient_Recipe", "RecipeIngredient", value)
            End If
        End Set
    End Property
    #End Region
End Class
