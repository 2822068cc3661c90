Option Strict Off
Option Explicit On

Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainTigDataTable
        Inherits Global.System.Data.TypedTableBase(Of MainTigRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTYPE_LANGUAGE = New Global.System.Data.DataColumn("TYPE_LANGUAGE", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_LANGUAGE)
            Me.columnTYPE_CURRENCY = New Global.System.Data.DataColumn("TYPE_CURRENCY", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE_CURRENCY)
            Me.columnTIME_SETUP = New Global.System.Data.DataColumn("TIME_SETUP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_SETUP)
            Me.columnTIME_GAS = New Global.System.Data.DataColumn("TIME_GAS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME_GAS)
            Me.columnJOBTIME_FILTER = New Global.System.Data.DataColumn("JOBTIME_FILTER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOBTIME_FILTER)
            Me.columnFLOW_LT_GAS_AR_100 = New Global.System.Data.DataColumn("FLOW_LT_GAS_AR_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLOW_LT_GAS_AR_100)
            Me.columnPRICE_EUR_ENERGY = New Global.System.Data.DataColumn("PRICE_EUR_ENERGY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_ENERGY)
            Me.columnPRICE_EUR_WORK = New Global.System.Data.DataColumn("PRICE_EUR_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_WORK)
            Me.columnPRICE_EUR_LT_GAS_AR_100 = New Global.System.Data.DataColumn("PRICE_EUR_LT_GAS_AR_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_EUR_LT_GAS_AR_100)
            Me.columnPRICE_GBP_ENERGY = New Global.System.Data.DataColumn("PRICE_GBP_ENERGY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_ENERGY)
            Me.columnPRICE_GBP_WORK = New Global.System.Data.DataColumn("PRICE_GBP_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_WORK)
            Me.columnPRICE_GBP_LT_GAS_AR_100 = New Global.System.Data.DataColumn("PRICE_GBP_LT_GAS_AR_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_GBP_LT_GAS_AR_100)
            Me.columnPRICE_USD_ENERGY = New Global.System.Data.DataColumn("PRICE_USD_ENERGY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_ENERGY)
            Me.columnPRICE_USD_WORK = New Global.System.Data.DataColumn("PRICE_USD_WORK", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_WORK)
            Me.columnPRICE_USD_LT_GAS_AR_100 = New Global.System.Data.DataColumn("PRICE_USD_LT_GAS_AR_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_USD_LT_GAS_AR_100)
            Me.columnPRICE_BRL_ENERGY = New Global.System.Data.DataColumn("PRICE_BRL_ENERGY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_ENERGY)
            Me.columnPRICE_BRL_WORK = New Global.System.Data.DataColumn("PRICE_BRL_WORK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_WORK)
            Me.columnPRICE_BRL_LT_GAS_AR_100 = New Global.System.Data.DataColumn("PRICE_BRL_LT_GAS_AR_100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_BRL_LT_GAS_AR_100)
            Me.columnTIME_SETUP.Caption = "CHANGE_TIME_SETUP"
            Me.columnTIME_GAS.Caption = "CHANGE_TIME_GAS"
            Me.columnFLOW_LT_GAS_AR_100.Caption = "FLOW_GAS_AR_100"
            Me.columnPRICE_EUR_ENERGY.AllowDBNull = false
            Me.columnPRICE_GBP_ENERGY.Caption = "CHANGE_TIME_GAS"
            Me.columnPRICE_GBP_LT_GAS_AR_100.Caption = "PRICE_EUR_GAS_AR_100"
            Me.columnPRICE_USD_ENERGY.Caption = "CHANGE_TIME_GAS"
            Me.columnPRICE_USD_WORK.Caption = "PRICE_GBP_WORK"
            Me.columnPRICE_USD_LT_GAS_AR_100.Caption = "PRICE_EUR_GAS_AR_100"
            Me.Locale = New Global.System.Globalization.CultureInfo("it-IT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewMainTigRow() As MainTigRow
            Return CType(Me.NewRow,MainTigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MainTigRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MainTigRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MainTigRowChangedEvent) Is Nothing) Then
                RaiseEvent MainTigRowChanged(Me, New MainTigRowChangeEvent(CType(e.Row,MainTigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MainTigRowChangingEvent) Is Nothing) Then
                RaiseEvent MainTigRowChanging(Me, New MainTigRowChangeEvent(CType(e.Row,MainTigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MainTigRowDeletedEvent) Is Nothing) Then
                RaiseEvent MainTigRowDeleted(Me, New MainTigRowChangeEvent(CType(e.Row,MainTigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MainTigRowDeletingEvent) Is Nothing) Then
                RaiseEvent MainTigRowDeleting(Me, New MainTigRowChangeEvent(CType(e.Row,MainTigRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveMainTigRow(ByVal row As MainTigRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Settings = New DS_Settings()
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
            attribute2.FixedValue = "MainTigDataTable"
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
    Partial Public Class MainMigRow
        Inherits Global.System.Data.DataRow
        
        Private tableMainMig As MainMigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMainMig = CType(Me.Table,MainMigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TYPE_LANGUAGE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.TYPE_LANGUAGEColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TYPE_LANGUAGE' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.TYPE_LANGUAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TYPE_CURRENCY() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.TYPE_CURRENCYColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TYPE_CURRENCY' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.TYPE_CURRENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TYPE_MEASURE() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.TYPE_MEASUREColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TYPE_MEASURE' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.TYPE_MEASUREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TYPE_WEIGHT() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.TYPE_WEIGHTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TYPE_WEIGHT' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.TYPE_WEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIME_SETUP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.TIME_SETUPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_SETUP' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.TIME_SETUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIME_WIRE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.TIME_WIREColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_WIRE' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.TIME_WIREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIME_GAS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.TIME_GASColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TIME_GAS' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.TIME_GASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JOBTIME_FILTER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.JOBTIME_FILTERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'JOBTIME_FILTER' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.JOBTIME_FILTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_KG_WIRE_FE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_KG_WIRE_FEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_KG_WIRE_FE' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_KG_WIRE_FEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_KG_WIRE_SS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_KG_WIRE_SSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_KG_WIRE_SS' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_KG_WIRE_SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_KG_WIRE_ALMG5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_KG_WIRE_ALMG5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_KG_WIRE_ALMG5' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_KG_WIRE_ALMG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_KG_WIRE_ALSI5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_KG_WIRE_ALSI5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_KG_WIRE_ALSI5' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_KG_WIRE_ALSI5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_KG_WIRE_CUAL8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_KG_WIRE_CUAL8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_KG_WIRE_CUAL8' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_KG_WIRE_CUAL8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_KG_WIRE_CUSI3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_KG_WIRE_CUSI3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_KG_WIRE_CUSI3' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_KG_WIRE_CUSI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_KG_WIRE_ALMGMN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_KG_WIRE_ALMGMNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_KG_WIRE_ALMGMN' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_KG_WIRE_ALMGMNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_LB_WIRE_FE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_LB_WIRE_FEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_LB_WIRE_FE' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_LB_WIRE_FEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_LB_WIRE_SS() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_LB_WIRE_SSColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_LB_WIRE_SS' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_LB_WIRE_SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_LB_WIRE_ALMG5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_LB_WIRE_ALMG5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_LB_WIRE_ALMG5' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_LB_WIRE_ALMG5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_LB_WIRE_ALSI5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_LB_WIRE_ALSI5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_LB_WIRE_ALSI5' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_LB_WIRE_ALSI5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PS_LB_WIRE_CUAL8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMainMig.PS_LB_WIRE_CUAL8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PS_LB_WIRE_CUAL8' nella tabella 'MainMig' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMainMig.PS_LB_WIRE_CUAL8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
