Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

Imports System.Xml.Serialization
Imports Microsoft.LightSwitch.Internal

Namespace Implementation

    <Serializable()>  _
    <EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="tbClientMihaLevel")>  _
    <DataContractAttribute(IsReference:=True)>  _
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <DebuggerNonUserCode()>  _
    Public Class tbClientMihaLevel
        Inherits EntityObject
        Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation, ICreatedModifiedPropertiesImplementation
        ''' <summary>
        ''' Called from the key column's setter so that anything bound to the tbClientItem
        ''' navigation refreshes when only the raw key value changes; it does nothing while no host
        ''' has been attached through Initialize.
        ''' </summary>
        Private Sub OntbClientItem_tbClientMihaLevelsChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("tbClientItem")
        End Sub
    
        
        #Region "Simple Properties"
        
        ''' <summary>
        ''' Entity key, required. Unlike every other setter in the class, this one reports a change
        ''' only when the value really differs, so setting Id to 5 when it already holds 5 raises no
        ''' Changing/Changed pair at all.
        ''' </summary>
        <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' The equality guard matters for a key: on an entity attached to a context, Entity
                ' Framework refuses a reported change to a key property, so reassigning the
                ' current value must never reach ReportPropertyChanging.
                If (Me._Id <> value) Then
                    Me.ReportPropertyChanging("Id")
                    Me._Id = value
                    Me.ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Integer
        
        ''' <summary>
        ''' Required Short column. Every write is reported, even one that repeats the current value,
        ''' and ReportPropertyChanged ends in OnPropertyChanged below, which relays "Legs" to the
        ''' host; Glutes, LowBack, Trapezium, Dorsal, Abdominal, Chest and Arms follow exactly the
        ''' same pattern.
        ''' </summary>
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Legs() As Short
            Get
                Return Me._Legs
            End Get
            Set
                ' Changing must come before the field is written and Changed after it, because the
                ' tracker takes the old value at the Changing call; swapping the order would
                ' record the new value as the original one.
                Me.ReportPropertyChanging("Legs")
                Me._Legs = value
                Me.ReportPropertyChanged("Legs")
            End Set
        End Property
        ''' <summary>
        ''' Backing field used only by Legs; the interface member __Legs reaches it through the
        ''' property, so its notifications are never skipped.
        ''' </summary>
        Private _Legs As Short
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Glutes() As Short
            Get
                Return Me._Glutes
            End Get
            Set
                Me.ReportPropertyChanging("Glutes")
                Me._Glutes = value
                Me.ReportPropertyChanged("Glutes")
            End Set
        End Property
        Private _Glutes As Short
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property LowBack() As Short
            Get
                Return Me._LowBack
            End Get
            Set
                Me.ReportPropertyChanging("LowBack")
                Me._LowBack = value
                Me.ReportPropertyChanged("LowBack")
            End Set
        End Property
        Private _LowBack As Short
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Trapezium() As Short
            Get
                Return Me._Trapezium
            End Get
            Set
                Me.ReportPropertyChanging("Trapezium")
                Me._Trapezium = value
                Me.ReportPropertyChanged("Trapezium")
            End Set
        End Property
        Private _Trapezium As Short
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Dorsal() As Short
            Get
                Return Me._Dorsal
            End Get
            Set
                Me.ReportPropertyChanging("Dorsal")
                Me._Dorsal = value
                Me.ReportPropertyChanged("Dorsal")
            End Set
        End Property
        Private _Dorsal As Short
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Abdominal() As Short
            Get
                Return Me._Abdominal
            End Get
            Set
                Me.ReportPropertyChanging("Abdominal")
                Me._Abdominal = value
                Me.ReportPropertyChanged("Abdominal")
            End Set
        End Property
        Private _Abdominal As Short
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Chest() As Short
            Get
                Return Me._Chest
            End Get
            Set
                Me.ReportPropertyChanging("Chest")
                Me._Chest = value
                Me.ReportPropertyChanged("Chest")
            End Set
        End Property
        Private _Chest As Short
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Arms() As Short
            Get
                Return Me._Arms
            End Get
            Set
                Me.ReportPropertyChanging("Arms")
                Me._Arms = value
                Me.ReportPropertyChanged("Arms")
            End Set
        End Property
        Private _Arms As Short
        
        ''' <summary>
        ''' Optional column: Nothing means no value, and that is what a new entity holds, because
        ''' the factory method does not set it. Channel10 behaves the same way.
        ''' </summary>
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
        <DataMemberAttribute()>  _
        Public Property Channel9() As Nullable(Of Short)
            Get
                Return Me._Channel9
            End Get
            Set
                Me.ReportPropertyChanging("Channel9")
                Me._Channel9 = value
                Me.ReportPropertyChanged("Channel9")
            End Set
        End Property
        Private _Channel9 As Nullable(Of Short)
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
        <DataMemberAttribute()>  _
        Public Property Channel10() As Nullable(Of Short)
            Get
                Return Me._Channel10
            End Get
            Set
                Me.ReportPropertyChanging("Channel10")
                Me._Channel10 = value
                Me.ReportPropertyChanged("Channel10")
            End Set
        End Property
        Private _Channel10 As Nullable(Of Short)
        
        ''' <summary>
        ''' Raw foreign key to the owning tbClientItem, nullable so a row may exist with no parent.
        ''' It carries the same link as the tbClientItem navigation property below, and its setter
        ''' reports the key's own change before signalling "tbClientItem" to the host.
        ''' </summary>
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
        <DataMemberAttribute()>  _
        Public Property tbClientItem_tbClientMihaLevels() As Nullable(Of Integer)
            Get
                Return Me._tbClientItem_tbClientMihaLevels
            End Get
            Set
                Me.ReportPropertyChanging("tbClientItem_tbClientMihaLevels")
                Me._tbClientItem_tbClientMihaLevels = value
                Me.ReportPropertyChanged("tbClientItem_tbClientMihaLevels")
                ' Runs after ReportPropertyChanged, so the host first hears the key's own name and
                ' then "tbClientItem"; setting the key to Nothing still raises both names.
                Me.OntbClientItem_tbClientMihaLevelsChanged()
            End Set
        End Property
        Private _tbClientItem_tbClientMihaLevels As Nullable(Of Integer)
        
        ''' <summary>
        ''' The four audit columns CreatedBy, Created, ModifiedBy and Modified are optional and use
        ''' plain reporting setters. Outside code writes them through these public properties or
        ''' through the ICreatedModifiedPropertiesImplementation members, because the DetailsClass
        ''' interface only reads them.
        ''' </summary>
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
        <DataMemberAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Return Me._CreatedBy
            End Get
            Set
                Me.ReportPropertyChanging("CreatedBy")
                Me._CreatedBy = value
                Me.ReportPropertyChanged("CreatedBy")
            End Set
        End Property
        Private _CreatedBy As String
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
        <DataMemberAttribute()>  _
        Public Property Created() As Nullable(Of DateTimeOffset)
            Get
                Return Me._Created
            End Get
            Set
                Me.ReportPropertyChanging("Created")
                Me._Created = value
                Me.ReportPropertyChanged("Created")
            End Set
        End Property
        Private _Created As Nullable(Of DateTimeOffset)
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
        <DataMemberAttribute()>  _
        Public Property ModifiedBy() As String
            Get
                Return Me._ModifiedBy
            End Get
            Set
                Me.ReportPropertyChanging("ModifiedBy")
                Me._ModifiedBy = value
                Me.ReportPropertyChanged("ModifiedBy")
            End Set
        End Property
        Private _ModifiedBy As String
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
        <DataMemberAttribute()>  _
        Public Property Modified() As Nullable(Of DateTimeOffset)
            Get
                Return Me._Modified
            End Get
            Set
                Me.ReportPropertyChanging("Modified")
                Me._Modified = value
                Me.ReportPropertyChanged("Modified")
            End Set
        End Property
        Private _Modified As Nullable(Of DateTimeOffset)
        
        ''' <summary>
        ''' Concurrency token, required, and set by the factory method or by assignment; the getter
        ''' never hands out the stored array itself.
        ''' </summary>
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property RowVersion() As Byte()
            Get
                ' StructuralObject.GetValidValue returns a copy of the array, with Nothing staying
                ' Nothing, so editing the returned bytes does not change _RowVersion; only
                ' assigning RowVersion does, and that assignment is reported.
                Return StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set
                Me.ReportPropertyChanging("RowVersion")
                Me._RowVersion = value
                Me.ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Byte()
        
        #End Region
    
        
        #Region "Navigation Properties"
        
        ''' <summary>
        ''' Navigation to the parent tbClientItem. Both accessors look the relationship up on every
        ''' call by the name "LightSwitchApplication.tbClientItem_tbClientMihaLevel" and the target
        ''' role "tbClientItem"; these strings must match the attribute above, or the lookup throws
        ''' at run time.
        ''' </summary>
        <XmlIgnoreAttribute(),  _
         SoapIgnoreAttribute(),  _
         DataMemberAttribute(),  _
         EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "tbClientItem_tbClientMihaLevel", "tbClientItem")>  _
        Public Property tbClientItem() As tbClientItem
            Get
                ' Value is Nothing when no parent is linked to this row.
                Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbClientMihaLevel", "tbClientItem").Value
            End Get
            Set
                ' Assigning Nothing clears the link to the parent, and assigning an entity
                ' replaces any earlier one, since the reference holds at most one parent.
                CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbClientMihaLevel", "tbClientItem").Value = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gives callers the EntityReference object itself, for example to call Load or to inspect
        ''' whether the parent is loaded; Browsable(False) hides it from property grids.
        ''' </summary>
        <BrowsableAttribute(false),  _
         DataMemberAttribute()>  _
        Public Property tbClientItemReference() As EntityReference(Of tbClientItem)
            Get
                Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbClientMihaLevel", "tbClientItem")
            End Get
            Set
                ' A Nothing value is ignored rather than clearing anything; only a real reference
                ' is handed to InitializeRelatedReference for this relationship and role.
                If (value IsNot Nothing) Then
                    CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbClientMihaLevel", "tbClientItem", value)
                End If
            End Set
        End Property
        
        #End Region
    
        
        #Region "Factory Method"
        
        '''<summary>
        '''Create a new tbClientMihaLevel object.
        '''</summary>
        '''<param name="id">Initial value of the Id property.</param>
        '''<param name="legs">Initial value of the Legs property.</param>
        '''<param name="glutes">Initial value of the Glutes property.</param>
        '''<param name="lowBack">Initial value of the LowBack property.</param>
        '''<param name="trapezium">Initial value of the Trapezium property.</param>
        '''<param name="dorsal">Initial value of the Dorsal property.</param>
        '''<param name="abdominal">Initial value of the Abdominal property.</param>
        '''<param name="chest">Initial value of the Chest property.</param>
        '''<param name="arms">Initial value of the Arms property.</param>
        '''<param name="rowVersion">Initial value of the RowVersion property.</param>
        Public Shared Function CreatetbClientMihaLevel(ByVal id As Integer, ByVal legs As Short, ByVal glutes As Short, ByVal lowBack As Short, ByVal trapezium As Short, ByVal dorsal As Short, ByVal abdominal As Short, ByVal chest As Short, ByVal arms As Short, ByVal rowVersion() As Byte) As tbClientMihaLevel
            ' Sets exactly the columns marked IsNullable false, in declaration order, each through
            ' its reporting setter; Channel9, Channel10, the parent key and the four audit columns
            ' stay Nothing, and no parent is linked. With id 0 the Id setter sees 0 equal to the
            ' field's default and reports nothing, while each Short and the RowVersion are still
            ' reported. A fresh object has no host, so none of these writes reach the LightSwitch
            ' runtime.
            Dim tbClientMihaLevel As tbClientMihaLevel = New tbClientMihaLevel()
            tbClientMihaLevel.Id = id
            tbClientMihaLevel.Legs = legs
            tbClientMihaLevel.Glutes = glutes
            tbClientMihaLevel.LowBack = lowBack
            tbClientMihaLevel.Trapezium = trapezium
            tbClientMihaLevel.Dorsal = dorsal
            tbClientMihaLevel.Abdominal = abdominal
            tbClientMihaLevel.Chest = chest
            tbClientMihaLevel.Arms = arms
            tbClientMihaLevel.RowVersion = rowVersion
            Return tbClientMihaLevel
        End Function
        
        #End Region
        
        ''' <summary>
        ''' These four members let shared code stamp audit values without knowing the concrete type;
        ''' each reads or writes the matching public property, so the same change reports fire as
        ''' for a direct assignment.
        ''' </summary>
        Private Property ICreatedModifiedPropertiesImplementation_Modified() As Nullable(Of DateTimeOffset) _
            Implements ICreatedModifiedPropertiesImplementation.Modified
            Get
                Return Me.Modified
            End Get
            Set(ByVal value As Nullable(Of DateTimeOffset))
                Me.Modified = value
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_ModifiedBy() As String _
            Implements ICreatedModifiedPropertiesImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
            Set(ByVal value As String)
                Me.ModifiedBy = value
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_Created() As Nullable(Of DateTimeOffset) _
            Implements ICreatedModifiedPropertiesImplementation.Created
            Get
                Return Me.Created
            End Get
            Set(ByVal value As Nullable(Of DateTimeOffset))
                Me.Created = value
            End Set
        End Property
        
        Private Property ICreatedModifiedPropertiesImplementation_CreatedBy() As String _
            Implements ICreatedModifiedPropertiesImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
            Set(ByVal value As String)
                Me.CreatedBy = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each DetailsClass.IImplementation member forwards one to one to the public property of
        ''' the same name, so the runtime and Entity Framework work on the same fields; writing Id
        ''' through here still passes the equality guard.
        ''' </summary>
        Private Property __Id() As Integer _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Id
            
            Get
                Return Me.Id
                
            End Get
            Set
                Me.Id = value
                
                End Set
        End Property
        
        Private Property __Legs() As Short _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Legs
            
            Get
                Return Me.Legs
                
            End Get
            Set
                Me.Legs = value
                
                End Set
        End Property
        
        Private Property __Glutes() As Short _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Glutes
            
            Get
                Return Me.Glutes
                
            End Get
            Set
                Me.Glutes = value
                
                End Set
        End Property
        
        Private Property __LowBack() As Short _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.LowBack
            
            Get
                Return Me.LowBack
                
            End Get
            Set
                Me.LowBack = value
                
                End Set
        End Property
        
        Private Property __Trapezium() As Short _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Trapezium
            
            Get
                Return Me.Trapezium
                
            End Get
            Set
                Me.Trapezium = value
                
                End Set
        End Property
        
        Private Property __Dorsal() As Short _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Dorsal
            
            Get
                Return Me.Dorsal
                
            End Get
            Set
                Me.Dorsal = value
                
                End Set
        End Property
        
        Private Property __Abdominal() As Short _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Abdominal
            
            Get
                Return Me.Abdominal
                
            End Get
            Set
                Me.Abdominal = value
                
                End Set
        End Property
        
        Private Property __Chest() As Short _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Chest
            
            Get
                Return Me.Chest
                
            End Get
            Set
                Me.Chest = value
                
                End Set
        End Property
        
        Private Property __Arms() As Short _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Arms
            
            Get
                Return Me.Arms
                
            End Get
            Set
                Me.Arms = value
                
                End Set
        End Property
        
        ''' <summary>
        ''' Nullable like the property it wraps, so the runtime can pass Nothing to clear the value.
        ''' </summary>
        Private Property __Channel9() As Nullable(Of Short) _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Channel9
            
            Get
                Return Me.Channel9
                
            End Get
            Set
                Me.Channel9 = value
                
                End Set
        End Property
        
        Private Property __Channel10() As Nullable(Of Short) _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Channel10
            
            Get
                Return Me.Channel10
                
            End Get
            Set
                Me.Channel10 = value
                
                End Set
        End Property
        
        ''' <summary>
        ''' The audit values are read-only through this interface; change them through
        ''' ICreatedModifiedPropertiesImplementation or the public setters.
        ''' </summary>
        Private ReadOnly Property __CreatedBy() As String _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.CreatedBy
            
            Get
                Return Me.CreatedBy
                
            End Get
        End Property
        
        Private ReadOnly Property __Created() As Nullable(Of DateTimeOffset) _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Created
            
            Get
                Return Me.Created
                
            End Get
        End Property
        
        Private ReadOnly Property __ModifiedBy() As String _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.ModifiedBy
            
            Get
                Return Me.ModifiedBy
                
            End Get
        End Property
        
        Private ReadOnly Property __Modified() As Nullable(Of DateTimeOffset) _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.Modified
            
            Get
                Return Me.Modified
                
            End Get
        End Property
        
        ''' <summary>
        ''' Reads go through the RowVersion getter, so callers of the interface also receive a copy
        ''' of the bytes.
        ''' </summary>
        Private Property __RowVersion() As Byte() _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.RowVersion
            
            Get
                Return Me.RowVersion
                
            End Get
            Set
                Me.RowVersion = value
                
                End Set
        End Property
        
        ''' <summary>
        ''' The parent is exposed here as IEntityImplementation; this class maps no member of the
        ''' interface to the raw key column, so the runtime follows the link through this member.
        ''' </summary>
        Private Property __tbClientItem() As IEntityImplementation _
            Implements Global.LightSwitchApplication.tbClientMihaLevel.DetailsClass.IImplementation.tbClientItem
            
            Get
                Return Me.tbClientItem
                
            End Get
            Set(ByVal value As IEntityImplementation)
                
                ' CType throws InvalidCastException when the value is an IEntityImplementation of
                ' any other type, while Nothing casts to Nothing and clears the parent; the host
                ' is then told that "tbClientItem" changed.
                Me.tbClientItem = CType(value, tbClientItem)
                If __host IsNot Nothing Then __host.RaisePropertyChanged ("tbClientItem")
            End Set
            
        End Property
        
        ''' <summary>
        ''' Returns whatever Initialize last stored, or Nothing before it has run.
        ''' </summary>
        Private ReadOnly Property IEntityImplementation_Host As IEntityImplementationHost _
            Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            
            Get
                Return __host
            End Get
            
        End Property
        
        ''' <summary>
        ''' Read by every notification path in the class, and each of them checks it for Nothing
        ''' first.
        ''' </summary>
        Private __host As IEntityImplementationHost
        ''' <summary>
        ''' The runtime attaches its host here; a second call replaces the earlier host, and later
        ''' changes are relayed only to the new one.
        ''' </summary>
        Private Sub Initialize(ByVal host As IEntityImplementationHost) _
            Implements IEntityImplementation.Initialize
            
            __host = host
        End Sub
        
        ''' <summary>
        ''' The base call runs first, so Entity Framework's own PropertyChanged event fires before
        ''' the host is told. Every scalar setter reaches this method through ReportPropertyChanged,
        ''' so setting Arms to 3 notifies both listeners with "Arms".
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If __host IsNot Nothing Then __host.RaisePropertyChanged(propertyName)
        End Sub
    End Class
End Namespace
