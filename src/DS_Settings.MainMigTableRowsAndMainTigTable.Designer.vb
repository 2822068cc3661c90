Option Strict Off
Option Explicit On

Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainMigDataTable
        Inherits Global.System.Data.TypedTableBase(Of MainMigRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewMainMigRow() As MainMigRow
            Return CType(Me.NewRow,MainMigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MainMigRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MainMigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MainMigRowChangedEvent) Is Nothing) Then
                RaiseEvent MainMigRowChanged(Me, New MainMigRowChangeEvent(CType(e.Row,MainMigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MainMigRowChangingEvent) Is Nothing) Then
                RaiseEvent MainMigRowChanging(Me, New MainMigRowChangeEvent(CType(e.Row,MainMigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MainMigRowDeletedEvent) Is Nothing) Then
                RaiseEvent MainMigRowDeleted(Me, New MainMigRowChangeEvent(CType(e.Row,MainMigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MainMigRowDeletingEvent) Is Nothing) Then
                RaiseEvent MainMigRowDeleting(Me, New MainMigRowChangeEvent(CType(e.Row,MainMigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveMainMigRow(ByVal row As MainMigRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Settings = New DS_Settings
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
            attribute2.FixedValue = "MainMigDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MainTigDataTable
        Inherits Global.System.Data.TypedTableBase(Of MainTigRow)
        
        Private columnTYPE_LANGUAGE As Global.System.Data.DataColumn
        
        Private columnTYPE_CURRENCY As Global.System.Data.DataColumn
        
        Private columnTIME_SETUP As Global.System.Data.DataColumn
        
        Private columnTIME_GAS As Global.System.Data.DataColumn
        
        Private columnJOBTIME_FILTER As Global.System.Data.DataColumn
        
        Private columnFLOW_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_ENERGY As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_WORK As Global.System.Data.DataColumn
        
        Private columnPRICE_EUR_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_ENERGY As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_WORK As Global.System.Data.DataColumn
        
        Private columnPRICE_GBP_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_ENERGY As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_WORK As Global.System.Data.DataColumn
        
        Private columnPRICE_USD_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_ENERGY As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_WORK As Global.System.Data.DataColumn
        
        Private columnPRICE_BRL_LT_GAS_AR_100 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MainTig"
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
        Public ReadOnly Property TIME_SETUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME_SETUP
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
        Public ReadOnly Property FLOW_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLOW_LT_GAS_AR_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_ENERGYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_ENERGY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_EUR_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_EUR_LT_GAS_AR_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_ENERGYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_ENERGY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_GBP_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_GBP_LT_GAS_AR_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_ENERGYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_ENERGY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_USD_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_USD_LT_GAS_AR_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_ENERGYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_ENERGY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_WORKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_WORK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_BRL_LT_GAS_AR_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_BRL_LT_GAS_AR_100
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MainTigRow
            Get
                Return CType(Me.Rows(index),MainTigRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MainTigRowChanging As MainTigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MainTigRowChanged As MainTigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MainTigRowDeleting As MainTigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event MainTigRowDeleted As MainTigRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddMainTigRow(ByVal row As MainTigRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddMainTigRow(ByVal TYPE_LANGUAGE As Byte, ByVal TYPE_CURRENCY As Byte, ByVal TIME_SETUP As Double, ByVal TIME_GAS As Double, ByVal JOBTIME_FILTER As Double, ByVal FLOW_LT_GAS_AR_100 As Double, ByVal PRICE_EUR_ENERGY As Double, ByVal PRICE_EUR_WORK As Double, ByVal PRICE_EUR_LT_GAS_AR_100 As Double, ByVal PRICE_GBP_ENERGY As Double, ByVal PRICE_GBP_WORK As Double, ByVal PRICE_GBP_LT_GAS_AR_100 As Double, ByVal PRICE_USD_ENERGY As Double, ByVal PRICE_USD_WORK As Double, ByVal PRICE_USD_LT_GAS_AR_100 As Double, ByVal PRICE_BRL_ENERGY As String, ByVal PRICE_BRL_WORK As String, ByVal PRICE_BRL_LT_GAS_AR_100 As String) As MainTigRow
            Dim rowMainTigRow As MainTigRow = CType(Me.NewRow,MainTigRow)
            Dim columnValuesArray() As Object = New Object() {TYPE_LANGUAGE, TYPE_CURRENCY, TIME_SETUP, TIME_GAS, JOBTIME_FILTER, FLOW_LT_GAS_AR_100, PRICE_EUR_ENERGY, PRICE_EUR_WORK, PRICE_EUR_LT_GAS_AR_100, PRICE_GBP_ENERGY, PRICE_GBP_WORK, PRICE_GBP_LT_GAS_AR_100, PRICE_USD_ENERGY, PRICE_USD_WORK, PRICE_USD_LT_GAS_AR_100, PRICE_BRL_ENERGY, PRICE_BRL_WORK, PRICE_BRL_LT_GAS_AR_100}
            rowMainTigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMainTigRow)
            Return rowMainTigRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MainTigDataTable = CType(MyBase.Clone,MainTigDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MainTigDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTYPE_LANGUAGE = MyBase.Columns("TYPE_LANGUAGE")
            Me.columnTYPE_CURRENCY = MyBase.Columns("TYPE_CURRENCY")
            Me.columnTIME_SETUP = MyBase.Columns("TIME_SETUP")
            Me.columnTIME_GAS = MyBase.Columns("TIME_GAS")
            Me.columnJOBTIME_FILTER = MyBase.Columns("JOBTIME_FILTER")
            Me.columnFLOW_LT_GAS_AR_100 = MyBase.Columns("FLOW_LT_GAS_AR_100")
            Me.columnPRICE_EUR_ENERGY = MyBase.Columns("PRICE_EUR_ENERGY")
            Me.columnPRICE_EUR_WORK = MyBase.Columns("PRICE_EUR_WORK")
            Me.columnPRICE_EUR_LT_GAS_AR_100 = MyBase.Columns("PRICE_EUR_LT_GAS_AR_100")
            Me.columnPRICE_GBP_ENERGY = MyBase.Columns("PRICE_GBP_ENERGY")
            Me.columnPRICE_GBP_WORK = MyBase.Columns("PRICE_GBP_WORK")
            Me.columnPRICE_GBP_LT_GAS_AR_100 = MyBase.Columns("PRICE_GBP_LT_GAS_AR_100")
            Me.columnPRICE_USD_ENERGY = MyBase.Columns("PRICE_USD_ENERGY")
            Me.columnPRICE_USD_WORK = MyBase.Columns("PRICE_USD_WORK")
            Me.columnPRICE_USD_LT_GAS_AR_100 = MyBase.Columns("PRICE_USD_LT_GAS_AR_100")
            Me.columnPRICE_BRL_ENERGY = MyBase.Columns("PRICE_BRL_ENERGY")
            Me.columnPRICE_BRL_WORK = MyBase.Columns("PRICE_BRL_WORK")
            Me.columnPRICE_BRL_LT_GAS_AR_100 = MyBase.Columns("PRICE_BRL_LT_GAS_AR_100")
        End Sub
        
    End Class
    
End Class
