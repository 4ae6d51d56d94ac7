Option Strict Off
Option Explicit On

Partial Public Class TZ_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HolidaysDataTable
        Inherits Global.System.Data.TypedTableBase(Of HolidaysRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnh1 = New Global.System.Data.DataColumn("h1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh1)
            Me._column1_ = New Global.System.Data.DataColumn("1/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column1_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column1_")
            Me._column1_.ExtendedProperties.Add("Generator_UserColumnName", "1/")
            MyBase.Columns.Add(Me._column1_)
            Me.columnh2 = New Global.System.Data.DataColumn("h2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh2)
            Me._column2_ = New Global.System.Data.DataColumn("2/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column2_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column2_")
            Me._column2_.ExtendedProperties.Add("Generator_UserColumnName", "2/")
            MyBase.Columns.Add(Me._column2_)
            Me.columnh3 = New Global.System.Data.DataColumn("h3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh3)
            Me._column3_ = New Global.System.Data.DataColumn("3/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column3_")
            Me._column3_.ExtendedProperties.Add("Generator_UserColumnName", "3/")
            MyBase.Columns.Add(Me._column3_)
            Me.columnh4 = New Global.System.Data.DataColumn("h4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh4)
            Me._column4_ = New Global.System.Data.DataColumn("4/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column4_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column4_")
            Me._column4_.ExtendedProperties.Add("Generator_UserColumnName", "4/")
            MyBase.Columns.Add(Me._column4_)
            Me.columnh5 = New Global.System.Data.DataColumn("h5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh5)
            Me._column5_ = New Global.System.Data.DataColumn("5/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column5_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column5_")
            Me._column5_.ExtendedProperties.Add("Generator_UserColumnName", "5/")
            MyBase.Columns.Add(Me._column5_)
            Me.columnh6 = New Global.System.Data.DataColumn("h6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh6)
            Me._column6_ = New Global.System.Data.DataColumn("6/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column6_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column6_")
            Me._column6_.ExtendedProperties.Add("Generator_UserColumnName", "6/")
            MyBase.Columns.Add(Me._column6_)
            Me.columnh7 = New Global.System.Data.DataColumn("h7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh7)
            Me._column7_ = New Global.System.Data.DataColumn("7/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column7_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column7_")
            Me._column7_.ExtendedProperties.Add("Generator_UserColumnName", "7/")
            MyBase.Columns.Add(Me._column7_)
            Me.columnh8 = New Global.System.Data.DataColumn("h8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh8)
            Me._column8_ = New Global.System.Data.DataColumn("8/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column8_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column8_")
            Me._column8_.ExtendedProperties.Add("Generator_UserColumnName", "8/")
            MyBase.Columns.Add(Me._column8_)
            Me.columnh9 = New Global.System.Data.DataColumn("h9", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh9)
            Me._column9_ = New Global.System.Data.DataColumn("9/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column9_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column9_")
            Me._column9_.ExtendedProperties.Add("Generator_UserColumnName", "9/")
            MyBase.Columns.Add(Me._column9_)
            Me.columnh10 = New Global.System.Data.DataColumn("h10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh10)
            Me._column10_ = New Global.System.Data.DataColumn("10/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column10_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column10_")
            Me._column10_.ExtendedProperties.Add("Generator_UserColumnName", "10/")
            MyBase.Columns.Add(Me._column10_)
            Me.columnh11 = New Global.System.Data.DataColumn("h11", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh11)
            Me._column11_ = New Global.System.Data.DataColumn("11/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column11_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column11_")
            Me._column11_.ExtendedProperties.Add("Generator_UserColumnName", "11/")
            MyBase.Columns.Add(Me._column11_)
            Me.columnh12 = New Global.System.Data.DataColumn("h12", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh12)
            Me._column12_ = New Global.System.Data.DataColumn("12/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column12_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column12_")
            Me._column12_.ExtendedProperties.Add("Generator_UserColumnName", "12/")
            MyBase.Columns.Add(Me._column12_)
            Me.columnh13 = New Global.System.Data.DataColumn("h13", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh13)
            Me._column13_ = New Global.System.Data.DataColumn("13/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column13_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column13_")
            Me._column13_.ExtendedProperties.Add("Generator_UserColumnName", "13/")
            MyBase.Columns.Add(Me._column13_)
            Me.columnh14 = New Global.System.Data.DataColumn("h14", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh14)
            Me._column14_ = New Global.System.Data.DataColumn("14/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column14_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column14_")
            Me._column14_.ExtendedProperties.Add("Generator_UserColumnName", "14/")
            MyBase.Columns.Add(Me._column14_)
            Me.columnh15 = New Global.System.Data.DataColumn("h15", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh15)
            Me._column15_ = New Global.System.Data.DataColumn("15/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column15_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column15_")
            Me._column15_.ExtendedProperties.Add("Generator_UserColumnName", "15/")
            MyBase.Columns.Add(Me._column15_)
            Me.columnh16 = New Global.System.Data.DataColumn("h16", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh16)
            Me._column16_ = New Global.System.Data.DataColumn("16/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column16_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column16_")
            Me._column16_.ExtendedProperties.Add("Generator_UserColumnName", "16/")
            MyBase.Columns.Add(Me._column16_)
            Me.columnh17 = New Global.System.Data.DataColumn("h17", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh17)
            Me._column17_ = New Global.System.Data.DataColumn("17/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column17_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column17_")
            Me._column17_.ExtendedProperties.Add("Generator_UserColumnName", "17/")
            MyBase.Columns.Add(Me._column17_)
            Me.columnh18 = New Global.System.Data.DataColumn("h18", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh18)
            Me._column18_ = New Global.System.Data.DataColumn("18/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column18_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column18_")
            Me._column18_.ExtendedProperties.Add("Generator_UserColumnName", "18/")
            MyBase.Columns.Add(Me._column18_)
            Me.columnh19 = New Global.System.Data.DataColumn("h19", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh19)
            Me._column19_ = New Global.System.Data.DataColumn("19/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column19_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column19_")
            Me._column19_.ExtendedProperties.Add("Generator_UserColumnName", "19/")
            MyBase.Columns.Add(Me._column19_)
            Me.columnh20 = New Global.System.Data.DataColumn("h20", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh20)
            Me._column20_ = New Global.System.Data.DataColumn("20/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column20_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column20_")
            Me._column20_.ExtendedProperties.Add("Generator_UserColumnName", "20/")
            MyBase.Columns.Add(Me._column20_)
            Me.columnh21 = New Global.System.Data.DataColumn("h21", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh21)
            Me._column21_ = New Global.System.Data.DataColumn("21/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column21_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column21_")
            Me._column21_.ExtendedProperties.Add("Generator_UserColumnName", "21/")
            MyBase.Columns.Add(Me._column21_)
            Me.columnh22 = New Global.System.Data.DataColumn("h22", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh22)
            Me._column22_ = New Global.System.Data.DataColumn("22/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column22_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column22_")
            Me._column22_.ExtendedProperties.Add("Generator_UserColumnName", "22/")
            MyBase.Columns.Add(Me._column22_)
            Me.columnh23 = New Global.System.Data.DataColumn("h23", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh23)
            Me._column23_ = New Global.System.Data.DataColumn("23/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column23_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column23_")
            Me._column23_.ExtendedProperties.Add("Generator_UserColumnName", "23/")
            MyBase.Columns.Add(Me._column23_)
            Me.columnh24 = New Global.System.Data.DataColumn("h24", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh24)
            Me._column24_ = New Global.System.Data.DataColumn("24/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column24_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column24_")
            Me._column24_.ExtendedProperties.Add("Generator_UserColumnName", "24/")
            MyBase.Columns.Add(Me._column24_)
            Me.columnh25 = New Global.System.Data.DataColumn("h25", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh25)
            Me._column25_ = New Global.System.Data.DataColumn("25/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column25_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column25_")
            Me._column25_.ExtendedProperties.Add("Generator_UserColumnName", "25/")
            MyBase.Columns.Add(Me._column25_)
            Me.columnh26 = New Global.System.Data.DataColumn("h26", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh26)
            Me._column26_ = New Global.System.Data.DataColumn("26/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column26_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column26_")
            Me._column26_.ExtendedProperties.Add("Generator_UserColumnName", "26/")
            MyBase.Columns.Add(Me._column26_)
            Me.columnh27 = New Global.System.Data.DataColumn("h27", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh27)
            Me._column27_ = New Global.System.Data.DataColumn("27/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column27_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column27_")
            Me._column27_.ExtendedProperties.Add("Generator_UserColumnName", "27/")
            MyBase.Columns.Add(Me._column27_)
            Me.columnh28 = New Global.System.Data.DataColumn("h28", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh28)
            Me._column28_ = New Global.System.Data.DataColumn("28/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column28_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column28_")
            Me._column28_.ExtendedProperties.Add("Generator_UserColumnName", "28/")
            MyBase.Columns.Add(Me._column28_)
            Me.columnh29 = New Global.System.Data.DataColumn("h29", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh29)
            Me._column29_ = New Global.System.Data.DataColumn("29/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column29_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column29_")
            Me._column29_.ExtendedProperties.Add("Generator_UserColumnName", "29/")
            MyBase.Columns.Add(Me._column29_)
            Me.columnh30 = New Global.System.Data.DataColumn("h30", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh30)
            Me._column30_ = New Global.System.Data.DataColumn("30/", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._column30_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column30_")
            Me._column30_.ExtendedProperties.Add("Generator_UserColumnName", "30/")
            MyBase.Columns.Add(Me._column30_)
            Me.columnAlow_access = New Global.System.Data.DataColumn("Alow_access", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlow_access)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewHolidaysRow() As HolidaysRow
            Return CType(Me.NewRow,HolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HolidaysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HolidaysRowChangedEvent) Is Nothing) Then
                RaiseEvent HolidaysRowChanged(Me, New HolidaysRowChangeEvent(CType(e.Row,HolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HolidaysRowChangingEvent) Is Nothing) Then
                RaiseEvent HolidaysRowChanging(Me, New HolidaysRowChangeEvent(CType(e.Row,HolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HolidaysRowDeletedEvent) Is Nothing) Then
                RaiseEvent HolidaysRowDeleted(Me, New HolidaysRowChangeEvent(CType(e.Row,HolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HolidaysRowDeletingEvent) Is Nothing) Then
                RaiseEvent HolidaysRowDeleting(Me, New HolidaysRowChangeEvent(CType(e.Row,HolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveHolidaysRow(ByVal row As HolidaysRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TZ_DataSet = New TZ_DataSet()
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
            attribute2.FixedValue = "HolidaysDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class delay_updatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of delay_updatesRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columntzname As Global.System.Data.DataColumn
        
        Private columntzsun1 As Global.System.Data.DataColumn
        
        Private columntzsun2 As Global.System.Data.DataColumn
        
        Private columntzweek1 As Global.System.Data.DataColumn
        
        Private columntzweek2 As Global.System.Data.DataColumn
        
        Private columntzsat1 As Global.System.Data.DataColumn
        
        Private columntzsat2 As Global.System.Data.DataColumn
        
        Private columnd_u_enabled As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "delay_updates"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tznameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntzname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tzsun1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntzsun1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tzsun2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntzsun2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tzweek1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntzweek1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tzweek2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntzweek2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tzsat1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntzsat1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property tzsat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntzsat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property d_u_enabledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd_u_enabled
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As delay_updatesRow
            Get
                Return CType(Me.Rows(index),delay_updatesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event delay_updatesRowChanging As delay_updatesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event delay_updatesRowChanged As delay_updatesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event delay_updatesRowDeleting As delay_updatesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event delay_updatesRowDeleted As delay_updatesRowChangeEventHandler
        
    End Class
    
End Class
