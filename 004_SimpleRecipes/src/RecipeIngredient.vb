' Defines RecipeIngredient as the Entity Framework entity on the many side of
' FK_RecipeIngredient_Recipe, holding an ingredient key, a RecipeId, preparation text, an optional
' amount and a unit. Scalar setters follow the same order as Recipe's: partial hook,
' ReportPropertyChanging, field write through StructuralObject.SetValidValue,
' ReportPropertyChanged, partial hook. The parent recipe is reached through the inherited
' relationship manager in two ways: Recipe returns or replaces the related entity itself, and
' RecipeReference exposes the EntityReference that holds it. Only IngredientId is marked as the
' entity key.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter10Model", Name:="RecipeIngredient"), Serializable(), DataContractAttribute(IsReference:=True)> _
Partial Public Class RecipeIngredient
    Inherits EntityObject
    #Region "Factory Method"

    '''<summary>
    ''' Create a new RecipeIngredient object.
    '''</summary>
    '''<param name="ingredientId">Initial value of the IngredientId property.</param>
    '''<param name="recipeId">Initial value of the RecipeId property.</param>
    Public Shared Function CreateRecipeIngredient(ingredientId As Integer, recipeId As Integer) As RecipeIngredient
        Dim recipeIngredient As New RecipeIngredient()
        ' Both ids go through their property setters. CreateRecipeIngredient(3, 7) raises change
        ' notices for both, while an ingredientId of 0 is skipped by the key's equality guard and
        ' a recipeId of 0 still runs the full RecipeId setter.
        recipeIngredient.IngredientId = ingredientId
        recipeIngredient.RecipeId = recipeId
        Return recipeIngredient
    End Function
    #End Region
    #Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),DataMemberAttribute()> _
    Public Property IngredientId() As Integer
        Get
            Return Me._IngredientId
        End Get
        Set
            ' The equality guard appears only on this key property, so setting IngredientId to its
            ' current value does nothing.
            If Me._IngredientId <> value Then
                Me.OnIngredientIdChanging(value)
                Me.ReportPropertyChanging("IngredientId")
                Me._IngredientId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IngredientId")
                Me.OnIngredientIdChanged
            End If
        End Set
    End Property
    Private _IngredientId As Integer
    Partial Private Sub OnIngredientIdChanging(value As Integer)
    End Sub
    Partial Private Sub OnIngredientIdChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),DataMemberAttribute()> _
    Public Property RecipeId() As Integer
        Get
            Return Me._RecipeId
        End Get
        Set
            ' RecipeId is non-nullable but not part of the key, so unlike IngredientId it reports
            ' a change on every assignment, same value included.
            Me.OnRecipeIdChanging(value)
            Me.ReportPropertyChanging("RecipeId")
            Me._RecipeId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RecipeId")
            Me.OnRecipeIdChanged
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
    Public Property Preparation() As String
        Get
            Return Me._Preparation
        End Get
        Set
            Me.OnPreparationChanging(value)
            Me.ReportPropertyChanging("Preparation")
            ' True allows Nothing for this nullable column, the same as for Unit below.
            Me._Preparation = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Preparation")
            Me.OnPreparationChanged
        End Set
    End Property
    Private _Preparation As String
    Partial Private Sub OnPreparationChanging(value As String)
    End Sub
    Partial Private Sub OnPreparationChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),DataMemberAttribute()> _
    Public Property Amount() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._Amount
        End Get
        Set
            Me.OnAmountChanging(value)
            Me.ReportPropertyChanging("Amount")
            ' Amount is Nullable(Of Decimal), so Nothing means no amount was given and is kept
            ' apart from an explicit 0.
            Me._Amount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Amount")
            Me.OnAmountChanged
        End Set
    End Property
    Private _Amount As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnAmountChanging(value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnAmountChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),DataMemberAttribute()> _
    Public Property Unit() As String
        Get
            Return Me._Unit
        End Get
        Set
            Me.OnUnitChanging(value)
            Me.ReportPropertyChanging("Unit")
            Me._Unit = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Unit")
            Me.OnUnitChanged
        End Set
    End Property
    Private _Unit As String
    Partial Private Sub OnUnitChanging(value As String)
    End Sub
    Partial Private Sub OnUnitChanged()
    End Sub

    #End Region
    #Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("FluentEFChapter10Model", "FK_RecipeIngredient_Recipe", "Recipe")> _
    Public Property Recipe() As Recipe
        Get
            ' Value is Nothing when no recipe is related or loaded, so callers must check it
            ' before dereferencing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("FluentEFChapter10Model.FK_RecipeIngredient_Recipe", "Recipe").Value
        End Get
        Set
            ' Assigning a Recipe puts this ingredient in that recipe's RecipeIngredients
            ' collection, and assigning Nothing removes the link. The relationship manager keeps
            ' both ends in step.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("FluentEFChapter10Model.FK_RecipeIngredient_Recipe", "Recipe").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(false) hides this property from property grids, but DataMember still includes it
    ''' in data-contract serialization. Load and IsLoaded on the returned reference control fetching
    ''' of the parent.
    ''' </summary>
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property RecipeReference() As EntityReference(Of Recipe)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("FluentEFChapter10Model.FK_RecipeIngredient_Recipe", "Recipe")
        End Get
        Set
            ' As with RecipeIngredients on Recipe, Nothing is ignored here, so the link can only
            ' be cleared through the Recipe property.
            If ((Not (value) Is Nothing) ) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Recipe)("FluentEFChapter10Model.FK_RecipeIngredient_Recipe", "Recipe", value)
            End If
        End Set
    End Property
    #End Region
End Class
