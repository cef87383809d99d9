Option Strict Off
Option Explicit On

'''<summary>
''' There are no comments for FluentEFChapter01Model.RecipeIngredient in the schema.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter01Model", Name:="RecipeIngredient")>  _
Public Class RecipeIngredient
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new RecipeIngredient object.
    '''</summary>
    '''<param name="recipeID">Initial value of the RecipeID property.</param>
    '''<param name="ingredientID">Initial value of the IngredientID property.</param>
    Public Shared Function CreateRecipeIngredient(ByVal recipeID As Integer, ByVal ingredientID As Integer) As RecipeIngredient
        Dim newRecipeIngredient As New RecipeIngredient()
        newRecipeIngredient.RecipeID = recipeID
        newRecipeIngredient.IngredientID = ingredientID
        Return newRecipeIngredient
    End Function
    '''<summary>
    ''' There are no comments for Property RecipeID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RecipeID() As Integer
        Get
            Return Me._RecipeID
        End Get
        Set
            If (Me._RecipeID <> value) Then
                Me.ReportPropertyChanging("RecipeID")
                Me._RecipeID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RecipeID")
            End If
        End Set
    End Property
    Private _RecipeID As Integer
    '''<summary>
    ''' There are no comments for Property IngredientID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IngredientID() As Integer
        Get
            Return Me._IngredientID
        End Get
        Set
            If (Me._IngredientID <> value) Then
                Me.ReportPropertyChanging("IngredientID")
                Me._IngredientID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IngredientID")
            End If
        End Set
    End Property
    Private _IngredientID As Integer
    '''<summary>
    ''' There are no comments for Property MinimumAmount in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MinimumAmount() As String
        Get
            Return Me._MinimumAmount
        End Get
        Set
            Me.ReportPropertyChanging("MinimumAmount")
            Me._MinimumAmount = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MinimumAmount")
        End Set
    End Property
    Private _MinimumAmount As String
    '''<summary>
    ''' There are no comments for Property MinimumUnitID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MinimumUnitID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._MinimumUnitID
        End Get
        Set
            Me.ReportPropertyChanging("MinimumUnitID")
            Me._MinimumUnitID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MinimumUnitID")
        End Set
    End Property
    Private _MinimumUnitID As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' There are no comments for Property MaximumAmount in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MaximumAmount() As String
        Get
            Return Me._MaximumAmount
        End Get
        Set
            Me.ReportPropertyChanging("MaximumAmount")
            Me._MaximumAmount = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MaximumAmount")
        End Set
    End Property
    Private _MaximumAmount As String
    '''<summary>
    ''' There are no comments for Property MaximumUnitId in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MaximumUnitId() As Global.System.Nullable(Of Integer)
        Get
            Return Me._MaximumUnitId
        End Get
        Set
            Me.ReportPropertyChanging("MaximumUnitId")
            Me._MaximumUnitId = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MaximumUnitId")
        End Set
    End Property
    Private _MaximumUnitId As Global.System.Nullable(Of Integer)
    '''<summary>
    ''' There are no comments for Property BakersPercentage in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BakersPercentage() As String
        Get
            Return Me._BakersPercentage
        End Get
        Set
            Me.ReportPropertyChanging("BakersPercentage")
            Me._BakersPercentage = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BakersPercentage")
        End Set
    End Property
    Private _BakersPercentage As String
    '''<summary>
    ''' There are no comments for Property Preparation in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Preparation() As String
        Get
            Return Me._Preparation
        End Get
        Set
            Me.ReportPropertyChanging("Preparation")
            Me._Preparation = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Preparation")
        End Set
    End Property
    Private _Preparation As String
    '''<summary>
    ''' There are no comments for Ingredient in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Ingredient", "Ingredient")>  _
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Ingredient() As Ingredient
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ingredient)("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "Ingredient").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ingredient)("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "Ingredient").Value = value
        End Set
    End Property
    '''<summary>
    ''' There are no comments for Ingredient in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property IngredientReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Ingredient)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ingredient)("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "Ingredient")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Ingredient)("FluentEFChapter01Model.FK_RecipeIngredient_Ingredient", "Ingredient", value)
            End If
        End Set
    End Property
    '''<summary>
    ''' There are no comments for Recipe in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Recipe", "Recipe")>  _
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Recipe() As Recipe
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "Recipe").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "Recipe").Value = value
        End Set
    End Property
    '''<summary>
    ''' There are no comments for Recipe in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property RecipeReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Recipe)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "Recipe")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Recipe)("FluentEFChapter01Model.FK_RecipeIngredient_Recipe", "Recipe", value)
            End If
        End Set
    End Property
    '''<summary>
    ''' There are no comments for MaximumUnit in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit", "Unit")>  _
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MaximumUnit() As Unit
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Unit)("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "Unit").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Unit)("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "Unit").Value = value
        End Set
    End Property
    '''<summary>
    ''' There are no comments for Unit in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property MaximumUnitReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Unit)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Unit)("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "Unit")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Unit)("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "Unit", value)
            End If
        End Set
    End Property
    '''<summary>
    ''' There are no comments for MinimumUnit in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit1", "Unit")>  _
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MinimumUnit() As Unit
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Unit)("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "Unit").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Unit)("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "Unit").Value = value
        End Set
    End Property
    '''<summary>
    ''' There are no comments for Unit1 in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property MinimumUnitReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Unit)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Unit)("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "Unit")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Unit)("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "Unit", value)
            End If
        End Set
    End Property

End Class
'''<summary>
''' There are no comments for FluentEFChapter01Model.RecipeStep in the schema.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter01Model", Name:="RecipeStep")>  _
Public Class RecipeStep
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new RecipeStep object.
    '''</summary>
    '''<param name="recipeID">Initial value of the RecipeID property.</param>
    '''<param name="stepNumber">Initial value of the StepNumber property.</param>
    Public Shared Function CreateRecipeStep(ByVal recipeID As Integer, ByVal stepNumber As Integer) As RecipeStep
        Dim newRecipeStep As New RecipeStep()
        newRecipeStep.RecipeID = recipeID
        newRecipeStep.StepNumber = stepNumber
        Return newRecipeStep
    End Function
    '''<summary>
    ''' There are no comments for Property RecipeID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RecipeID() As Integer
        Get
            Return Me._RecipeID
        End Get
        Set
            If (Me._RecipeID <> value) Then
                Me.ReportPropertyChanging("RecipeID")
                Me._RecipeID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RecipeID")
            End If
        End Set
    End Property
    Private _RecipeID As Integer
    '''<summary>
    ''' There are no comments for Property StepNumber in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property StepNumber() As Integer
        Get
            Return Me._StepNumber
        End Get
        Set
            If (Me._StepNumber <> value) Then
                Me.ReportPropertyChanging("StepNumber")
                Me._StepNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("StepNumber")
            End If
        End Set
    End Property
    Private _StepNumber As Integer
    '''<summary>
    ''' There are no comments for Property Text in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Text() As String
        Get
            Return Me._Text
        End Get
        Set
            Me.ReportPropertyChanging("Text")
            Me._Text = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Text")
        End Set
    End Property
    Private _Text As String
    '''<summary>
    ''' There are no comments for Recipe in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeStep_Recipe", "Recipe"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute()>  _
    Public Property Recipe() As Recipe
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("FluentEFChapter01Model.FK_RecipeStep_Recipe", "Recipe").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("FluentEFChapter01Model.FK_RecipeStep_Recipe", "Recipe").Value = value
        End Set
    End Property
    '''<summary>
    ''' There are no comments for Recipe in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property RecipeReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Recipe)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Recipe)("FluentEFChapter01Model.FK_RecipeStep_Recipe", "Recipe")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Recipe)("FluentEFChapter01Model.FK_RecipeStep_Recipe", "Recipe", value)
            End If
        End Set
    End Property

End Class
'''<summary>
''' There are no comments for FluentEFChapter01Model.RecipeType in the schema.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter01Model", Name:="RecipeType")>  _
Public Class RecipeType
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new RecipeType object.
    '''</summary>
    '''<param name="typeID">Initial value of the TypeID property.</param>
    Public Shared Function CreateRecipeType(ByVal typeID As Integer) As RecipeType
        Dim newRecipeType As New RecipeType()
        newRecipeType.TypeID = typeID
        Return newRecipeType
    End Function
    '''<summary>
    ''' There are no comments for Property TypeID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TypeID() As Integer
        Get
            Return Me._TypeID
        End Get
        Set
            If (Me._TypeID <> value) Then
                Me.ReportPropertyChanging("TypeID")
                Me._TypeID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("TypeID")
            End If
        End Set
    End Property
    Private _TypeID As Integer
    '''<summary>
    ''' There are no comments for Property Description in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            Me._Description = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String
    '''<summary>
    ''' There are no comments for Recipes in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_Recipe_RecipeType", "Recipe"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Recipes() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Recipe)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Recipe)("FluentEFChapter01Model.FK_Recipe_RecipeType", "Recipe")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Recipe)("FluentEFChapter01Model.FK_Recipe_RecipeType", "Recipe", value)
            End If
        End Set
    End Property

End Class
'''<summary>
''' There are no comments for FluentEFChapter01Model.Unit in the schema.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter01Model", Name:="Unit")>  _
Public Class Unit
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new Unit object.
    '''</summary>
    '''<param name="unitID">Initial value of the UnitID property.</param>
    Public Shared Function CreateUnit(ByVal unitID As Integer) As Unit
        Dim newUnit As New Unit()
        newUnit.UnitID = unitID
        Return newUnit
    End Function
    '''<summary>
    ''' There are no comments for Property UnitID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UnitID() As Integer
        Get
            Return Me._UnitID
        End Get
        Set
            If (Me._UnitID <> value) Then
                Me.ReportPropertyChanging("UnitID")
                Me._UnitID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("UnitID")
            End If
        End Set
    End Property
    Private _UnitID As Integer
    '''<summary>
    ''' There are no comments for Property Name in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    '''<summary>
    ''' There are no comments for Property Description in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            Me._Description = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String
    '''<summary>
    ''' There are no comments for RecipeIngredients in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit", "RecipeIngredient"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RecipeIngredients() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of RecipeIngredient)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RecipeIngredient)("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "RecipeIngredient")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RecipeIngredient)("FluentEFChapter01Model.FK_RecipeIngredient_Unit", "RecipeIngredient", value)
            End If
        End Set
    End Property
    '''<summary>
    ''' There are no comments for RecipeIngredients1 in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_RecipeIngredient_Unit1", "RecipeIngredient"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RecipeIngredients1() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of RecipeIngredient)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RecipeIngredient)("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "RecipeIngredient")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RecipeIngredient)("FluentEFChapter01Model.FK_RecipeIngredient_Unit1", "RecipeIngredient", value)
            End If
        End Set
    End Property
    '''<summary>
    ''' There are no comments for WeightByUnits in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Unit", "WeightByUnit"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property WeightByUnits() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of WeightByUnit)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of WeightByUnit)("FluentEFChapter01Model.FK_WeightByUnit_Unit", "WeightByUnit")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of WeightByUnit)("FluentEFChapter01Model.FK_WeightByUnit_Unit", "WeightByUnit", value)
            End If
        End Set
    End Property

End Class
'''<summary>
''' There are no comments for FluentEFChapter01Model.WeightByUnit in the schema.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="FluentEFChapter01Model", Name:="WeightByUnit")>  _
Public Class WeightByUnit
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new WeightByUnit object.
    '''</summary>
    '''<param name="ingredientID">Initial value of the IngredientID property.</param>
    '''<param name="unitID">Initial value of the UnitID property.</param>
    Public Shared Function CreateWeightByUnit(ByVal ingredientID As Integer, ByVal unitID As Integer) As WeightByUnit
        Dim newWeightByUnit As New WeightByUnit()
        newWeightByUnit.IngredientID = ingredientID
        newWeightByUnit.UnitID = unitID
        Return newWeightByUnit
    End Function
    '''<summary>
    ''' There are no comments for Property IngredientID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IngredientID() As Integer
        Get
            Return Me._IngredientID
        End Get
        Set
            If (Me._IngredientID <> value) Then
                Me.ReportPropertyChanging("IngredientID")
                Me._IngredientID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IngredientID")
            End If
        End Set
    End Property
    Private _IngredientID As Integer
    '''<summary>
    ''' There are no comments for Property UnitID in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property UnitID() As Integer
        Get
            Return Me._UnitID
        End Get
        Set
            If (Me._UnitID <> value) Then
                Me.ReportPropertyChanging("UnitID")
                Me._UnitID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("UnitID")
            End If
        End Set
    End Property
    Private _UnitID As Integer
    '''<summary>
    ''' There are no comments for Property Weight in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Weight() As String
        Get
            Return Me._Weight
        End Get
        Set
            Me.ReportPropertyChanging("Weight")
            Me._Weight = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Weight")
        End Set
    End Property
    Private _Weight As String
    '''<summary>
    ''' There are no comments for Ingredient in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Ingredient", "Ingredient"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Ingredient() As Ingredient
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ingredient)("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "Ingredient").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ingredient)("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "Ingredient").Value = value
        End Set
    End Property
    '''<summary>
    ''' There are no comments for Ingredient in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property IngredientReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Ingredient)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ingredient)("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "Ingredient")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Ingredient)("FluentEFChapter01Model.FK_WeightByUnit_Ingredient", "Ingredient", value)
            End If
        End Set
    End Property
    '''<summary>
    ''' There are no comments for Unit in the schema.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("FluentEFChapter01Model", "FK_WeightByUnit_Unit", "Unit"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Unit() As Unit
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Unit)("FluentEFChapter01Model.FK_WeightByUnit_Unit", "Unit").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Unit)("FluentEFChapter01Model.FK_WeightByUnit_Unit", "Unit").Value = value
        End Set
    End Property
    '''<summary>
    ''' There are no comments for Unit in the schema.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property UnitReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Unit)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Unit)("FluentEFChapter01Model.FK_WeightByUnit_Unit", "Unit")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Unit)("FluentEFChapter01Model.FK_WeightByUnit_Unit", "Unit", value)
            End If
        End Set
    End Property

End Class
