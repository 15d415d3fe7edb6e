'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AdditionalInfoSettingvwData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class AdditionalInfoSettingvwData
    Inherits Global.System.Data.DataSet
    
    Private tablevw_AdditionalInfoSetting As vw_AdditionalInfoSettingDataTable
    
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
            If (Not (ds.Tables("vw_AdditionalInfoSetting")) Is Nothing) Then
                MyBase.Tables.Add(New vw_AdditionalInfoSettingDataTable(ds.Tables("vw_AdditionalInfoSetting")))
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property vw_AdditionalInfoSetting() As vw_AdditionalInfoSettingDataTable
        Get
            Return Me.tablevw_AdditionalInfoSetting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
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
        Dim cln As AdditionalInfoSettingvwData = CType(MyBase.Clone,AdditionalInfoSettingvwData)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("vw_AdditionalInfoSetting")) Is Nothing) Then
                MyBase.Tables.Add(New vw_AdditionalInfoSettingDataTable(ds.Tables("vw_AdditionalInfoSetting")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tablevw_AdditionalInfoSetting = CType(MyBase.Tables("vw_AdditionalInfoSetting"),vw_AdditionalInfoSettingDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevw_AdditionalInfoSetting) Is Nothing) Then
                Me.tablevw_AdditionalInfoSetting.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AdditionalInfoSettingvwData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AdditionalInfoSettingvwData.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablevw_AdditionalInfoSetting = New vw_AdditionalInfoSettingDataTable()
        MyBase.Tables.Add(Me.tablevw_AdditionalInfoSetting)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializevw_AdditionalInfoSetting() As Boolean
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
        Dim ds As AdditionalInfoSettingvwData = New AdditionalInfoSettingvwData()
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
    
    Public Delegate Sub vw_AdditionalInfoSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_AdditionalInfoSettingRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_AdditionalInfoSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of vw_AdditionalInfoSettingRow)
        
        Private columnSer As Global.System.Data.DataColumn
        
        Private columnAdditionalInfoTablesSer As Global.System.Data.DataColumn
        
        Private columnLabelDsc1 As Global.System.Data.DataColumn
        
        Private columnLabelDsc2 As Global.System.Data.DataColumn
        
        Private columnLabelDsc3 As Global.System.Data.DataColumn
        
        Private columnLabelDsc4 As Global.System.Data.DataColumn
        
        Private columnLabelNum1 As Global.System.Data.DataColumn
        
        Private columnLabelNum2 As Global.System.Data.DataColumn
        
        Private columnLabelNum3 As Global.System.Data.DataColumn
        
        Private columnLabelNum4 As Global.System.Data.DataColumn
        
        Private columnLabelDate1 As Global.System.Data.DataColumn
        
        Private columnLabelDate2 As Global.System.Data.DataColumn
        
        Private columnLabelDate3 As Global.System.Data.DataColumn
        
        Private columnLabelDate4 As Global.System.Data.DataColumn
        
        Private columnLabelLongDsc1 As Global.System.Data.DataColumn
        
        Private columnLabelLongDsc2 As Global.System.Data.DataColumn
        
        Private columnSystemCode As Global.System.Data.DataColumn
        
        Private columnTableName As Global.System.Data.DataColumn
        
        Private columnFTableName As Global.System.Data.DataColumn
        
        Private columnLabelDsc5 As Global.System.Data.DataColumn
        
        Private columnLabelNum5 As Global.System.Data.DataColumn
        
        Private columnLabelDate5 As Global.System.Data.DataColumn
        
        Private columnLabelFlg1 As Global.System.Data.DataColumn
        
        Private columnLabelFlg2 As Global.System.Data.DataColumn
        
        Private columnLabelFlg3 As Global.System.Data.DataColumn
        
        Private columnLabelFlg4 As Global.System.Data.DataColumn
        
        Private columnLabelFlg5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "vw_AdditionalInfoSetting"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdditionalInfoTablesSerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdditionalInfoTablesSer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDsc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDsc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDsc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDsc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDsc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDsc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDsc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDsc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelNum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelNum1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelNum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelNum2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelNum3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelNum3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelNum4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelNum4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelLongDsc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelLongDsc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelLongDsc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelLongDsc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SystemCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSystemCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTableName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FTableNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTableName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDsc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDsc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelNum5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelNum5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelDate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelDate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelFlg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelFlg1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelFlg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelFlg2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelFlg3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelFlg3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelFlg4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelFlg4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabelFlg5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabelFlg5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_AdditionalInfoSettingRow
            Get
                Return CType(Me.Rows(index),vw_AdditionalInfoSettingRow)
            End Get
        End Property
        
        Public Event vw_AdditionalInfoSettingRowChanging As vw_AdditionalInfoSettingRowChangeEventHandler
        
        Public Event vw_AdditionalInfoSettingRowChanged As vw_AdditionalInfoSettingRowChangeEventHandler
        
        Public Event vw_AdditionalInfoSettingRowDeleting As vw_AdditionalInfoSettingRowChangeEventHandler
        
        Public Event vw_AdditionalInfoSettingRowDeleted As vw_AdditionalInfoSettingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addvw_AdditionalInfoSettingRow(ByVal row As vw_AdditionalInfoSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addvw_AdditionalInfoSettingRow( _
                    ByVal AdditionalInfoTablesSer As Long,  _
                    ByVal LabelDsc1 As String,  _
                    ByVal LabelDsc2 As String,  _
                    ByVal LabelDsc3 As String,  _
                    ByVal LabelDsc4 As String,  _
                    ByVal LabelNum1 As String,  _
                    ByVal LabelNum2 As String,  _
                    ByVal LabelNum3 As String,  _
                    ByVal LabelNum4 As String,  _
                    ByVal LabelDate1 As String,  _
                    ByVal LabelDate2 As String,  _
                    ByVal LabelDate3 As String,  _
                    ByVal LabelDate4 As String,  _
                    ByVal LabelLongDsc1 As String,  _
                    ByVal LabelLongDsc2 As String,  _
                    ByVal SystemCode As String,  _
                    ByVal TableName As String,  _
                    ByVal FTableName As String,  _
                    ByVal LabelDsc5 As String,  _
                    ByVal LabelNum5 As String,  _
                    ByVal LabelDate5 As String,  _
                    ByVal LabelFlg1 As String,  _
                    ByVal LabelFlg2 As String,  _
                    ByVal LabelFlg3 As String,  _
                    ByVal LabelFlg4 As String,  _
                    ByVal LabelFlg5 As String) As vw_AdditionalInfoSettingRow
            Dim rowvw_AdditionalInfoSettingRow As vw_AdditionalInfoSettingRow = CType(Me.NewRow,vw_AdditionalInfoSettingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AdditionalInfoTablesSer, LabelDsc1, LabelDsc2, LabelDsc3, LabelDsc4, LabelNum1, LabelNum2, LabelNum3, LabelNum4, LabelDate1, LabelDate2, LabelDate3, LabelDate4, LabelLongDsc1, LabelLongDsc2, SystemCode, TableName, FTableName, LabelDsc5, LabelNum5, LabelDate5, LabelFlg1, LabelFlg2, LabelFlg3, LabelFlg4, LabelFlg5}
            rowvw_AdditionalInfoSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_AdditionalInfoSettingRow)
            Return rowvw_AdditionalInfoSettingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySer(ByVal Ser As Long) As vw_AdditionalInfoSettingRow
            Return CType(Me.Rows.Find(New Object() {Ser}),vw_AdditionalInfoSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vw_AdditionalInfoSettingDataTable = CType(MyBase.Clone,vw_AdditionalInfoSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vw_AdditionalInfoSettingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSer = MyBase.Columns("Ser")
            Me.columnAdditionalInfoTablesSer = MyBase.Columns("AdditionalInfoTablesSer")
            Me.columnLabelDsc1 = MyBase.Columns("LabelDsc1")
            Me.columnLabelDsc2 = MyBase.Columns("LabelDsc2")
            Me.columnLabelDsc3 = MyBase.Columns("LabelDsc3")
            Me.columnLabelDsc4 = MyBase.Columns("LabelDsc4")
            Me.columnLabelNum1 = MyBase.Columns("LabelNum1")
            Me.columnLabelNum2 = MyBase.Columns("LabelNum2")
            Me.columnLabelNum3 = MyBase.Columns("LabelNum3")
            Me.columnLabelNum4 = MyBase.Columns("LabelNum4")
            Me.columnLabelDate1 = MyBase.Columns("LabelDate1")
            Me.columnLabelDate2 = MyBase.Columns("LabelDate2")
            Me.columnLabelDate3 = MyBase.Columns("LabelDate3")
            Me.columnLabelDate4 = MyBase.Columns("LabelDate4")
            Me.columnLabelLongDsc1 = MyBase.Columns("LabelLongDsc1")
            Me.columnLabelLongDsc2 = MyBase.Columns("LabelLongDsc2")
            Me.columnSystemCode = MyBase.Columns("SystemCode")
            Me.columnTableName = MyBase.Columns("TableName")
            Me.columnFTableName = MyBase.Columns("FTableName")
            Me.columnLabelDsc5 = MyBase.Columns("LabelDsc5")
            Me.columnLabelNum5 = MyBase.Columns("LabelNum5")
            Me.columnLabelDate5 = MyBase.Columns("LabelDate5")
            Me.columnLabelFlg1 = MyBase.Columns("LabelFlg1")
            Me.columnLabelFlg2 = MyBase.Columns("LabelFlg2")
            Me.columnLabelFlg3 = MyBase.Columns("LabelFlg3")
            Me.columnLabelFlg4 = MyBase.Columns("LabelFlg4")
            Me.columnLabelFlg5 = MyBase.Columns("LabelFlg5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSer = New Global.System.Data.DataColumn("Ser", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSer)
            Me.columnAdditionalInfoTablesSer = New Global.System.Data.DataColumn("AdditionalInfoTablesSer", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdditionalInfoTablesSer)
            Me.columnLabelDsc1 = New Global.System.Data.DataColumn("LabelDsc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDsc1)
            Me.columnLabelDsc2 = New Global.System.Data.DataColumn("LabelDsc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDsc2)
            Me.columnLabelDsc3 = New Global.System.Data.DataColumn("LabelDsc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDsc3)
            Me.columnLabelDsc4 = New Global.System.Data.DataColumn("LabelDsc4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDsc4)
            Me.columnLabelNum1 = New Global.System.Data.DataColumn("LabelNum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelNum1)
            Me.columnLabelNum2 = New Global.System.Data.DataColumn("LabelNum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelNum2)
            Me.columnLabelNum3 = New Global.System.Data.DataColumn("LabelNum3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelNum3)
            Me.columnLabelNum4 = New Global.System.Data.DataColumn("LabelNum4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelNum4)
            Me.columnLabelDate1 = New Global.System.Data.DataColumn("LabelDate1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDate1)
            Me.columnLabelDate2 = New Global.System.Data.DataColumn("LabelDate2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDate2)
            Me.columnLabelDate3 = New Global.System.Data.DataColumn("LabelDate3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDate3)
            Me.columnLabelDate4 = New Global.System.Data.DataColumn("LabelDate4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDate4)
            Me.columnLabelLongDsc1 = New Global.System.Data.DataColumn("LabelLongDsc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelLongDsc1)
            Me.columnLabelLongDsc2 = New Global.System.Data.DataColumn("LabelLongDsc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelLongDsc2)
            Me.columnSystemCode = New Global.System.Data.DataColumn("SystemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemCode)
            Me.columnTableName = New Global.System.Data.DataColumn("TableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTableName)
            Me.columnFTableName = New Global.System.Data.DataColumn("FTableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTableName)
            Me.columnLabelDsc5 = New Global.System.Data.DataColumn("LabelDsc5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDsc5)
            Me.columnLabelNum5 = New Global.System.Data.DataColumn("LabelNum5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelNum5)
            Me.columnLabelDate5 = New Global.System.Data.DataColumn("LabelDate5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelDate5)
            Me.columnLabelFlg1 = New Global.System.Data.DataColumn("LabelFlg1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelFlg1)
            Me.columnLabelFlg2 = New Global.System.Data.DataColumn("LabelFlg2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelFlg2)
            Me.columnLabelFlg3 = New Global.System.Data.DataColumn("LabelFlg3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelFlg3)
            Me.columnLabelFlg4 = New Global.System.Data.DataColumn("LabelFlg4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelFlg4)
            Me.columnLabelFlg5 = New Global.System.Data.DataColumn("LabelFlg5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabelFlg5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSer}, true))
            Me.columnSer.AutoIncrement = true
            Me.columnSer.AutoIncrementSeed = -1
            Me.columnSer.AutoIncrementStep = -1
            Me.columnSer.AllowDBNull = false
            Me.columnSer.ReadOnly = true
            Me.columnSer.Unique = true
            Me.columnLabelDsc1.MaxLength = 50
            Me.columnLabelDsc2.MaxLength = 50
            Me.columnLabelDsc3.MaxLength = 50
            Me.columnLabelDsc4.MaxLength = 50
            Me.columnLabelNum1.MaxLength = 50
            Me.columnLabelNum2.MaxLength = 50
            Me.columnLabelNum3.MaxLength = 50
            Me.columnLabelNum4.MaxLength = 50
            Me.columnLabelDate1.MaxLength = 50
            Me.columnLabelDate2.MaxLength = 50
            Me.columnLabelDate3.MaxLength = 50
            Me.columnLabelDate4.MaxLength = 50
            Me.columnLabelLongDsc1.MaxLength = 50
            Me.columnLabelLongDsc2.MaxLength = 50
            Me.columnSystemCode.MaxLength = 10
            Me.columnTableName.MaxLength = 50
            Me.columnFTableName.MaxLength = 128
            Me.columnLabelDsc5.MaxLength = 50
            Me.columnLabelNum5.MaxLength = 50
            Me.columnLabelDate5.MaxLength = 50
            Me.columnLabelFlg1.MaxLength = 50
            Me.columnLabelFlg2.MaxLength = 50
            Me.columnLabelFlg3.MaxLength = 50
            Me.columnLabelFlg4.MaxLength = 50
            Me.columnLabelFlg5.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newvw_AdditionalInfoSettingRow() As vw_AdditionalInfoSettingRow
            Return CType(Me.NewRow,vw_AdditionalInfoSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vw_AdditionalInfoSettingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vw_AdditionalInfoSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_AdditionalInfoSettingRowChanged(Me, New vw_AdditionalInfoSettingRowChangeEvent(CType(e.Row,vw_AdditionalInfoSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_AdditionalInfoSettingRowChanging(Me, New vw_AdditionalInfoSettingRowChangeEvent(CType(e.Row,vw_AdditionalInfoSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_AdditionalInfoSettingRowDeleted(Me, New vw_AdditionalInfoSettingRowChangeEvent(CType(e.Row,vw_AdditionalInfoSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_AdditionalInfoSettingRowDeleting(Me, New vw_AdditionalInfoSettingRowChangeEvent(CType(e.Row,vw_AdditionalInfoSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removevw_AdditionalInfoSettingRow(ByVal row As vw_AdditionalInfoSettingRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AdditionalInfoSettingvwData = New AdditionalInfoSettingvwData()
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
            attribute2.FixedValue = "vw_AdditionalInfoSettingDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_AdditionalInfoSettingRow
        Inherits Global.System.Data.DataRow
        
        Private tablevw_AdditionalInfoSetting As vw_AdditionalInfoSettingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_AdditionalInfoSetting = CType(Me.Table,vw_AdditionalInfoSettingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ser() As Long
            Get
                Return CType(Me(Me.tablevw_AdditionalInfoSetting.SerColumn),Long)
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.SerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdditionalInfoTablesSer() As Long
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.AdditionalInfoTablesSerColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdditionalInfoTablesSer' in table 'vw_AdditionalInfoSetting' is" &
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.AdditionalInfoTablesSerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDsc1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDsc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDsc1' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDsc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDsc2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDsc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDsc2' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDsc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDsc3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDsc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDsc3' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDsc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDsc4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDsc4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDsc4' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDsc4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelNum1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelNum1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelNum1' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelNum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelNum2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelNum2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelNum2' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelNum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelNum3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelNum3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelNum3' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelNum3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelNum4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelNum4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelNum4' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelNum4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDate1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDate1' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDate2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDate2' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDate3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDate3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDate3' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDate4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDate4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDate4' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelLongDsc1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelLongDsc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelLongDsc1' in table 'vw_AdditionalInfoSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelLongDsc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelLongDsc2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelLongDsc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelLongDsc2' in table 'vw_AdditionalInfoSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelLongDsc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SystemCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.SystemCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SystemCode' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.SystemCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TableName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.TableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableName' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.TableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FTableName() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.FTableNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FTableName' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.FTableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDsc5() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDsc5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDsc5' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDsc5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelNum5() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelNum5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelNum5' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelNum5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelDate5() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelDate5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelDate5' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelDate5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelFlg1() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelFlg1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelFlg1' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelFlg1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelFlg2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelFlg2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelFlg2' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelFlg2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelFlg3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelFlg3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelFlg3' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelFlg3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelFlg4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelFlg4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelFlg4' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelFlg4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabelFlg5() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_AdditionalInfoSetting.LabelFlg5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabelFlg5' in table 'vw_AdditionalInfoSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_AdditionalInfoSetting.LabelFlg5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdditionalInfoTablesSerNull() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.AdditionalInfoTablesSerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdditionalInfoTablesSerNull()
            Me(Me.tablevw_AdditionalInfoSetting.AdditionalInfoTablesSerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDsc1Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDsc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDsc1Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDsc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDsc2Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDsc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDsc2Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDsc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDsc3Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDsc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDsc3Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDsc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDsc4Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDsc4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDsc4Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDsc4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelNum1Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelNum1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelNum1Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelNum1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelNum2Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelNum2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelNum2Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelNum2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelNum3Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelNum3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelNum3Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelNum3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelNum4Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelNum4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelNum4Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelNum4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDate1Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDate1Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDate2Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDate2Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDate3Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDate3Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDate4Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDate4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDate4Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDate4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelLongDsc1Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelLongDsc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelLongDsc1Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelLongDsc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelLongDsc2Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelLongDsc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelLongDsc2Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelLongDsc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSystemCodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.SystemCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSystemCodeNull()
            Me(Me.tablevw_AdditionalInfoSetting.SystemCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTableNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.TableNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTableNameNull()
            Me(Me.tablevw_AdditionalInfoSetting.TableNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFTableNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.FTableNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFTableNameNull()
            Me(Me.tablevw_AdditionalInfoSetting.FTableNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDsc5Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDsc5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDsc5Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDsc5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelNum5Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelNum5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelNum5Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelNum5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelDate5Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelDate5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelDate5Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelDate5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelFlg1Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelFlg1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelFlg1Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelFlg1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelFlg2Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelFlg2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelFlg2Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelFlg2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelFlg3Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelFlg3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelFlg3Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelFlg3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelFlg4Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelFlg4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelFlg4Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelFlg4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabelFlg5Null() As Boolean
            Return Me.IsNull(Me.tablevw_AdditionalInfoSetting.LabelFlg5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabelFlg5Null()
            Me(Me.tablevw_AdditionalInfoSetting.LabelFlg5Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_AdditionalInfoSettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vw_AdditionalInfoSettingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As vw_AdditionalInfoSettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As vw_AdditionalInfoSettingRow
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
