'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_Settings"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Private tableMainMig As MainMigDataTable
    
    Private tableMainTig As MainTigDataTable
    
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
            If (Not (ds.Tables("MainMig")) Is Nothing) Then
                MyBase.Tables.Add(New MainMigDataTable(ds.Tables("MainMig")))
            End If
            If (Not (ds.Tables("MainTig")) Is Nothing) Then
                MyBase.Tables.Add(New MainTigDataTable(ds.Tables("MainTig")))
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
    Public ReadOnly Property MainMig() As MainMigDataTable
        Get
            Return Me.tableMainMig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MainTig() As MainTigDataTable
        Get
            Return Me.tableMainTig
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
        Dim cln As DS_Settings = CType(MyBase.Clone,DS_Settings)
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
            If (Not (ds.Tables("MainMig")) Is Nothing) Then
                MyBase.Tables.Add(New MainMigDataTable(ds.Tables("MainMig")))
            End If
            If (Not (ds.Tables("MainTig")) Is Nothing) Then
                MyBase.Tables.Add(New MainTigDataTable(ds.Tables("MainTig")))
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
        Me.tableMainMig = CType(MyBase.Tables("MainMig"),MainMigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMainMig) Is Nothing) Then
                Me.tableMainMig.InitVars
            End If
        End If
        Me.tableMainTig = CType(MyBase.Tables("MainTig"),MainTigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMainTig) Is Nothing) Then
                Me.tableMainTig.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_Settings"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_Settings.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMainMig = New MainMigDataTable()
        MyBase.Tables.Add(Me.tableMainMig)
        Me.tableMainTig = New MainTigDataTable()
        MyBase.Tables.Add(Me.tableMainTig)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMainMig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMainTig() As Boolean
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
        Dim ds As DS_Settings = New DS_Settings()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MainMigDataTable
        Inherits Global.System.Data.TypedTableBase(Of MainMigRow)
        
        Private columnTYPE_LANGUAGE As Global.System.Data.DataColumn
        
        Private columnTYPE_CURRENCY As Global.System.Data.DataColumn
        
        Private columnTYPE_MEASURE As Global.System.Data.DataColumn
        
        Private columnTYPE_WEIGHT As Global.System.Data.DataColumn
        
        Private columnTIME_SETUP As Global.System.Data.DataColumn
        
        Private columnTIME_WIRE As Global.System.Data.DataColumn
        
        Private columnTIME_GAS As Global.System.Data.DataColumn
        
        Private columnJOBTIME_FILTER As Global.System.Data.DataColumn
        
        Private columnPS_KG_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPS_KG_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPS_KG_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPS_KG_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPS_KG_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPS_KG_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPS_KG_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnPS_LB_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPS_LB_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPS_LB_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPS_LB_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPS_LB_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPS_LB_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPS_LB_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnFLOW_LT_GAS_ARCO2 As Global.System.Data.DataColumn
        
        Private columnFLOW_LT_GAS_ARCO2_9208 As Global.System.Data.DataColumn
        
        Private columnFLOW_LT_GAS_ARCO2_7525 As Global.System.Data.DataColumn
        
        Private columnFLOW_LT_GAS_CO2_100 As Global.System.Data.DataColumn
        
        Private columnFLOW_LT_GAS_ARO2_9802 As Global.System.Data.DataColumn
        
        Private columnFLOW_LT_GAS_ARCO2_9802 As Global.System.Data.DataColumn
        
        Private columnFLOW_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_ENERGY As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_WORK As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_KG_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_KG_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_KG_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_KG_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_KG_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_KG_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_KG_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LB_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LB_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LB_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LB_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LB_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LB_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LB_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LT_GAS_ARCO2 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LT_GAS_ARCO2_9208 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LT_GAS_ARCO2_7525 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LT_GAS_CO2_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LT_GAS_ARO2_9802 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LT_GAS_ARCO2_9802 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_ENERGY As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_WORK As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_KG_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_KG_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_KG_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_KG_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_KG_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_KG_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_KG_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LB_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LB_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LB_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LB_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LB_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LB_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LB_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LT_GAS_ARCO2 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LT_GAS_ARCO2_9208 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LT_GAS_ARCO2_7525 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LT_GAS_CO2_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LT_GAS_ARO2_9802 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LT_GAS_ARCO2_9802 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_ENERGY As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_WORK As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_KG_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_KG_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_KG_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_KG_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_KG_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_KG_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_KG_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LB_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LB_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LB_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LB_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LB_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LB_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LB_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LT_GAS_ARCO2 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LT_GAS_ARCO2_9208 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LT_GAS_ARCO2_7525 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LT_GAS_CO2_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LT_GAS_ARO2_9802 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LT_GAS_ARCO2_9802 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_ENERGY As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_WORK As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_KG_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_KG_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_KG_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_KG_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_KG_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_KG_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_KG_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LB_WIRE_FE As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LB_WIRE_SS As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LB_WIRE_ALMG5 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LB_WIRE_ALSI5 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LB_WIRE_CUAL8 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LB_WIRE_CUSI3 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LB_WIRE_ALMGMN As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LT_GAS_ARCO2 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LT_GAS_ARCO2_9208 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LT_GAS_ARCO2_7525 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LT_GAS_CO2_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LT_GAS_ARO2_9802 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LT_GAS_ARCO2_9802 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MainMig"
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
        Public ReadOnly Property TYPE_LANGUAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_LANGUAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TYPE_CURRENCYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_CURRENCY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TYPE_MEASUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_MEASURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TYPE_WEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE_WEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIME_SETUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_SETUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIME_WIREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_WIRE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TIME_GASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_GAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JOBTIME_FILTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOBTIME_FILTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_KG_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_KG_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_KG_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_KG_WIRE_SS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_KG_WIRE_ALMG5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_KG_WIRE_ALMG5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_KG_WIRE_ALSI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_KG_WIRE_ALSI5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_KG_WIRE_CUAL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_KG_WIRE_CUAL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_KG_WIRE_CUSI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_KG_WIRE_CUSI3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_KG_WIRE_ALMGMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_KG_WIRE_ALMGMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_LB_WIRE_FEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_LB_WIRE_FE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PS_LB_WIRE_SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPS_LB_WIRE_SS
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MainMigRowChanging As MainMigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MainMigRowChanged As MainMigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MainMigRowDeleting As MainMigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MainMigRowDeleted As MainMigRowChangeEventHandler
        
    End Class
    
End Class
