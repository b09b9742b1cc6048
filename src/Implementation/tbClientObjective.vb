' Maps one row of the tbClientObjective entity set to an Entity Framework object that the
' LightSwitch runtime drives through DetailsClass.IImplementation and
' ICreatedModifiedPropertiesImplementation. Private fields sit behind properties that report every
' write to the change tracker, and an OnPropertyChanged override passes each property name on to
' the host attached by Initialize. The parent tbClientItem is linked both by a key column and by a
' RelationshipManager reference, and changes through either the key column or the
' DetailsClass.IImplementation parent member raise "tbClientItem" on the host. Here the parent key
' is a non-nullable Integer, so the factory method takes it as an argument alongside the key, the
' text and the row version.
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
    <EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="tbClientObjective")>  _
    <DataContractAttribute(IsReference:=True)>  _
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <DebuggerNonUserCode()>  _
    Public Class tbClientObjective
        Inherits EntityObject
        Implements Global.LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation, ICreatedModifiedPropertiesImplementation
        ''' <summary>
        ''' Called after the key column changes so that bindings on the tbClientItem navigation
        ''' refresh too; it does nothing while no host is attached.
        ''' </summary>
        Private Sub OntbClientItem_tbClientObjectivesChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("tbClientItem")
        End Sub
    
        
        #Region "Simple Properties"
        
        ''' <summary>
        ''' Entity key; the equality guard keeps an assignment of the current value from reaching
        ''' the change tracker. For example, the factory called with id 0 leaves Id unreported,
        ''' because 0 equals the field's default.
        ''' </summary>
        <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                If (Me._Id <> value) Then
                    Me.ReportPropertyChanging("Id")
                    Me._Id = value
                    Me.ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Integer
        
        ''' <summary>
        ''' Required text column; every write is reported, even when the new text equals the old,
        ''' and the host hears "Objective" through OnPropertyChanged.
        ''' </summary>
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property Objective() As String
            Get
                Return Me._Objective
            End Get
            Set
                Me.ReportPropertyChanging("Objective")
                Me._Objective = value
                Me.ReportPropertyChanged("Objective")
            End Set
        End Property
        Private _Objective As String
        
        ''' <summary>
        ''' Foreign key to the parent as a plain Integer, so it has no empty state: an objective
        ''' built with New and never given a parent holds 0. After reporting its own change, the
        ''' setter also raises "tbClientItem" on the host.
        ''' </summary>
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property tbClientItem_tbClientObjectives() As Integer
            Get
                Return Me._tbClientItem_tbClientObjectives
            End Get
            Set
                Me.ReportPropertyChanging("tbClientItem_tbClientObjectives")
                Me._tbClientItem_tbClientObjectives = value
                Me.ReportPropertyChanged("tbClientItem_tbClientObjectives")
                Me.OntbClientItem_tbClientObjectivesChanged()
            End Set
        End Property
        Private _tbClientItem_tbClientObjectives As Integer
        
        ''' <summary>
        ''' Optional audit columns; the DetailsClass interface only reads them, so writes come
        ''' through these setters or the ICreatedModifiedPropertiesImplementation members.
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
        
        <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
        <DataMemberAttribute()>  _
        Public Property RowVersion() As Byte()
            Get
                ' GetValidValue hands back a copy of the stored bytes, with Nothing staying
                ' Nothing, so changing the returned array leaves the concurrency token untouched.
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
        ''' Both accessors resolve the relationship by name and role on each call; the strings must
        ''' match the attribute, or the lookup throws.
        ''' </summary>
        <XmlIgnoreAttribute(),  _
         SoapIgnoreAttribute(),  _
         DataMemberAttribute(),  _
         EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "tbClientItem_tbClientObjective", "tbClientItem")>  _
        Public Property tbClientItem() As tbClientItem
            Get
                Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbClientObjective", "tbClientItem").Value
            End Get
            Set
                CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbClientObjective", "tbClientItem").Value = value
            End Set
        End Property
        
        <BrowsableAttribute(false),  _
         DataMemberAttribute()>  _
        Public Property tbClientItemReference() As EntityReference(Of tbClientItem)
            Get
                ' Returns the EntityReference object itself, for callers that need Load or other
                ' reference-level operations.
                Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbClientObjective", "tbClientItem")
            End Get
            Set
                ' Nothing is ignored here instead of clearing the relationship.
                If (value IsNot Nothing) Then
                    CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbClientObjective", "tbClientItem", value)
                End If
            End Set
        End Property
        
        #End Region
    
        
        #Region "Factory Method"
        
        '''<summary>
        '''Create a new tbClientObjective object.
        '''</summary>
        '''<param name="id">Initial value of the Id property.</param>
        '''<param name="objective">Initial value of the Objective property.</param>
        '''<param name="tbClientItem_tbClientObjectives">Initial value of the tbClientItem_tbClientObjectives property.</param>
        '''<param name="rowVersion">Initial value of the RowVersion property.</param>
        Public Shared Function CreatetbClientObjective(ByVal id As Integer, ByVal objective As String, ByVal tbClientItem_tbClientObjectives As Integer, ByVal rowVersion() As Byte) As tbClientObjective
            ' Assigns the four non-nullable columns in parameter order through the reporting
            ' setters. CreatetbClientObjective(0, text, 7, bytes) reports Objective, the key 7 and
            ' RowVersion but not Id. The parent navigation is not loaded or set here, only the key
            ' value, and the audit columns stay Nothing.
            Dim tbClientObjective As tbClientObjective = New tbClientObjective()
            tbClientObjective.Id = id
            tbClientObjective.Objective = objective
            tbClientObjective.tbClientItem_tbClientObjectives = tbClientItem_tbClientObjectives
            tbClientObjective.RowVersion = rowVersion
            Return tbClientObjective
        End Function
        
        #End Region
        
        ''' <summary>
        ''' These members let shared code stamp audit values on any entity; each forwards to the
        ''' public property, so the same reports fire.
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
        ''' DetailsClass.IImplementation members forward one to one to the public properties,
        ''' keeping a single set of fields and notifications.
        ''' </summary>
        Private Property __Id() As Integer _
            Implements Global.LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation.Id
            
            Get
                Return Me.Id
                
            End Get
            Set
                Me.Id = value
                
                End Set
        End Property
        
        Private Property __Objective() As String _
            Implements Global.LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation.Objective
            
            Get
                Return Me.Objective
                
            End Get
            Set
                Me.Objective = value
                
                End Set
        End Property
        
        ''' <summary>
        ''' Read-only through this interface; writes go through
        ''' ICreatedModifiedPropertiesImplementation or the public setters.
        ''' </summary>
        Private ReadOnly Property __CreatedBy() As String _
            Implements Global.LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation.CreatedBy
            
            Get
                Return Me.CreatedBy
                
            End Get
        End Property
        
        Private ReadOnly Property __Created() As Nullable(Of DateTimeOffset) _
            Implements Global.LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation.Created
            
            Get
                Return Me.Created
                
            End Get
        End Property
        
        Private ReadOnly Property __ModifiedBy() As String _
            Implements Global.LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation.ModifiedBy
            
            Get
                Return Me.ModifiedBy
                
            End Get
        End Property
        
        Private ReadOnly Property __Modified() As Nullable(Of DateTimeOffset) _
            Implements Global.LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation.Modified
            
            Get
                Return Me.Modified
                
            End Get
        End Property
        
        ''' <summary>
        ''' Reads use the copying RowVersion getter, so interface callers also get a copy.
        ''' </summary>
        Private Property __RowVersion() As Byte() _
            Implements Global.LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation.RowVersion
            
            Get
                Return Me.RowVersion
                
            End Get
            Set
                Me.RowVersion = value
                
                End Set
        End Property
        
        ''' <summary>
        ''' The runtime reaches the parent only through this member, since this class maps no
        ''' interface member to the raw key column.
        ''' </summary>
        Private Property __tbClientItem() As IEntityImplementation _
            Implements Global.LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation.tbClientItem
            
            Get
                Return Me.tbClientItem
                
            End Get
            Set(ByVal value As IEntityImplementation)
                
                ' CType throws InvalidCastException for an IEntityImplementation of another type,
                ' while Nothing clears the parent.
                Me.tbClientItem = CType(value, tbClientItem)
                If __host IsNot Nothing Then __host.RaisePropertyChanged ("tbClientItem")
            End Set
            
        End Property
        
        ''' <summary>
        ''' Nothing until Initialize has stored a host.
        ''' </summary>
        Private ReadOnly Property IEntityImplementation_Host As IEntityImplementationHost _
            Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            
            Get
                Return __host
            End Get
            
        End Property
        
        ''' <summary>
        ''' Checked for Nothing before every use, so notifications before Initialize go only to
        ''' Entity Framework.
        ''' </summary>
        Private __host As IEntityImplementationHost
        ''' <summary>
        ''' A later call replaces the earlier host.
        ''' </summary>
        Private Sub Initialize(ByVal host As IEntityImplementationHost) _
            Implements IEntityImplementation.Initialize
            
            __host = host
        End Sub
        
        ''' <summary>
        ''' Runs the base notification first, then relays the same name to the host; every scalar
        ''' setter arrives here through ReportPropertyChanged.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If __host IsNot Nothing Then __host.RaisePropertyChanged(propertyName)
        End Sub
    End Class
End Namespace
