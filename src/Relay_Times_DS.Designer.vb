Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Relay_Times_DS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Relay_Times_DS
    Inherits Global.System.Data.DataSet
    
    Private tableRelay_Times_Table As Relay_Times_TableDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            If (Not (ds.Tables("Relay_Times_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Relay_Times_TableDataTable(ds.Tables("Relay_Times_Table")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Relay_Times_Table() As Relay_Times_TableDataTable
        Get
            Return Me.tableRelay_Times_Table
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Relay_Times_DS = CType(MyBase.Clone,Relay_Times_DS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Relay_Times_Table")) Is Nothing) Then
                MyBase.Tables.Add(New Relay_Times_TableDataTable(ds.Tables("Relay_Times_Table")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRelay_Times_Table = CType(MyBase.Tables("Relay_Times_Table"),Relay_Times_TableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelay_Times_Table) Is Nothing) Then
                Me.tableRelay_Times_Table.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Relay_Times_DS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Relay_Times_DS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRelay_Times_Table = New Relay_Times_TableDataTable()
        MyBase.Tables.Add(Me.tableRelay_Times_Table)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRelay_Times_Table() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Relay_Times_DS = New Relay_Times_DS()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub Relay_Times_TableRowChangeEventHandler(ByVal sender As Object, ByVal e As Relay_Times_TableRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Relay_Times_TableDataTable
        Inherits Global.System.Data.TypedTableBase(Of Relay_Times_TableRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnsun1on As Global.System.Data.DataColumn
        
        Private columnsun1off As Global.System.Data.DataColumn
        
        Private columnsun2on As Global.System.Data.DataColumn
        
        Private columnsun2off As Global.System.Data.DataColumn
        
        Private columnsat1on As Global.System.Data.DataColumn
        
        Private columnsat1off As Global.System.Data.DataColumn
        
        Private columnsat2on As Global.System.Data.DataColumn
        
        Private columnsat2off As Global.System.Data.DataColumn
        
        Private columnsun1on2 As Global.System.Data.DataColumn
        
        Private columnsun1off2 As Global.System.Data.DataColumn
        
        Private columnsun2on2 As Global.System.Data.DataColumn
        
        Private columnsun2off2 As Global.System.Data.DataColumn
        
        Private columnsat1on2 As Global.System.Data.DataColumn
        
        Private columnsat1off2 As Global.System.Data.DataColumn
        
        Private columnsat2on2 As Global.System.Data.DataColumn
        
        Private columnsat2off2 As Global.System.Data.DataColumn
        
        Private columnmon1on As Global.System.Data.DataColumn
        
        Private columnmon1off As Global.System.Data.DataColumn
        
        Private columnmon2on As Global.System.Data.DataColumn
        
        Private columnmon2off As Global.System.Data.DataColumn
        
        Private columntue1on As Global.System.Data.DataColumn
        
        Private columntue1off As Global.System.Data.DataColumn
        
        Private columntue2on As Global.System.Data.DataColumn
        
        Private columntue2off As Global.System.Data.DataColumn
        
        Private columnwed1on As Global.System.Data.DataColumn
        
        Private columnwed1off As Global.System.Data.DataColumn
        
        Private columnwed2on As Global.System.Data.DataColumn
        
        Private columnwed2off As Global.System.Data.DataColumn
        
        Private columnthu1on As Global.System.Data.DataColumn
        
        Private columnthu1off As Global.System.Data.DataColumn
        
        Private columnthu2on As Global.System.Data.DataColumn
        
        Private columnthu2off As Global.System.Data.DataColumn
        
        Private columnfri1on As Global.System.Data.DataColumn
        
        Private columnfri1off As Global.System.Data.DataColumn
        
        Private columnfri2on As Global.System.Data.DataColumn
        
        Private columnfri2off As Global.System.Data.DataColumn
        
        Private columnmon1on2 As Global.System.Data.DataColumn
        
        Private columnmon1off2 As Global.System.Data.DataColumn
        
        Private columnmon2on2 As Global.System.Data.DataColumn
        
        Private columnmon2off2 As Global.System.Data.DataColumn
        
        Private columntue1on2 As Global.System.Data.DataColumn
        
        Private columntue1off2 As Global.System.Data.DataColumn
        
        Private columntue2on2 As Global.System.Data.DataColumn
        
        Private columntue2off2 As Global.System.Data.DataColumn
        
        Private columnwed1on2 As Global.System.Data.DataColumn
        
        Private columnwed1off2 As Global.System.Data.DataColumn
        
        Private columnwed2on2 As Global.System.Data.DataColumn
        
        Private columnwed2off2 As Global.System.Data.DataColumn
        
        Private columnthu1on2 As Global.System.Data.DataColumn
        
        Private columnthu1off2 As Global.System.Data.DataColumn
        
        Private columnthu2on2 As Global.System.Data.DataColumn
        
        Private columnthu2off2 As Global.System.Data.DataColumn
        
        Private columnfri1on2 As Global.System.Data.DataColumn
        
        Private columnfri1off2 As Global.System.Data.DataColumn
        
        Private columnfri2on2 As Global.System.Data.DataColumn
        
        Private columnfri2off2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Relay_Times_Table"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sun1onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsun1on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sun1offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsun1off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sun2onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsun2on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sun2offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsun2off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sat1onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsat1on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sat1offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsat1off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sat2onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsat2on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sat2offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsat2off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sun1on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsun1on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sun1off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsun1off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sun2on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsun2on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sun2off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsun2off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sat1on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsat1on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sat1off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsat1off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sat2on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsat2on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sat2off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsat2off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mon1onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmon1on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mon1offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmon1off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mon2onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmon2on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mon2offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmon2off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tue1onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntue1on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tue1offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntue1off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tue2onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntue2on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tue2offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntue2off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wed1onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwed1on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wed1offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwed1off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wed2onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwed2on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wed2offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwed2off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property thu1onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthu1on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property thu1offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthu1off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property thu2onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthu2on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property thu2offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthu2off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fri1onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfri1on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fri1offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfri1off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fri2onColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfri2on
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fri2offColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfri2off
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mon1on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmon1on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mon1off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmon1off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mon2on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmon2on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mon2off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmon2off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tue1on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntue1on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tue1off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntue1off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tue2on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntue2on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tue2off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntue2off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wed1on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnwed1on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wed1off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnwed1off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wed2on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnwed2on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property wed2off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnwed2off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property thu1on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnthu1on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property thu1off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnthu1off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property thu2on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnthu2on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property thu2off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnthu2off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fri1on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfri1on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fri1off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfri1off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fri2on2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfri2on2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fri2off2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfri2off2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Relay_Times_TableRow
            Get
                Return CType(Me.Rows(index),Relay_Times_TableRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Relay_Times_TableRowChanging As Relay_Times_TableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Relay_Times_TableRowChanged As Relay_Times_TableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Relay_Times_TableRowDeleting As Relay_Times_TableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Relay_Times_TableRowDeleted As Relay_Times_TableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRelay_Times_TableRow(ByVal row As Relay_Times_TableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRelay_Times_TableRow(  _
                    ByVal sun1on As String,  _
                    ByVal sun1off As String,  _
                    ByVal sun2on As String,  _
                    ByVal sun2off As String,  _
                    ByVal sat1on As String,  _
                    ByVal sat1off As String,  _
                    ByVal sat2on As String,  _
                    ByVal sat2off As String,  _
                    ByVal sun1on2 As String,  _
                    ByVal sun1off2 As String,  _
                    ByVal sun2on2 As String,  _
                    ByVal sun2off2 As String,  _
                    ByVal sat1on2 As String,  _
                    ByVal sat1off2 As String,  _
                    ByVal sat2on2 As String,  _
                    ByVal sat2off2 As String,  _
                    ByVal mon1on As String,  _
                    ByVal mon1off As String,  _
                    ByVal mon2on As String,  _
                    ByVal mon2off As String,  _
                    ByVal tue1on As String,  _
                    ByVal tue1off As String,  _
                    ByVal tue2on As String,  _
                    ByVal tue2off As String,  _
                    ByVal wed1on As String,  _
                    ByVal wed1off As String,  _
                    ByVal wed2on As String,  _
                    ByVal wed2off As String,  _
                    ByVal thu1on As String,  _
                    ByVal thu1off As String,  _
                    ByVal thu2on As String,  _
                    ByVal thu2off As String,  _
                    ByVal fri1on As String,  _
                    ByVal fri1off As String,  _
                    ByVal fri2on As String,  _
                    ByVal fri2off As String,  _
                    ByVal mon1on2 As String,  _
                    ByVal mon1off2 As String,  _
                    ByVal mon2on2 As String,  _
                    ByVal mon2off2 As String,  _
                    ByVal tue1on2 As String,  _
                    ByVal tue1off2 As String,  _
                    ByVal tue2on2 As String,  _
                    ByVal tue2off2 As String,  _
                    ByVal wed1on2 As String,  _
                    ByVal wed1off2 As String,  _
                    ByVal wed2on2 As String,  _
                    ByVal wed2off2 As String,  _
                    ByVal thu1on2 As String,  _
                    ByVal thu1off2 As String,  _
                    ByVal thu2on2 As String,  _
                    ByVal thu2off2 As String,  _
                    ByVal fri1on2 As String,  _
                    ByVal fri1off2 As String,  _
                    ByVal fri2on2 As String,  _
                    ByVal fri2off2 As String) As Relay_Times_TableRow
            Dim rowRelay_Times_TableRow As Relay_Times_TableRow = CType(Me.NewRow,Relay_Times_TableRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, sun1on, sun1off, sun2on, sun2off, sat1on, sat1off, sat2on, sat2off, sun1on2, sun1off2, sun2on2, sun2off2, sat1on2, sat1off2, sat2on2, sat2off2, mon1on, mon1off, mon2on, mon2off, tue1on, tue1off, tue2on, tue2off, wed1on, wed1off, wed2on, wed2off, thu1on, thu1off, thu2on, thu2off, fri1on, fri1off, fri2on, fri2off, mon1on2, mon1off2, mon2on2, mon2off2, tue1on2, tue1off2, tue2on2, tue2off2, wed1on2, wed1off2, wed2on2, wed2off2, thu1on2, thu1off2, thu2on2, thu2off2, fri1on2, fri1off2, fri2on2, fri2off2}
            rowRelay_Times_TableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRelay_Times_TableRow)
            Return rowRelay_Times_TableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As Relay_Times_TableRow
            Return CType(Me.Rows.Find(New Object() {ID}),Relay_Times_TableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Relay_Times_TableDataTable = CType(MyBase.Clone,Relay_Times_TableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Relay_Times_TableDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnsun1on = MyBase.Columns("sun1on")
            Me.columnsun1off = MyBase.Columns("sun1off")
            Me.columnsun2on = MyBase.Columns("sun2on")
            Me.columnsun2off = MyBase.Columns("sun2off")
            Me.columnsat1on = MyBase.Columns("sat1on")
            Me.columnsat1off = MyBase.Columns("sat1off")
            Me.columnsat2on = MyBase.Columns("sat2on")
            Me.columnsat2off = MyBase.Columns("sat2off")
            Me.columnsun1on2 = MyBase.Columns("sun1on2")
            Me.columnsun1off2 = MyBase.Columns("sun1off2")
            Me.columnsun2on2 = MyBase.Columns("sun2on2")
            Me.columnsun2off2 = MyBase.Columns("sun2off2")
            Me.columnsat1on2 = MyBase.Columns("sat1on2")
            Me.columnsat1off2 = MyBase.Columns("sat1off2")
            Me.columnsat2on2 = MyBase.Columns("sat2on2")
            Me.columnsat2off2 = MyBase.Columns("sat2off2")
            Me.columnmon1on = MyBase.Columns("mon1on")
            Me.columnmon1off = MyBase.Columns("mon1off")
            Me.columnmon2on = MyBase.Columns("mon2on")
            Me.columnmon2off = MyBase.Columns("mon2off")
            Me.columntue1on = MyBase.Columns("tue1on")
            Me.columntue1off = MyBase.Columns("tue1off")
            Me.columntue2on = MyBase.Columns("tue2on")
            Me.columntue2off = MyBase.Columns("tue2off")
            Me.columnwed1on = MyBase.Columns("wed1on")
            Me.columnwed1off = MyBase.Columns("wed1off")
            Me.columnwed2on = MyBase.Columns("wed2on")
            Me.columnwed2off = MyBase.Columns("wed2off")
            Me.columnthu1on = MyBase.Columns("thu1on")
            Me.columnthu1off = MyBase.Columns("thu1off")
            Me.columnthu2on = MyBase.Columns("thu2on")
            Me.columnthu2off = MyBase.Columns("thu2off")
            Me.columnfri1on = MyBase.Columns("fri1on")
            Me.columnfri1off = MyBase.Columns("fri1off")
            Me.columnfri2on = MyBase.Columns("fri2on")
            Me.columnfri2off = MyBase.Columns("fri2off")
            Me.columnmon1on2 = MyBase.Columns("mon1on2")
            Me.columnmon1off2 = MyBase.Columns("mon1off2")
            Me.columnmon2on2 = MyBase.Columns("mon2on2")
            Me.columnmon2off2 = MyBase.Columns("mon2off2")
            Me.columntue1on2 = MyBase.Columns("tue1on2")
            Me.columntue1off2 = MyBase.Columns("tue1off2")
            Me.columntue2on2 = MyBase.Columns("tue2on2")
            Me.columntue2off2 = MyBase.Columns("tue2off2")
            Me.columnwed1on2 = MyBase.Columns("wed1on2")
            Me.columnwed1off2 = MyBase.Columns("wed1off2")
            Me.columnwed2on2 = MyBase.Columns("wed2on2")
            Me.columnwed2off2 = MyBase.Columns("wed2off2")
            Me.columnthu1on2 = MyBase.Columns("thu1on2")
            Me.columnthu1off2 = MyBase.Columns("thu1off2")
            Me.columnthu2on2 = MyBase.Columns("thu2on2")
            Me.columnthu2off2 = MyBase.Columns("thu2off2")
            Me.columnfri1on2 = MyBase.Columns("fri1on2")
            Me.columnfri1off2 = MyBase.Columns("fri1off2")
            Me.columnfri2on2 = MyBase.Columns("fri2on2")
            Me.columnfri2off2 = MyBase.Columns("fri2off2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnsun1on = New Global.System.Data.DataColumn("sun1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun1on)
            Me.columnsun1off = New Global.System.Data.DataColumn("sun1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun1off)
            Me.columnsun2on = New Global.System.Data.DataColumn("sun2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun2on)
            Me.columnsun2off = New Global.System.Data.DataColumn("sun2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun2off)
            Me.columnsat1on = New Global.System.Data.DataColumn("sat1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat1on)
            Me.columnsat1off = New Global.System.Data.DataColumn("sat1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat1off)
            Me.columnsat2on = New Global.System.Data.DataColumn("sat2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat2on)
            Me.columnsat2off = New Global.System.Data.DataColumn("sat2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat2off)
            Me.columnsun1on2 = New Global.System.Data.DataColumn("sun1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun1on2)
            Me.columnsun1off2 = New Global.System.Data.DataColumn("sun1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun1off2)
            Me.columnsun2on2 = New Global.System.Data.DataColumn("sun2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun2on2)
            Me.columnsun2off2 = New Global.System.Data.DataColumn("sun2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsun2off2)
            Me.columnsat1on2 = New Global.System.Data.DataColumn("sat1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat1on2)
            Me.columnsat1off2 = New Global.System.Data.DataColumn("sat1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat1off2)
            Me.columnsat2on2 = New Global.System.Data.DataColumn("sat2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat2on2)
            Me.columnsat2off2 = New Global.System.Data.DataColumn("sat2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsat2off2)
            Me.columnmon1on = New Global.System.Data.DataColumn("mon1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon1on)
            Me.columnmon1off = New Global.System.Data.DataColumn("mon1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon1off)
            Me.columnmon2on = New Global.System.Data.DataColumn("mon2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon2on)
            Me.columnmon2off = New Global.System.Data.DataColumn("mon2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon2off)
            Me.columntue1on = New Global.System.Data.DataColumn("tue1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue1on)
            Me.columntue1off = New Global.System.Data.DataColumn("tue1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue1off)
            Me.columntue2on = New Global.System.Data.DataColumn("tue2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue2on)
            Me.columntue2off = New Global.System.Data.DataColumn("tue2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue2off)
            Me.columnwed1on = New Global.System.Data.DataColumn("wed1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed1on)
            Me.columnwed1off = New Global.System.Data.DataColumn("wed1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed1off)
            Me.columnwed2on = New Global.System.Data.DataColumn("wed2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed2on)
            Me.columnwed2off = New Global.System.Data.DataColumn("wed2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed2off)
            Me.columnthu1on = New Global.System.Data.DataColumn("thu1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu1on)
            Me.columnthu1off = New Global.System.Data.DataColumn("thu1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu1off)
            Me.columnthu2on = New Global.System.Data.DataColumn("thu2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu2on)
            Me.columnthu2off = New Global.System.Data.DataColumn("thu2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu2off)
            Me.columnfri1on = New Global.System.Data.DataColumn("fri1on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri1on)
            Me.columnfri1off = New Global.System.Data.DataColumn("fri1off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri1off)
            Me.columnfri2on = New Global.System.Data.DataColumn("fri2on", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri2on)
            Me.columnfri2off = New Global.System.Data.DataColumn("fri2off", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri2off)
            Me.columnmon1on2 = New Global.System.Data.DataColumn("mon1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon1on2)
            Me.columnmon1off2 = New Global.System.Data.DataColumn("mon1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon1off2)
            Me.columnmon2on2 = New Global.System.Data.DataColumn("mon2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon2on2)
            Me.columnmon2off2 = New Global.System.Data.DataColumn("mon2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon2off2)
            Me.columntue1on2 = New Global.System.Data.DataColumn("tue1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue1on2)
            Me.columntue1off2 = New Global.System.Data.DataColumn("tue1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue1off2)
            Me.columntue2on2 = New Global.System.Data.DataColumn("tue2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue2on2)
            Me.columntue2off2 = New Global.System.Data.DataColumn("tue2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntue2off2)
            Me.columnwed1on2 = New Global.System.Data.DataColumn("wed1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed1on2)
            Me.columnwed1off2 = New Global.System.Data.DataColumn("wed1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed1off2)
            Me.columnwed2on2 = New Global.System.Data.DataColumn("wed2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed2on2)
            Me.columnwed2off2 = New Global.System.Data.DataColumn("wed2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwed2off2)
            Me.columnthu1on2 = New Global.System.Data.DataColumn("thu1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu1on2)
            Me.columnthu1off2 = New Global.System.Data.DataColumn("thu1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu1off2)
            Me.columnthu2on2 = New Global.System.Data.DataColumn("thu2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu2on2)
            Me.columnthu2off2 = New Global.System.Data.DataColumn("thu2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthu2off2)
            Me.columnfri1on2 = New Global.System.Data.DataColumn("fri1on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri1on2)
            Me.columnfri1off2 = New Global.System.Data.DataColumn("fri1off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri1off2)
            Me.columnfri2on2 = New Global.System.Data.DataColumn("fri2on2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri2on2)
            Me.columnfri2off2 = New Global.System.Data.DataColumn("fri2off2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfri2off2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnsun1on.MaxLength = 50
            Me.columnsun1off.MaxLength = 50
            Me.columnsun2on.MaxLength = 50
            Me.columnsun2off.MaxLength = 50
            Me.columnsat1on.MaxLength = 50
            Me.columnsat1off.MaxLength = 50
            Me.columnsat2on.MaxLength = 50
            Me.columnsat2off.MaxLength = 50
            Me.columnsun1on2.MaxLength = 50
            Me.columnsun1off2.MaxLength = 50
            Me.columnsun2on2.MaxLength = 50
            Me.columnsun2off2.MaxLength = 50
            Me.columnsat1on2.MaxLength = 50
            Me.columnsat1off2.MaxLength = 50
            Me.columnsat2on2.MaxLength = 50
            Me.columnsat2off2.MaxLength = 50
            Me.columnmon1on.MaxLength = 50
            Me.columnmon1off.MaxLength = 50
            Me.columnmon2on.MaxLength = 50
            Me.columnmon2off.MaxLength = 50
            Me.columntue1on.MaxLength = 50
            Me.columntue1off.MaxLength = 50
            Me.columntue2on.MaxLength = 50
            Me.columntue2off.MaxLength = 50
            Me.columnwed1on.MaxLength = 50
            Me.columnwed1off.MaxLength = 50
            Me.columnwed2on.MaxLength = 50
            Me.columnwed2off.MaxLength = 50
            Me.columnthu1on.MaxLength = 50
            Me.columnthu1off.MaxLength = 50
            Me.columnthu2on.MaxLength = 50
            Me.columnthu2off.MaxLength = 50
            Me.columnfri1on.MaxLength = 50
            Me.columnfri1off.MaxLength = 50
            Me.columnfri2on.MaxLength = 50
            Me.columnfri2off.MaxLength = 50
            Me.columnmon1on2.MaxLength = 50
            Me.columnmon1off2.MaxLength = 50
            Me.columnmon2on2.MaxLength = 50
            Me.columnmon2off2.MaxLength = 50
            Me.columntue1on2.MaxLength = 50
            Me.columntue1off2.MaxLength = 50
            Me.columntue2on2.MaxLength = 50
            Me.columntue2off2.MaxLength = 50
            Me.columnwed1on2.MaxLength = 50
            Me.columnwed1off2.MaxLength = 50
            Me.columnwed2on2.MaxLength = 50
            Me.columnwed2off2.MaxLength = 50
            Me.columnthu1on2.MaxLength = 50
            Me.columnthu1off2.MaxLength = 50
            Me.columnthu2on2.MaxLength = 50
            Me.columnthu2off2.MaxLength = 50
            Me.columnfri1on2.MaxLength = 50
            Me.columnfri1off2.MaxLength = 50
            Me.columnfri2on2.MaxLength = 50
            Me.columnfri2off2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRelay_Times_TableRow() As Relay_Times_TableRow
            Return CType(Me.NewRow,Relay_Times_TableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Relay_Times_TableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Relay_Times_TableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Relay_Times_TableRowChangedEvent) Is Nothing) Then
                RaiseEvent Relay_Times_TableRowChanged(Me, New Relay_Times_TableRowChangeEvent(CType(e.Row,Relay_Times_TableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Relay_Times_TableRowChangingEvent) Is Nothing) Then
                RaiseEvent Relay_Times_TableRowChanging(Me, New Relay_Times_TableRowChangeEvent(CType(e.Row,Relay_Times_TableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Relay_Times_TableRowDeletedEvent) Is Nothing) Then
                RaiseEvent Relay_Times_TableRowDeleted(Me, New Relay_Times_TableRowChangeEvent(CType(e.Row,Relay_Times_TableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Relay_Times_TableRowDeletingEvent) Is Nothing) Then
                RaiseEvent Relay_Times_TableRowDeleting(Me, New Relay_Times_TableRowChangeEvent(CType(e.Row,Relay_Times_TableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRelay_Times_TableRow(ByVal row As Relay_Times_TableRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Relay_Times_DS = New Relay_Times_DS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Relay_Times_TableDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Relay_Times_TableRow
        Inherits Global.System.Data.DataRow
        
        Private tableRelay_Times_Table As Relay_Times_TableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRelay_Times_Table = CType(Me.Table,Relay_Times_TableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableRelay_Times_Table.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableRelay_Times_Table.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sun1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sun1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun1on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sun1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sun1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sun1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun1off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sun1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sun2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sun2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun2on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sun2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sun2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sun2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun2off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sun2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sat1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sat1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sat1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sat1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sat1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sat1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sat2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sat2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sat2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sat2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sat2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sat2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sun1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sun1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun1on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sun1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sun1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sun1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun1off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sun1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sun2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sun2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun2on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sun2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sun2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sun2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sun2off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sun2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sat1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sat1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sat1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sat1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sat1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat1off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sat1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sat2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sat2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sat2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sat2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.sat2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sat2off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.sat2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mon1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.mon1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon1on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.mon1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mon1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.mon1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon1off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.mon1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mon2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.mon2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon2on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.mon2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mon2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.mon2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon2off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.mon2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tue1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.tue1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.tue1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tue1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.tue1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.tue1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tue2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.tue2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.tue2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tue2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.tue2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.tue2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wed1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.wed1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.wed1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wed1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.wed1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.wed1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wed2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.wed2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.wed2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wed2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.wed2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.wed2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property thu1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.thu1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.thu1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property thu1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.thu1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.thu1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property thu2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.thu2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu2on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.thu2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property thu2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.thu2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu2off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.thu2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fri1on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.fri1onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri1on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.fri1onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fri1off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.fri1offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri1off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.fri1offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fri2on() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.fri2onColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2on' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.fri2onColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fri2off() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.fri2offColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2off' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.fri2offColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mon1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.mon1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon1on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.mon1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mon1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.mon1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon1off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.mon1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mon2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.mon2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon2on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.mon2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mon2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.mon2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mon2off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.mon2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tue1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.tue1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.tue1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tue1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.tue1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue1off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.tue1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tue2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.tue2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.tue2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property tue2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.tue2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tue2off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.tue2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wed1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.wed1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.wed1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wed1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.wed1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed1off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.wed1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wed2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.wed2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.wed2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property wed2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.wed2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wed2off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.wed2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property thu1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.thu1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.thu1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property thu1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.thu1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu1off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.thu1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property thu2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.thu2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu2on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.thu2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property thu2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.thu2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'thu2off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.thu2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fri1on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.fri1on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri1on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.fri1on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fri1off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.fri1off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri1off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.fri1off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fri2on2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.fri2on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2on2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.fri2on2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fri2off2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelay_Times_Table.fri2off2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fri2off2' in table 'Relay_Times_Table' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelay_Times_Table.fri2off2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issun1onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sun1onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsun1onNull()
            Me(Me.tableRelay_Times_Table.sun1onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issun1offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sun1offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsun1offNull()
            Me(Me.tableRelay_Times_Table.sun1offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issun2onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sun2onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsun2onNull()
            Me(Me.tableRelay_Times_Table.sun2onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issun2offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sun2offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsun2offNull()
            Me(Me.tableRelay_Times_Table.sun2offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issat1onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sat1onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsat1onNull()
            Me(Me.tableRelay_Times_Table.sat1onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issat1offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sat1offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsat1offNull()
            Me(Me.tableRelay_Times_Table.sat1offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issat2onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sat2onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsat2onNull()
            Me(Me.tableRelay_Times_Table.sat2onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issat2offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sat2offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsat2offNull()
            Me(Me.tableRelay_Times_Table.sat2offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issun1on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sun1on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsun1on2Null()
            Me(Me.tableRelay_Times_Table.sun1on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issun1off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sun1off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsun1off2Null()
            Me(Me.tableRelay_Times_Table.sun1off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issun2on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sun2on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsun2on2Null()
            Me(Me.tableRelay_Times_Table.sun2on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issun2off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sun2off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsun2off2Null()
            Me(Me.tableRelay_Times_Table.sun2off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issat1on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sat1on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsat1on2Null()
            Me(Me.tableRelay_Times_Table.sat1on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issat1off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sat1off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsat1off2Null()
            Me(Me.tableRelay_Times_Table.sat1off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issat2on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sat2on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsat2on2Null()
            Me(Me.tableRelay_Times_Table.sat2on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Issat2off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.sat2off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setsat2off2Null()
            Me(Me.tableRelay_Times_Table.sat2off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismon1onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.mon1onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmon1onNull()
            Me(Me.tableRelay_Times_Table.mon1onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismon1offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.mon1offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmon1offNull()
            Me(Me.tableRelay_Times_Table.mon1offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismon2onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.mon2onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmon2onNull()
            Me(Me.tableRelay_Times_Table.mon2onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismon2offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.mon2offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmon2offNull()
            Me(Me.tableRelay_Times_Table.mon2offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istue1onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.tue1onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settue1onNull()
            Me(Me.tableRelay_Times_Table.tue1onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istue1offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.tue1offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settue1offNull()
            Me(Me.tableRelay_Times_Table.tue1offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istue2onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.tue2onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settue2onNull()
            Me(Me.tableRelay_Times_Table.tue2onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istue2offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.tue2offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settue2offNull()
            Me(Me.tableRelay_Times_Table.tue2offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswed1onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.wed1onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwed1onNull()
            Me(Me.tableRelay_Times_Table.wed1onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswed1offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.wed1offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwed1offNull()
            Me(Me.tableRelay_Times_Table.wed1offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswed2onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.wed2onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwed2onNull()
            Me(Me.tableRelay_Times_Table.wed2onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswed2offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.wed2offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwed2offNull()
            Me(Me.tableRelay_Times_Table.wed2offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isthu1onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.thu1onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setthu1onNull()
            Me(Me.tableRelay_Times_Table.thu1onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isthu1offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.thu1offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setthu1offNull()
            Me(Me.tableRelay_Times_Table.thu1offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isthu2onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.thu2onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setthu2onNull()
            Me(Me.tableRelay_Times_Table.thu2onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isthu2offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.thu2offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setthu2offNull()
            Me(Me.tableRelay_Times_Table.thu2offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfri1onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.fri1onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfri1onNull()
            Me(Me.tableRelay_Times_Table.fri1onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfri1offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.fri1offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfri1offNull()
            Me(Me.tableRelay_Times_Table.fri1offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfri2onNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.fri2onColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfri2onNull()
            Me(Me.tableRelay_Times_Table.fri2onColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfri2offNull() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.fri2offColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfri2offNull()
            Me(Me.tableRelay_Times_Table.fri2offColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismon1on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.mon1on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmon1on2Null()
            Me(Me.tableRelay_Times_Table.mon1on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismon1off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.mon1off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmon1off2Null()
            Me(Me.tableRelay_Times_Table.mon1off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismon2on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.mon2on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmon2on2Null()
            Me(Me.tableRelay_Times_Table.mon2on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ismon2off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.mon2off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setmon2off2Null()
            Me(Me.tableRelay_Times_Table.mon2off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istue1on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.tue1on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settue1on2Null()
            Me(Me.tableRelay_Times_Table.tue1on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istue1off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.tue1off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settue1off2Null()
            Me(Me.tableRelay_Times_Table.tue1off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istue2on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.tue2on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settue2on2Null()
            Me(Me.tableRelay_Times_Table.tue2on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Istue2off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.tue2off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Settue2off2Null()
            Me(Me.tableRelay_Times_Table.tue2off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswed1on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.wed1on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwed1on2Null()
            Me(Me.tableRelay_Times_Table.wed1on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswed1off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.wed1off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwed1off2Null()
            Me(Me.tableRelay_Times_Table.wed1off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswed2on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.wed2on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwed2on2Null()
            Me(Me.tableRelay_Times_Table.wed2on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswed2off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.wed2off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwed2off2Null()
            Me(Me.tableRelay_Times_Table.wed2off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isthu1on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.thu1on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setthu1on2Null()
            Me(Me.tableRelay_Times_Table.thu1on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isthu1off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.thu1off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setthu1off2Null()
            Me(Me.tableRelay_Times_Table.thu1off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isthu2on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.thu2on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setthu2on2Null()
            Me(Me.tableRelay_Times_Table.thu2on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isthu2off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.thu2off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setthu2off2Null()
            Me(Me.tableRelay_Times_Table.thu2off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfri1on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.fri1on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfri1on2Null()
            Me(Me.tableRelay_Times_Table.fri1on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfri1off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.fri1off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfri1off2Null()
            Me(Me.tableRelay_Times_Table.fri1off2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfri2on2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.fri2on2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfri2on2Null()
            Me(Me.tableRelay_Times_Table.fri2on2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfri2off2Null() As Boolean
            Return Me.IsNull(Me.tableRelay_Times_Table.fri2off2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfri2off2Null()
            Me(Me.tableRelay_Times_Table.fri2off2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Relay_Times_TableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Relay_Times_TableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Relay_Times_TableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Relay_Times_TableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
