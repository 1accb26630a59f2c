Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RockClockDatabase1DataSet")>  _
Public Class RockClockDatabase1DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableRCAlarms As RCAlarmsDataTable
    
    Private tableRCSettings As RCSettingsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property RCAlarms() As RCAlarmsDataTable
        Get
            Return Me.tableRCAlarms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property RCSettings() As RCSettingsDataTable
        Get
            Return Me.tableRCSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RockClockDatabase1DataSet = CType(MyBase.Clone,RockClockDatabase1DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("RCAlarms")) Is Nothing) Then
                MyBase.Tables.Add(New RCAlarmsDataTable(ds.Tables("RCAlarms")))
            End If
            If (Not (ds.Tables("RCSettings")) Is Nothing) Then
                MyBase.Tables.Add(New RCSettingsDataTable(ds.Tables("RCSettings")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRCAlarms = CType(MyBase.Tables("RCAlarms"),RCAlarmsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRCAlarms) Is Nothing) Then
                Me.tableRCAlarms.InitVars
            End If
        End If
        Me.tableRCSettings = CType(MyBase.Tables("RCSettings"),RCSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRCSettings) Is Nothing) Then
                Me.tableRCSettings.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "RockClockDatabase1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RockClockDatabase1DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRCAlarms = New RCAlarmsDataTable
        MyBase.Tables.Add(Me.tableRCAlarms)
        Me.tableRCSettings = New RCSettingsDataTable
        MyBase.Tables.Add(Me.tableRCSettings)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRCAlarms() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRCSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As RockClockDatabase1DataSet = New RockClockDatabase1DataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    Public Delegate Sub RCAlarmsRowChangeEventHandler(ByVal sender As Object, ByVal e As RCAlarmsRowChangeEvent)
    
    Public Delegate Sub RCSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As RCSettingsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class RCAlarmsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RCAlarmsRow)
        
        Private columnAlarmID As Global.System.Data.DataColumn
        
        Private columnAlarm_Name As Global.System.Data.DataColumn
        
        Private columnSetHour As Global.System.Data.DataColumn
        
        Private columnSetMin As Global.System.Data.DataColumn
        
        Private columnActive As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RCAlarms"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlarmIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarmID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Alarm_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarm_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetHourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetHour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RCAlarmsRow
            Get
                Return CType(Me.Rows(index),RCAlarmsRow)
            End Get
        End Property
        
        Public Event RCAlarmsRowChanging As RCAlarmsRowChangeEventHandler
        
        Public Event RCAlarmsRowChanged As RCAlarmsRowChangeEventHandler
        
        Public Event RCAlarmsRowDeleting As RCAlarmsRowChangeEventHandler
        
        Public Event RCAlarmsRowDeleted As RCAlarmsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRCAlarmsRow(ByVal row As RCAlarmsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRCAlarmsRow(ByVal Alarm_Name As String, ByVal SetHour As Integer, ByVal SetMin As Integer, ByVal Active As Byte) As RCAlarmsRow
            Dim rowRCAlarmsRow As RCAlarmsRow = CType(Me.NewRow,RCAlarmsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Alarm_Name, SetHour, SetMin, Active}
            rowRCAlarmsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRCAlarmsRow)
            Return rowRCAlarmsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAlarmID(ByVal AlarmID As Integer) As RCAlarmsRow
            Return CType(Me.Rows.Find(New Object() {AlarmID}),RCAlarmsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RCAlarmsDataTable = CType(MyBase.Clone,RCAlarmsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RCAlarmsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAlarmID = MyBase.Columns("AlarmID")
            Me.columnAlarm_Name = MyBase.Columns("Alarm Name")
            Me.columnSetHour = MyBase.Columns("SetHour")
            Me.columnSetMin = MyBase.Columns("SetMin")
            Me.columnActive = MyBase.Columns("Active")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAlarmID = New Global.System.Data.DataColumn("AlarmID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarmID)
            Me.columnAlarm_Name = New Global.System.Data.DataColumn("Alarm Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarm_Name)
            Me.columnSetHour = New Global.System.Data.DataColumn("SetHour", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetHour)
            Me.columnSetMin = New Global.System.Data.DataColumn("SetMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetMin)
            Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAlarmID}, true))
            Me.columnAlarmID.AutoIncrement = true
            Me.columnAlarmID.AutoIncrementSeed = -1
            Me.columnAlarmID.AutoIncrementStep = -1
            Me.columnAlarmID.AllowDBNull = false
            Me.columnAlarmID.ReadOnly = true
            Me.columnAlarmID.Unique = true
            Me.columnAlarm_Name.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRCAlarmsRow() As RCAlarmsRow
            Return CType(Me.NewRow,RCAlarmsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RCAlarmsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RCAlarmsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RCAlarmsRowChangedEvent) Is Nothing) Then
                RaiseEvent RCAlarmsRowChanged(Me, New RCAlarmsRowChangeEvent(CType(e.Row,RCAlarmsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RCAlarmsRowChangingEvent) Is Nothing) Then
                RaiseEvent RCAlarmsRowChanging(Me, New RCAlarmsRowChangeEvent(CType(e.Row,RCAlarmsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RCAlarmsRowDeletedEvent) Is Nothing) Then
                RaiseEvent RCAlarmsRowDeleted(Me, New RCAlarmsRowChangeEvent(CType(e.Row,RCAlarmsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RCAlarmsRowDeletingEvent) Is Nothing) Then
                RaiseEvent RCAlarmsRowDeleting(Me, New RCAlarmsRowChangeEvent(CType(e.Row,RCAlarmsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRCAlarmsRow(ByVal row As RCAlarmsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As RockClockDatabase1DataSet = New RockClockDatabase1DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RCAlarmsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class RCSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RCSettingsRow)
        
        Private columnSetID As Global.System.Data.DataColumn
        
        Private columnSetName As Global.System.Data.DataColumn
        
        Private columnShowActive As Global.System.Data.DataColumn
        
        Private columnShowDOW As Global.System.Data.DataColumn
        
        Private columnShowDate As Global.System.Data.DataColumn
        
        Private columnSetColour As Global.System.Data.DataColumn
        
        Private columnSetAlmSound As Global.System.Data.DataColumn
        
        Private columnSetAlmSound2 As Global.System.Data.DataColumn
        
        Private columnSetAlmSound3 As Global.System.Data.DataColumn
        
        Private columnSetAlmSound4 As Global.System.Data.DataColumn
        
        Private columnVibrate As Global.System.Data.DataColumn
        
        Private columnShowNext As Global.System.Data.DataColumn
        
        Private columnSnoozeTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RCSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowDOWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowDOW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetAlmSoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetAlmSound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetAlmSound2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetAlmSound2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetAlmSound3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetAlmSound3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetAlmSound4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetAlmSound4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VibrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVibrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowNextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowNext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnoozeTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnoozeTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RCSettingsRow
            Get
                Return CType(Me.Rows(index),RCSettingsRow)
            End Get
        End Property
        
        Public Event RCSettingsRowChanging As RCSettingsRowChangeEventHandler
        
        Public Event RCSettingsRowChanged As RCSettingsRowChangeEventHandler
        
        Public Event RCSettingsRowDeleting As RCSettingsRowChangeEventHandler
        
        Public Event RCSettingsRowDeleted As RCSettingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRCSettingsRow(ByVal row As RCSettingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRCSettingsRow(ByVal SetName As String, ByVal ShowActive As Byte, ByVal ShowDOW As Byte, ByVal ShowDate As Byte, ByVal SetColour As Byte, ByVal SetAlmSound As String, ByVal SetAlmSound2 As String, ByVal SetAlmSound3 As String, ByVal SetAlmSound4 As String, ByVal Vibrate As Byte, ByVal ShowNext As Byte, ByVal SnoozeTime As Integer) As RCSettingsRow
            Dim rowRCSettingsRow As RCSettingsRow = CType(Me.NewRow,RCSettingsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SetName, ShowActive, ShowDOW, ShowDate, SetColour, SetAlmSound, SetAlmSound2, SetAlmSound3, SetAlmSound4, Vibrate, ShowNext, SnoozeTime}
            rowRCSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRCSettingsRow)
            Return rowRCSettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySetID(ByVal SetID As Integer) As RCSettingsRow
            Return CType(Me.Rows.Find(New Object() {SetID}),RCSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RCSettingsDataTable = CType(MyBase.Clone,RCSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RCSettingsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSetID = MyBase.Columns("SetID")
            Me.columnSetName = MyBase.Columns("SetName")
            Me.columnShowActive = MyBase.Columns("ShowActive")
            Me.columnShowDOW = MyBase.Columns("ShowDOW")
            Me.columnShowDate = MyBase.Columns("ShowDate")
            Me.columnSetColour = MyBase.Columns("SetColour")
            Me.columnSetAlmSound = MyBase.Columns("SetAlmSound")
            Me.columnSetAlmSound2 = MyBase.Columns("SetAlmSound2")
            Me.columnSetAlmSound3 = MyBase.Columns("SetAlmSound3")
            Me.columnSetAlmSound4 = MyBase.Columns("SetAlmSound4")
            Me.columnVibrate = MyBase.Columns("Vibrate")
            Me.columnShowNext = MyBase.Columns("ShowNext")
            Me.columnSnoozeTime = MyBase.Columns("SnoozeTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSetID = New Global.System.Data.DataColumn("SetID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetID)
            Me.columnSetName = New Global.System.Data.DataColumn("SetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetName)
            Me.columnShowActive = New Global.System.Data.DataColumn("ShowActive", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowActive)
            Me.columnShowDOW = New Global.System.Data.DataColumn("ShowDOW", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowDOW)
            Me.columnShowDate = New Global.System.Data.DataColumn("ShowDate", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowDate)
            Me.columnSetColour = New Global.System.Data.DataColumn("SetColour", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetColour)
            Me.columnSetAlmSound = New Global.System.Data.DataColumn("SetAlmSound", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetAlmSound)
            Me.columnSetAlmSound2 = New Global.System.Data.DataColumn("SetAlmSound2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetAlmSound2)
            Me.columnSetAlmSound3 = New Global.System.Data.DataColumn("SetAlmSound3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetAlmSound3)
            Me.columnSetAlmSound4 = New Global.System.Data.DataColumn("SetAlmSound4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetAlmSound4)
            Me.columnVibrate = New Global.System.Data.DataColumn("Vibrate", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVibrate)
            Me.columnShowNext = New Global.System.Data.DataColumn("ShowNext", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowNext)
            Me.columnSnoozeTime = New Global.System.Data.DataColumn("SnoozeTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSnoozeTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSetID}, true))
            Me.columnSetID.AutoIncrement = true
            Me.columnSetID.AutoIncrementSeed = -1
            Me.columnSetID.AutoIncrementStep = -1
            Me.columnSetID.AllowDBNull = false
            Me.columnSetID.ReadOnly = true
            Me.columnSetID.Unique = true
            Me.columnSetName.MaxLength = 20
            Me.columnSetAlmSound.MaxLength = 255
            Me.columnSetAlmSound2.MaxLength = 255
            Me.columnSetAlmSound3.MaxLength = 255
            Me.columnSetAlmSound4.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRCSettingsRow() As RCSettingsRow
            Return CType(Me.NewRow,RCSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RCSettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RCSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RCSettingsRowChangedEvent) Is Nothing) Then
                RaiseEvent RCSettingsRowChanged(Me, New RCSettingsRowChangeEvent(CType(e.Row,RCSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RCSettingsRowChangingEvent) Is Nothing) Then
                RaiseEvent RCSettingsRowChanging(Me, New RCSettingsRowChangeEvent(CType(e.Row,RCSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RCSettingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent RCSettingsRowDeleted(Me, New RCSettingsRowChangeEvent(CType(e.Row,RCSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RCSettingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent RCSettingsRowDeleting(Me, New RCSettingsRowChangeEvent(CType(e.Row,RCSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRCSettingsRow(ByVal row As RCSettingsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As RockClockDatabase1DataSet = New RockClockDatabase1DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RCSettingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RCAlarmsRow
        Inherits Global.System.Data.DataRow
        
        Private tableRCAlarms As RCAlarmsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRCAlarms = CType(Me.Table,RCAlarmsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlarmID() As Integer
            Get
                Return CType(Me(Me.tableRCAlarms.AlarmIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRCAlarms.AlarmIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alarm_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCAlarms.Alarm_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alarm Name' in table 'RCAlarms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCAlarms.Alarm_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetHour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRCAlarms.SetHourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetHour' in table 'RCAlarms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCAlarms.SetHourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRCAlarms.SetMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetMin' in table 'RCAlarms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCAlarms.SetMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRCAlarms.ActiveColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'RCAlarms' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCAlarms.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlarm_NameNull() As Boolean
            Return Me.IsNull(Me.tableRCAlarms.Alarm_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlarm_NameNull()
            Me(Me.tableRCAlarms.Alarm_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetHourNull() As Boolean
            Return Me.IsNull(Me.tableRCAlarms.SetHourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetHourNull()
            Me(Me.tableRCAlarms.SetHourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetMinNull() As Boolean
            Return Me.IsNull(Me.tableRCAlarms.SetMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetMinNull()
            Me(Me.tableRCAlarms.SetMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tableRCAlarms.ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActiveNull()
            Me(Me.tableRCAlarms.ActiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RCSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private tableRCSettings As RCSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRCSettings = CType(Me.Table,RCSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetID() As Integer
            Get
                Return CType(Me(Me.tableRCSettings.SetIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRCSettings.SetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.SetNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetName' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.SetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowActive() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.ShowActiveColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowActive' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.ShowActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowDOW() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.ShowDOWColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowDOW' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.ShowDOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowDate() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.ShowDateColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowDate' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.ShowDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetColour() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.SetColourColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetColour' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.SetColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetAlmSound() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.SetAlmSoundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetAlmSound' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.SetAlmSoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetAlmSound2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.SetAlmSound2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetAlmSound2' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.SetAlmSound2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetAlmSound3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.SetAlmSound3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetAlmSound3' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.SetAlmSound3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetAlmSound4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.SetAlmSound4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetAlmSound4' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.SetAlmSound4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vibrate() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.VibrateColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vibrate' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.VibrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowNext() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.ShowNextColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowNext' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.ShowNextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SnoozeTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRCSettings.SnoozeTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SnoozeTime' in table 'RCSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRCSettings.SnoozeTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetNameNull() As Boolean
            Return Me.IsNull(Me.tableRCSettings.SetNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetNameNull()
            Me(Me.tableRCSettings.SetNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowActiveNull() As Boolean
            Return Me.IsNull(Me.tableRCSettings.ShowActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowActiveNull()
            Me(Me.tableRCSettings.ShowActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowDOWNull() As Boolean
            Return Me.IsNull(Me.tableRCSettings.ShowDOWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowDOWNull()
            Me(Me.tableRCSettings.ShowDOWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowDateNull() As Boolean
            Return Me.IsNull(Me.tableRCSettings.ShowDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowDateNull()
            Me(Me.tableRCSettings.ShowDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetColourNull() As Boolean
            Return Me.IsNull(Me.tableRCSettings.SetColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetColourNull()
            Me(Me.tableRCSettings.SetColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetAlmSoundNull() As Boolean
            Return Me.IsNull(Me.tableRCSettings.SetAlmSoundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetAlmSoundNull()
            Me(Me.tableRCSettings.SetAlmSoundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetAlmSound2Null() As Boolean
            Return Me.IsNull(Me.tableRCSettings.SetAlmSound2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetAlmSound2Null()
            Me(Me.tableRCSettings.SetAlmSound2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetAlmSound3Null() As Boolean
            Return Me.IsNull(Me.tableRCSettings.SetAlmSound3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetAlmSound3Null()
            Me(Me.tableRCSettings.SetAlmSound3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetAlmSound4Null() As Boolean
            Return Me.IsNull(Me.tableRCSettings.SetAlmSound4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetAlmSound4Null()
            Me(Me.tableRCSettings.SetAlmSound4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVibrateNull() As Boolean
            Return Me.IsNull(Me.tableRCSettings.VibrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVibrateNull()
            Me(Me.tableRCSettings.VibrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowNextNull() As Boolean
            Return Me.IsNull(Me.tableRCSettings.ShowNextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowNextNull()
            Me(Me.tableRCSettings.ShowNextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnoozeTimeNull() As Boolean
            Return Me.IsNull(Me.tableRCSettings.SnoozeTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnoozeTimeNull()
            Me(Me.tableRCSettings.SnoozeTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class RCAlarmsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RCAlarmsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RCAlarmsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RCAlarmsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class RCSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RCSettingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RCSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RCSettingsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
