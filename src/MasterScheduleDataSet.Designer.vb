Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("MasterScheduleDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class MasterScheduleDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMasterSchedule As MasterScheduleDataTable
    
    Private tableMasterScheduleColumn As MasterScheduleColumnDataTable
    
    Private tableScheduleResource As ScheduleResourceDataTable
    
    Private tableAppointment As AppointmentDataTable
    
    Private tableMasterScheduleUpdateHistory As MasterScheduleUpdateHistoryDataTable
    
    Private relationFK_MasterScheduleColumn_MasterSchedule As Global.System.Data.DataRelation
    
    Private relationFK_MasterScheduleColumn_ScheduleResource As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("MasterSchedule")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleDataTable(ds.Tables("MasterSchedule")))
            End If
            If (Not (ds.Tables("MasterScheduleColumn")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleColumnDataTable(ds.Tables("MasterScheduleColumn")))
            End If
            If (Not (ds.Tables("ScheduleResource")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleResourceDataTable(ds.Tables("ScheduleResource")))
            End If
            If (Not (ds.Tables("Appointment")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentDataTable(ds.Tables("Appointment")))
            End If
            If (Not (ds.Tables("MasterScheduleUpdateHistory")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleUpdateHistoryDataTable(ds.Tables("MasterScheduleUpdateHistory")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterSchedule() As MasterScheduleDataTable
        Get
            Return Me.tableMasterSchedule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterScheduleColumn() As MasterScheduleColumnDataTable
        Get
            Return Me.tableMasterScheduleColumn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ScheduleResource() As ScheduleResourceDataTable
        Get
            Return Me.tableScheduleResource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Appointment() As AppointmentDataTable
        Get
            Return Me.tableAppointment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterScheduleUpdateHistory() As MasterScheduleUpdateHistoryDataTable
        Get
            Return Me.tableMasterScheduleUpdateHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MasterScheduleDataSet = CType(MyBase.Clone,MasterScheduleDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("MasterSchedule")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleDataTable(ds.Tables("MasterSchedule")))
            End If
            If (Not (ds.Tables("MasterScheduleColumn")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleColumnDataTable(ds.Tables("MasterScheduleColumn")))
            End If
            If (Not (ds.Tables("ScheduleResource")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleResourceDataTable(ds.Tables("ScheduleResource")))
            End If
            If (Not (ds.Tables("Appointment")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentDataTable(ds.Tables("Appointment")))
            End If
            If (Not (ds.Tables("MasterScheduleUpdateHistory")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleUpdateHistoryDataTable(ds.Tables("MasterScheduleUpdateHistory")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMasterSchedule = CType(MyBase.Tables("MasterSchedule"),MasterScheduleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterSchedule) Is Nothing) Then
                Me.tableMasterSchedule.InitVars
            End If
        End If
        Me.tableMasterScheduleColumn = CType(MyBase.Tables("MasterScheduleColumn"),MasterScheduleColumnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterScheduleColumn) Is Nothing) Then
                Me.tableMasterScheduleColumn.InitVars
            End If
        End If
        Me.tableScheduleResource = CType(MyBase.Tables("ScheduleResource"),ScheduleResourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScheduleResource) Is Nothing) Then
                Me.tableScheduleResource.InitVars
            End If
        End If
        Me.tableAppointment = CType(MyBase.Tables("Appointment"),AppointmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointment) Is Nothing) Then
                Me.tableAppointment.InitVars
            End If
        End If
        Me.tableMasterScheduleUpdateHistory = CType(MyBase.Tables("MasterScheduleUpdateHistory"),MasterScheduleUpdateHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterScheduleUpdateHistory) Is Nothing) Then
                Me.tableMasterScheduleUpdateHistory.InitVars
            End If
        End If
        Me.relationFK_MasterScheduleColumn_MasterSchedule = Me.Relations("FK_MasterScheduleColumn_MasterSchedule")
        Me.relationFK_MasterScheduleColumn_ScheduleResource = Me.Relations("FK_MasterScheduleColumn_ScheduleResource")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "MasterScheduleDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MasterScheduleDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMasterSchedule = New MasterScheduleDataTable()
        MyBase.Tables.Add(Me.tableMasterSchedule)
        Me.tableMasterScheduleColumn = New MasterScheduleColumnDataTable()
        MyBase.Tables.Add(Me.tableMasterScheduleColumn)
        Me.tableScheduleResource = New ScheduleResourceDataTable()
        MyBase.Tables.Add(Me.tableScheduleResource)
        Me.tableAppointment = New AppointmentDataTable()
        MyBase.Tables.Add(Me.tableAppointment)
        Me.tableMasterScheduleUpdateHistory = New MasterScheduleUpdateHistoryDataTable()
        MyBase.Tables.Add(Me.tableMasterScheduleUpdateHistory)
        Me.relationFK_MasterScheduleColumn_MasterSchedule = New Global.System.Data.DataRelation("FK_MasterScheduleColumn_MasterSchedule", New Global.System.Data.DataColumn() {Me.tableMasterSchedule.IdColumn}, New Global.System.Data.DataColumn() {Me.tableMasterScheduleColumn.MS_IdColumn}, false)
        Me.relationFK_MasterScheduleColumn_MasterSchedule.Nested = true
        Me.Relations.Add(Me.relationFK_MasterScheduleColumn_MasterSchedule)
        Me.relationFK_MasterScheduleColumn_ScheduleResource = New Global.System.Data.DataRelation("FK_MasterScheduleColumn_ScheduleResource", New Global.System.Data.DataColumn() {Me.tableScheduleResource.Resource_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMasterScheduleColumn.SR_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterScheduleColumn_ScheduleResource)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMasterSchedule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMasterScheduleColumn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeScheduleResource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAppointment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMasterScheduleUpdateHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As MasterScheduleDataSet = New MasterScheduleDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MasterScheduleRowChangeEventHandler(ByVal sender As Object, ByVal e As MasterScheduleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MasterScheduleColumnRowChangeEventHandler(ByVal sender As Object, ByVal e As MasterScheduleColumnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ScheduleResourceRowChangeEventHandler(ByVal sender As Object, ByVal e As ScheduleResourceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AppointmentRowChangeEventHandler(ByVal sender As Object, ByVal e As AppointmentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MasterScheduleUpdateHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As MasterScheduleUpdateHistoryRowChangeEvent)
    
    Public Sub FillMasterScheduleDataByClinicId(ByVal ClinicID As Global.System.Guid)
        Dim masterScheduleAdapter As New MasterScheduleDataSetTableAdapters.MasterScheduleTableAdapter()
        Dim masterScheduleColumnAdapter As New MasterScheduleDataSetTableAdapters.MasterScheduleColumnTableAdapter()
        Dim appointmentAdapter As New MasterScheduleDataSetTableAdapters.AppointmentTableAdapter()
        Dim scheduleResourceAdapter As New MasterScheduleDataSetTableAdapters.ScheduleResourceTableAdapter()
        Dim updateHistoryAdapter As New MasterScheduleDataSetTableAdapters.MasterScheduleUpdateHistoryTableAdapter()
        masterScheduleAdapter.FillByClinicID(Me.MasterSchedule, ClinicID)
        masterScheduleColumnAdapter.FillByClinicID(Me.MasterScheduleColumn, ClinicID)
        appointmentAdapter.FillByClinicId(Me.Appointment, ClinicID)
        scheduleResourceAdapter.FillByClinicID(Me.ScheduleResource, ClinicID)
        updateHistoryAdapter.FillByClinicID(Me.MasterScheduleUpdateHistory, ClinicID)
    End Sub
    
    Public Sub FillMasterScheduleDataByClinicIdAndDateRange(ByVal ClinicID As Global.System.Guid, ByVal StartDate As Date, ByVal EndDate As Date)
        Dim masterScheduleAdapter As New MasterScheduleDataSetTableAdapters.MasterScheduleTableAdapter()
        Dim masterScheduleColumnAdapter As New MasterScheduleDataSetTableAdapters.MasterScheduleColumnTableAdapter()
        Dim appointmentAdapter As New MasterScheduleDataSetTableAdapters.AppointmentTableAdapter()
        Dim scheduleResourceAdapter As New MasterScheduleDataSetTableAdapters.ScheduleResourceTableAdapter()
        Dim updateHistoryAdapter As New MasterScheduleDataSetTableAdapters.MasterScheduleUpdateHistoryTableAdapter()
        masterScheduleAdapter.FillByClinicIDAndDateRange(Me.MasterSchedule, ClinicID, CStr(StartDate), CStr(EndDate))
        masterScheduleColumnAdapter.FillByClinicIDAndDateRange(Me.MasterScheduleColumn, ClinicID, StartDate, EndDate)
        appointmentAdapter.FillByClinicIDAndDateRange(Me.Appointment, ClinicID, CStr(StartDate), CStr(EndDate))
        scheduleResourceAdapter.FillByClinicID(Me.ScheduleResource, ClinicID)
        updateHistoryAdapter.FillByClinicID(Me.MasterScheduleUpdateHistory, ClinicID)
    End Sub
    
    Public Overridable Sub SaveMasterScheduleDataSet()
        Dim masterScheduleAdapter As New MasterScheduleDataSetTableAdapters.MasterScheduleTableAdapter()
        Dim masterScheduleColumnAdapter As New MasterScheduleDataSetTableAdapters.MasterScheduleColumnTableAdapter()
        Dim rows As Global.System.Data.DataRow()
        Dim scheduleResourceAdapter As New MasterScheduleDataSetTableAdapters.ScheduleResourceTableAdapter()
        Dim appointmentAdapter As New MasterScheduleDataSetTableAdapters.AppointmentTableAdapter()
        Dim updateHistoryAdapter As New MasterScheduleDataSetTableAdapters.MasterScheduleUpdateHistoryTableAdapter()
        rows = Me.MasterScheduleUpdateHistory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        updateHistoryAdapter.Update(rows)
        rows = Me.MasterScheduleColumn.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        masterScheduleColumnAdapter.Update(rows)
        rows = Me.MasterSchedule.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        masterScheduleAdapter.Update(rows)
        rows = Me.MasterSchedule.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        masterScheduleAdapter.Update(rows)
        rows = Me.ScheduleResource.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        scheduleResourceAdapter.Update(rows)
        rows = Me.MasterScheduleColumn.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        masterScheduleColumnAdapter.Update(rows)
        rows = Me.ScheduleResource.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        scheduleResourceAdapter.Update(rows)
        rows = Me.Appointment.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
        appointmentAdapter.Update(rows)
        rows = Me.Appointment.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added Or Global.System.Data.DataViewRowState.ModifiedCurrent)
        appointmentAdapter.Update(rows)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MasterScheduleDataTable
        Inherits Global.System.Data.TypedTableBase(Of MasterScheduleRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnCln_ID As Global.System.Data.DataColumn
        
        Private columnClosedReason As Global.System.Data.DataColumn
        
        Private columnHolidayName As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnMasterScheduleDt As Global.System.Data.DataColumn
        
        Private columnOpenTime As Global.System.Data.DataColumn
        
        Private columnCloseTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MasterSchedule"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MasterScheduleRowChanging As MasterScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MasterScheduleRowChanged As MasterScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MasterScheduleRowDeleting As MasterScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MasterScheduleRowDeleted As MasterScheduleRowChangeEventHandler
        
    End Class
    
End Class
