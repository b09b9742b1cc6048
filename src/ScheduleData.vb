''' <summary>
''' Data Service class that includes queries and changeset pipeline(s).
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
<Global.System.Diagnostics.DebuggerNonUserCode>
Public Class ScheduleData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ScheduleData, ScheduleData.DetailsClass)

    ''' <summary>
    ''' The constructor is empty and hidden from editor IntelliSense. All state sits in the
    ''' framework base class and in the nested DetailsClass, not in fields of this class.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
    Public Sub New()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Public ReadOnly Property Schedules As Microsoft.LightSwitch.Framework.EntitySet(Of Schedule1)
        Get
            ' The value is not stored on this class. GetValue uses the shared Schedules entry as a
            ' key, and that entry's stub hands the framework the _Schedules field of the details
            ' instance. The entity set returned therefore lives in DetailsClass.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ScheduleData, ScheduleData.DetailsClass).GetValue(Of Schedule1)(Me, ScheduleData.DetailsClass.PropertySetProperties.Schedules)
        End Get
    End Property

    ''' <summary>
    ''' Looks up a schedule by Id by enumerating the filtered Schedules set. The first row the
    ''' filter yields is returned from inside the loop, so later matching rows are never read and no
    ''' check is made for duplicates.
    ''' </summary>
    Public Function Schedules_Single(ByVal Id As Global.System.Nullable(Of Integer)) As Schedule1

        For Each schedule In (
            From row In Me.Schedules
            Where row.Id = Id)

            Return schedule

        Next


        ' Reached only when the filter yields no rows. In that case the loop body never runs and
        ' the caller gets Nothing instead of an exception.
        Return Nothing

    End Function


    ''' <summary>
    ''' Uses the same query and loop as Schedules_Single, so the two return the same row for the
    ''' same Id. For example, with rows whose Ids are 3, 5 and 5, passing 5 returns the first of the
    ''' two rows with Id 5, and passing 7 returns Nothing.
    ''' </summary>
    Public Function Schedules_SingleOrDefault(ByVal Id As Global.System.Nullable(Of Integer)) As Schedule1

        For Each schedule In (
            From row In Me.Schedules
            Where row.Id = Id)
            Return schedule
        Next

        Return Nothing

    End Function

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ScheduleData, ScheduleData.DetailsClass, ScheduleData.DetailsClass.PropertySet, ScheduleData.DetailsClass.MethodSet)

        ''' <summary>
        ''' Per-instance storage for the Schedules entity set. It is reached only through
        ''' _Schedules_Stub in PropertySetProperties, which is how the framework's GetValue in the
        ''' outer class finds it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Schedules As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Data

        ''' <summary>
        ''' Per-instance storage for the Schedules_Single query method. The framework reaches it
        ''' only through _Schedules_Single_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Schedules_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Data

        ''' <summary>
        ''' Per-instance storage for the Schedules_SingleOrDefault query method. The framework
        ''' reaches it only through _Schedules_SingleOrDefault_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Schedules_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Data

        ''' <summary>
        ''' Reading a Shared ReadOnly field runs the type initializer of its class. These two reads
        ''' therefore build every entry in MethodSetProperties and PropertySetProperties before
        ''' DetailsClass is used. The local variables are not used afterwards.
        ''' </summary>
        Shared Sub New()
            ' This read alone also builds the Schedules_SingleOrDefault entry, because
            ' initializing MethodSetProperties creates both of its shared fields together.
            Dim methodEntry As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Entry = ScheduleData.DetailsClass.MethodSetProperties.Schedules_Single
            Dim propertyEntry As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Entry = ScheduleData.DetailsClass.PropertySetProperties.Schedules
        End Sub

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows the base Methods property so callers see the concrete MethodSet type and can
        ''' reach the named query methods without a cast.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As ScheduleData.DetailsClass.MethodSet
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Shadows the base Properties property so callers see the concrete PropertySet type and
        ''' its Schedules member directly.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As ScheduleData.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Public NotInheritable Class MethodSet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServiceMethodSet(Of ScheduleData, ScheduleData.DetailsClass)

            Public Sub New()
            End Sub

            Public ReadOnly Property Schedules_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1)
                Get
                    ' GetItem looks up the method by its shared entry. TryCast yields Nothing,
                    ' rather than throwing, if the stored item is not a query method of this
                    ' shape.
                    Return TryCast(MyBase.GetItem(ScheduleData.DetailsClass.MethodSetProperties.Schedules_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1))
                End Get
            End Property

            Public ReadOnly Property Schedules_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1)
                Get
                    ' Uses the same lookup as Schedules_Single but keyed by the
                    ' Schedules_SingleOrDefault entry, so each property reaches its own backing
                    ' field.
                    Return TryCast(MyBase.GetItem(ScheduleData.DetailsClass.MethodSetProperties.Schedules_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1))
                End Get
            End Property
        End Class

        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServicePropertySet(Of ScheduleData, ScheduleData.DetailsClass)

            Public Sub New()
            End Sub

            Public ReadOnly Property Schedules As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ScheduleData, ScheduleData.DetailsClass, Schedule1)
                Get
                    ' Looks up the entity set through the same shared Schedules entry that the
                    ' outer Schedules property passes to GetValue. Both paths therefore resolve to
                    ' the single _Schedules field. TryCast gives Nothing on a type mismatch.
                    Return TryCast(MyBase.GetItem(ScheduleData.DetailsClass.PropertySetProperties.Schedules), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ScheduleData, ScheduleData.DetailsClass, Schedule1))
                End Get
            End Property
        End Class

        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Friend Class MethodSetProperties

            ''' <summary>
            ''' Pairs the member name "Schedules_Single" with a stub delegate. The framework uses
            ''' this shared entry to locate the per-instance _Schedules_Single field of any
            ''' DetailsClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Schedules_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Entry("Schedules_Single", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ScheduleData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Data)(AddressOf _Schedules_Single_Stub))

            ''' <summary>
            ''' Pairs the member name "Schedules_SingleOrDefault" with its own stub. The name string
            ''' and the stub must both point to the same member, or lookups would reach the wrong
            ''' field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Schedules_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Entry("Schedules_SingleOrDefault", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ScheduleData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Data)(AddressOf _Schedules_SingleOrDefault_Stub))

            Public Sub New()
            End Sub

            ''' <summary>
            ''' Passes the callback the details instance d and its _Schedules_Single field, and
            ''' forwards sf unchanged. This lets framework code act on a private field it cannot
            ''' name.
            ''' </summary>
            Private Shared Sub _Schedules_Single_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ScheduleData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Data), ByVal d As ScheduleData.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Schedules_Single, sf)
            End Sub

            ''' <summary>
            ''' Passes the callback the _Schedules_SingleOrDefault field of d in the same way. sf is
            ''' forwarded untouched.
            ''' </summary>
            Private Shared Sub _Schedules_SingleOrDefault_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ScheduleData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Data), ByVal d As ScheduleData.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Schedules_SingleOrDefault, sf)
            End Sub
        End Class

        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Pairs the name "Schedules" with its stub. This is the entry that the outer Schedules
            ''' property, PropertySet.Schedules and the shared constructor all use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Schedules As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Entry = New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Entry("Schedules", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ScheduleData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Data)(AddressOf _Schedules_Stub))

            Public Sub New()
            End Sub

            Private Shared Sub _Schedules_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ScheduleData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ScheduleData, ScheduleData.DetailsClass, Schedule1).Data), ByVal d As ScheduleData.DetailsClass, ByVal sf As Object)
                ' Passes the callback the _Schedules field of d, which holds the entity set data
                ' the outer class reads through GetValue.
                c.Invoke(d, d._Schedules, sf)
            End Sub
        End Class
    End Class
End Class
