Option Strict On
Option Explicit On

Namespace Implementation
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="tbFitnessEvaluation"),  _
     System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
     System.SerializableAttribute()>  _
    Partial Public Class tbFitnessEvaluation
        Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation, Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation
        
        Private _Id As Integer
        
        Private _EvaluationDate As Date
        
        Private _Chest As Nullable(Of Short)
        
        Private _Waist As Nullable(Of Short)
        
        Private _Abdomen As Nullable(Of Short)
        
        Private _Hip As Nullable(Of Short)
        
        Private _RightArmRelaxed As Nullable(Of Short)
        
        Private _RightArmContracted As Nullable(Of Short)
        
        Private _LeftArmRelaxed As Nullable(Of Short)
        
        Private _LeftArmContracted As Nullable(Of Short)
        
        Private _RightThighRelaxed As Nullable(Of Short)
        
        Private _RightThighContracted As Nullable(Of Short)
        
        Private _LeftThighRelaxed As Nullable(Of Short)
        
        Private _LeftThighContracted As Nullable(Of Short)
        
        Private _Weight As Nullable(Of Short)
        
        Private _FatMassWeight As Nullable(Of Short)
        
        Private _FatMassPercentage As Nullable(Of Short)
        
        Private _LeanMuscleMassWeight As Nullable(Of Short)
        
        Private _LeanMuscleMassPercentage As Nullable(Of Short)
        
        Private _tbClientItem_tbFitnessEvaluation As Nullable(Of Integer)
        
        Private _CreatedBy As String
        
        Private _Created As Nullable(Of System.DateTimeOffset)
        
        Private _ModifiedBy As String
        
        Private _Modified As Nullable(Of System.DateTimeOffset)
        
        Private _RowVersion() As Byte
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                If (Me._Id <> value) Then
                    Me.ReportPropertyChanging("Id")
                    Me._Id = Value
                    Me.ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EvaluationDate() As Date
            Get
                Return Me._EvaluationDate
            End Get
            Set
                Me.ReportPropertyChanging("EvaluationDate")
                Me._EvaluationDate = Value
                Me.ReportPropertyChanged("EvaluationDate")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Chest() As Nullable(Of Short)
            Get
                Return Me._Chest
            End Get
            Set
                Me.ReportPropertyChanging("Chest")
                Me._Chest = Value
                Me.ReportPropertyChanged("Chest")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Waist() As Nullable(Of Short)
            Get
                Return Me._Waist
            End Get
            Set
                Me.ReportPropertyChanging("Waist")
                Me._Waist = Value
                Me.ReportPropertyChanged("Waist")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Abdomen() As Nullable(Of Short)
            Get
                Return Me._Abdomen
            End Get
            Set
                Me.ReportPropertyChanging("Abdomen")
                Me._Abdomen = Value
                Me.ReportPropertyChanged("Abdomen")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Hip() As Nullable(Of Short)
            Get
                Return Me._Hip
            End Get
            Set
                Me.ReportPropertyChanging("Hip")
                Me._Hip = Value
                Me.ReportPropertyChanged("Hip")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RightArmRelaxed() As Nullable(Of Short)
            Get
                Return Me._RightArmRelaxed
            End Get
            Set
                Me.ReportPropertyChanging("RightArmRelaxed")
                Me._RightArmRelaxed = Value
                Me.ReportPropertyChanged("RightArmRelaxed")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RightArmContracted() As Nullable(Of Short)
            Get
                Return Me._RightArmContracted
            End Get
            Set
                Me.ReportPropertyChanging("RightArmContracted")
                Me._RightArmContracted = Value
                Me.ReportPropertyChanged("RightArmContracted")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LeftArmRelaxed() As Nullable(Of Short)
            Get
                Return Me._LeftArmRelaxed
            End Get
            Set
                Me.ReportPropertyChanging("LeftArmRelaxed")
                Me._LeftArmRelaxed = Value
                Me.ReportPropertyChanged("LeftArmRelaxed")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LeftArmContracted() As Nullable(Of Short)
            Get
                Return Me._LeftArmContracted
            End Get
            Set
                Me.ReportPropertyChanging("LeftArmContracted")
                Me._LeftArmContracted = Value
                Me.ReportPropertyChanged("LeftArmContracted")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RightThighRelaxed() As Nullable(Of Short)
            Get
                Return Me._RightThighRelaxed
            End Get
            Set
                Me.ReportPropertyChanging("RightThighRelaxed")
                Me._RightThighRelaxed = Value
                Me.ReportPropertyChanged("RightThighRelaxed")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RightThighContracted() As Nullable(Of Short)
            Get
                Return Me._RightThighContracted
            End Get
            Set
                Me.ReportPropertyChanging("RightThighContracted")
                Me._RightThighContracted = Value
                Me.ReportPropertyChanged("RightThighContracted")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LeftThighRelaxed() As Nullable(Of Short)
            Get
                Return Me._LeftThighRelaxed
            End Get
            Set
                Me.ReportPropertyChanging("LeftThighRelaxed")
                Me._LeftThighRelaxed = Value
                Me.ReportPropertyChanged("LeftThighRelaxed")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LeftThighContracted() As Nullable(Of Short)
            Get
                Return Me._LeftThighContracted
            End Get
            Set
                Me.ReportPropertyChanging("LeftThighContracted")
                Me._LeftThighContracted = Value
                Me.ReportPropertyChanged("LeftThighContracted")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Weight() As Nullable(Of Short)
            Get
                Return Me._Weight
            End Get
            Set
                Me.ReportPropertyChanging("Weight")
                Me._Weight = Value
                Me.ReportPropertyChanged("Weight")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FatMassWeight() As Nullable(Of Short)
            Get
                Return Me._FatMassWeight
            End Get
            Set
                Me.ReportPropertyChanging("FatMassWeight")
                Me._FatMassWeight = Value
                Me.ReportPropertyChanged("FatMassWeight")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FatMassPercentage() As Nullable(Of Short)
            Get
                Return Me._FatMassPercentage
            End Get
            Set
                Me.ReportPropertyChanging("FatMassPercentage")
                Me._FatMassPercentage = Value
                Me.ReportPropertyChanged("FatMassPercentage")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LeanMuscleMassWeight() As Nullable(Of Short)
            Get
                Return Me._LeanMuscleMassWeight
            End Get
            Set
                Me.ReportPropertyChanging("LeanMuscleMassWeight")
                Me._LeanMuscleMassWeight = Value
                Me.ReportPropertyChanged("LeanMuscleMassWeight")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LeanMuscleMassPercentage() As Nullable(Of Short)
            Get
                Return Me._LeanMuscleMassPercentage
            End Get
            Set
                Me.ReportPropertyChanging("LeanMuscleMassPercentage")
                Me._LeanMuscleMassPercentage = Value
                Me.ReportPropertyChanged("LeanMuscleMassPercentage")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tbClientItem_tbFitnessEvaluation() As Nullable(Of Integer)
            Get
                Return Me._tbClientItem_tbFitnessEvaluation
            End Get
            Set
                Me.ReportPropertyChanging("tbClientItem_tbFitnessEvaluation")
                Me._tbClientItem_tbFitnessEvaluation = Value
                Me.ReportPropertyChanged("tbClientItem_tbFitnessEvaluation")
                OntbClientItem_tbFitnessEvaluationChanged
            End Set
        End Property
        Private Sub OntbClientItem_tbFitnessEvaluationChanged()
            If (Not (Me.__host) Is Nothing) Then
                Me.__host.RaisePropertyChanged("tbClientItem")
            End If
        End Sub
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return Me._CreatedBy
            End Get
            Set
                Me.ReportPropertyChanging("CreatedBy")
                Me._CreatedBy = Value
                Me.ReportPropertyChanged("CreatedBy")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Created() As Nullable(Of System.DateTimeOffset)
            Get
                Return Me._Created
            End Get
            Set
                Me.ReportPropertyChanging("Created")
                Me._Created = Value
                Me.ReportPropertyChanged("Created")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ModifiedBy() As String
            Get
                Return Me._ModifiedBy
            End Get
            Set
                Me.ReportPropertyChanging("ModifiedBy")
                Me._ModifiedBy = Value
                Me.ReportPropertyChanged("ModifiedBy")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Modified() As Nullable(Of System.DateTimeOffset)
            Get
                Return Me._Modified
            End Get
            Set
                Me.ReportPropertyChanging("Modified")
                Me._Modified = Value
                Me.ReportPropertyChanged("Modified")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RowVersion() As Byte()
            Get
                Return System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set
                Me.ReportPropertyChanging("RowVersion")
                Me._RowVersion = Value
                Me.ReportPropertyChanged("RowVersion")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "tbClientItem_tbFitnessEvaluation", "tbClientItem"),  _
         System.Xml.Serialization.XmlIgnoreAttribute(),  _
         System.Xml.Serialization.SoapIgnoreAttribute(),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tbClientItem() As LightSwitchApplication.Implementation.tbClientItem
            Get
                Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LightSwitchApplication.Implementation.tbClientItem)("LightSwitchApplication.tbClientItem_tbFitnessEvaluation", "tbClientItem").Value
            End Get
            Set
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LightSwitchApplication.Implementation.tbClientItem)("LightSwitchApplication.tbClientItem_tbFitnessEvaluation", "tbClientItem").Value = value
            End Set
        End Property
        
        <System.ComponentModel.BrowsableAttribute(false),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tbClientItemReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of LightSwitchApplication.Implementation.tbClientItem)
            Get
                Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LightSwitchApplication.Implementation.tbClientItem)("LightSwitchApplication.tbClientItem_tbFitnessEvaluation", "tbClientItem")
            End Get
            Set
                If (Not (value) Is Nothing) Then
                    CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of LightSwitchApplication.Implementation.tbClientItem)("LightSwitchApplication.tbClientItem_tbFitnessEvaluation", "tbClientItem", value)
                End If
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_Modified() As System.Nullable(Of System.DateTimeOffset) Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Modified
            Get
                Return Me.Modified
            End Get
            Set
                Me.Modified = value
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_ModifiedBy() As String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
            Set
                Me.ModifiedBy = value
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_Created() As System.Nullable(Of System.DateTimeOffset) Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Created
            Get
                Return Me.Created
            End Get
            Set
                Me.Created = value
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_CreatedBy() As String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
            Set
                Me.CreatedBy = value
            End Set
        End Property
        
        Private Property IImplementation_Id() As Integer Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        Private Property IImplementation_EvaluationDate() As Date Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.EvaluationDate
            Get
                Return Me.EvaluationDate
            End Get
            Set
                Me.EvaluationDate = value
            End Set
        End Property
        
        Private Property IImplementation_Chest() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.Chest
            Get
                Return Me.Chest
            End Get
            Set
                Me.Chest = value
            End Set
        End Property
        
        Private Property IImplementation_Waist() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.Waist
            Get
                Return Me.Waist
            End Get
            Set
                Me.Waist = value
            End Set
        End Property
        
        Private Property IImplementation_Abdomen() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.Abdomen
            Get
                Return Me.Abdomen
            End Get
            Set
                Me.Abdomen = value
            End Set
        End Property
        
        Private Property IImplementation_Hip() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.Hip
            Get
                Return Me.Hip
            End Get
            Set
                Me.Hip = value
            End Set
        End Property
        
        Private Property IImplementation_RightArmRelaxed() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.RightArmRelaxed
            Get
                Return Me.RightArmRelaxed
            End Get
            Set
                Me.RightArmRelaxed = value
            End Set
        End Property
        
        Private Property IImplementation_RightArmContracted() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.RightArmContracted
            Get
                Return Me.RightArmContracted
            End Get
            Set
                Me.RightArmContracted = value
            End Set
        End Property
        
        Private Property IImplementation_LeftArmRelaxed() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.LeftArmRelaxed
            Get
                Return Me.LeftArmRelaxed
            End Get
            Set
                Me.LeftArmRelaxed = value
            End Set
        End Property
        
        Private Property IImplementation_LeftArmContracted() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.LeftArmContracted
            Get
                Return Me.LeftArmContracted
            End Get
            Set
                Me.LeftArmContracted = value
            End Set
        End Property
        
        Private Property IImplementation_RightThighRelaxed() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.RightThighRelaxed
            Get
                Return Me.RightThighRelaxed
            End Get
            Set
                Me.RightThighRelaxed = value
            End Set
        End Property
        
        Private Property IImplementation_RightThighContracted() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.RightThighContracted
            Get
                Return Me.RightThighContracted
            End Get
            Set
                Me.RightThighContracted = value
            End Set
        End Property
        
        Private Property IImplementation_LeftThighRelaxed() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.LeftThighRelaxed
            Get
                Return Me.LeftThighRelaxed
            End Get
            Set
                Me.LeftThighRelaxed = value
            End Set
        End Property
        
        Private Property IImplementation_LeftThighContracted() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.LeftThighContracted
            Get
                Return Me.LeftThighContracted
            End Get
            Set
                Me.LeftThighContracted = value
            End Set
        End Property
        
        Private Property IImplementation_Weight() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.Weight
            Get
                Return Me.Weight
            End Get
            Set
                Me.Weight = value
            End Set
        End Property
        
        Private Property IImplementation_FatMassWeight() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.FatMassWeight
            Get
                Return Me.FatMassWeight
            End Get
            Set
                Me.FatMassWeight = value
            End Set
        End Property
        
        Private Property IImplementation_FatMassPercentage() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.FatMassPercentage
            Get
                Return Me.FatMassPercentage
            End Get
            Set
                Me.FatMassPercentage = value
            End Set
        End Property
        
        Private Property IImplementation_LeanMuscleMassWeight() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.LeanMuscleMassWeight
            Get
                Return Me.LeanMuscleMassWeight
            End Get
            Set
                Me.LeanMuscleMassWeight = value
            End Set
        End Property
        
        Private Property IImplementation_LeanMuscleMassPercentage() As System.Nullable(Of Short) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.LeanMuscleMassPercentage
            Get
                Return Me.LeanMuscleMassPercentage
            End Get
            Set
                Me.LeanMuscleMassPercentage = value
            End Set
        End Property
        
        Private ReadOnly Property IImplementation_CreatedBy() As String Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
        End Property
        
        Private ReadOnly Property IImplementation_Created() As System.Nullable(Of System.DateTimeOffset) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.Created
            Get
                Return Me.Created
            End Get
        End Property
        
        Private ReadOnly Property IImplementation_ModifiedBy() As String Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
        End Property
        
        Private ReadOnly Property IImplementation_Modified() As System.Nullable(Of System.DateTimeOffset) Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.Modified
            Get
                Return Me.Modified
            End Get
        End Property
        
        Private Property IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Property IImplementation_tbClientItem() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.tbFitnessEvaluation.DetailsClass.IImplementation.tbClientItem
            Get
                Return Me.tbClientItem
            End Get
            Set
                Me.tbClientItem = CType(value,LightSwitchApplication.Implementation.tbClientItem)
                If (Not (Me.__host) Is Nothing) Then
                    Me.__host.RaisePropertyChanged("tbClientItem")
                End If
            End Set
        End Property
        
        Private ReadOnly Property IEntityImplementation_Host() As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property
        
        Private Sub IEntityImplementation_Initialize(ByVal host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub
        
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost
        
        Public Shared Function CreatetbFitnessEvaluation(ByVal id As Integer, ByVal evaluationDate As Date, ByVal rowVersion() As Byte) As LightSwitchApplication.Implementation.tbFitnessEvaluation
            Dim tbFitnessEvaluation = New LightSwitchApplication.Implementation.tbFitnessEvaluation()
            tbFitnessEvaluation.Id = id
            tbFitnessEvaluation.EvaluationDate = evaluationDate
            tbFitnessEvaluation.RowVersion = rowVersion
            Return tbFitnessEvaluation
        End Function
        
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If (Not (Me.__host) Is Nothing) Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="tbMediaChannel"),  _
     System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
     System.SerializableAttribute()>  _
    Partial Public Class tbMediaChannel
        Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.tbMediaChannel.DetailsClass.IImplementation, Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation
        
        Private _Id As Integer
        
        Private _MediaChannel As String
        
        Private _CreatedBy As String
        
        Private _Created As Nullable(Of System.DateTimeOffset)
        
        Private _ModifiedBy As String
        
        Private _Modified As Nullable(Of System.DateTimeOffset)
        
        Private _RowVersion() As Byte
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                If (Me._Id <> value) Then
                    Me.ReportPropertyChanging("Id")
                    Me._Id = Value
                    Me.ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MediaChannel() As String
            Get
                Return Me._MediaChannel
            End Get
            Set
                Me.ReportPropertyChanging("MediaChannel")
                Me._MediaChannel = Value
                Me.ReportPropertyChanged("MediaChannel")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return Me._CreatedBy
            End Get
            Set
                Me.ReportPropertyChanging("CreatedBy")
                Me._CreatedBy = Value
                Me.ReportPropertyChanged("CreatedBy")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Created() As Nullable(Of System.DateTimeOffset)
            Get
                Return Me._Created
            End Get
            Set
                Me.ReportPropertyChanging("Created")
                Me._Created = Value
                Me.ReportPropertyChanged("Created")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ModifiedBy() As String
            Get
                Return Me._ModifiedBy
            End Get
            Set
                Me.ReportPropertyChanging("ModifiedBy")
                Me._ModifiedBy = Value
                Me.ReportPropertyChanged("ModifiedBy")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Modified() As Nullable(Of System.DateTimeOffset)
            Get
                Return Me._Modified
            End Get
            Set
                Me.ReportPropertyChanging("Modified")
                Me._Modified = Value
                Me.ReportPropertyChanged("Modified")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RowVersion() As Byte()
            Get
                Return System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set
                Me.ReportPropertyChanging("RowVersion")
                Me._RowVersion = Value
                Me.ReportPropertyChanged("RowVersion")
            End Set
        End Property
        
        <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "tbClientItem_tbMediaChannel", "tbClientItem"),  _
         System.Xml.Serialization.XmlIgnoreAttribute(),  _
         System.Xml.Serialization.SoapIgnoreAttribute(),  _
         System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property tbClient() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of LightSwitchApplication.Implementation.tbClientItem)
            Get
                Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LightSwitchApplication.Implementation.tbClientItem)("LightSwitchApplication.tbClientItem_tbMediaChannel", "tbClientItem")
            End Get
            Set
                If (Not (value) Is Nothing) Then
                    CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LightSwitchApplication.Implementation.tbClientItem)("LightSwitchApplication.tbClientItem_tbMediaChannel", "tbClientItem", value)
                End If
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_Modified() As System.Nullable(Of System.DateTimeOffset) Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Modified
            Get
                Return Me.Modified
            End Get
            Set
                Me.Modified = value
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_ModifiedBy() As String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
            Set
                Me.ModifiedBy = value
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_Created() As System.Nullable(Of System.DateTimeOffset) Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Created
            Get
                Return Me.Created
            End Get
            Set
                Me.Created = value
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_CreatedBy() As String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
            Set
                Me.CreatedBy = value
            End Set
        End Property
        
        Private Property IImplementation_Id() As Integer Implements LightSwitchApplication.tbMediaChannel.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        Private Property IImplementation_MediaChannel() As String Implements LightSwitchApplication.tbMediaChannel.DetailsClass.IImplementation.MediaChannel
            Get
                Return Me.MediaChannel
            End Get
            Set
                Me.MediaChannel = value
            End Set
        End Property
        
        Private ReadOnly Property IImplementation_CreatedBy() As String Implements LightSwitchApplication.tbMediaChannel.DetailsClass.IImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
        End Property
        
        Private ReadOnly Property IImplementation_Created() As System.Nullable(Of System.DateTimeOffset) Implements LightSwitchApplication.tbMediaChannel.DetailsClass.IImplementation.Created
            Get
                Return Me.Created
            End Get
        End Property
        
        Private ReadOnly Property IImplementation_ModifiedBy() As String Implements LightSwitchApplication.tbMediaChannel.DetailsClass.IImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
        End Property
        
        Private ReadOnly Property IImplementation_Modified() As System.Nullable(Of System.DateTimeOffset) Implements LightSwitchApplication.tbMediaChannel.DetailsClass.IImplementation.Modified
            Get
                Return Me.Modified
            End Get
        End Property
        
        Private Property IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.tbMediaChannel.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private ReadOnly Property IImplementation_tbClient() As System.Collections.IEnumerable Implements LightSwitchApplication.tbMediaChannel.DetailsClass.IImplementation.tbClient
            Get
                Return Me.tbClient
            End Get
        End Property
        
        Private ReadOnly Property IEntityImplementation_Host() As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property
        
        Private Sub IEntityImplementation_Initialize(ByVal host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub
        
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost
        
        Public Shared Function CreatetbMediaChannel(ByVal id As Integer, ByVal mediaChannel As String, ByVal rowVersion() As Byte) As LightSwitchApplication.Implementation.tbMediaChannel
            Dim tbMediaChannel = New LightSwitchApplication.Implementation.tbMediaChannel()
            tbMediaChannel.Id = id
            tbMediaChannel.MediaChannel = mediaChannel
            tbMediaChannel.RowVersion = rowVersion
            Return tbMediaChannel
        End Function
        
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If (Not (Me.__host) Is Nothing) Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub
    End Class
    
End Namespace
