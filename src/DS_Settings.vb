' Lets callers test and clear single price fields of a MainMig row: the Is...Null functions report
' whether a field currently holds DBNull, and the Set...Null subs store DBNull into it. Every
' member reaches its field through a DataColumn object read from the row's tableMainMig reference,
' so the row's own values are the only state they touch. No call order is required between them. A
' Set...Null call makes the matching Is...Null call return True until another value is written or
' the change is rolled back. The Option lines allow implicit narrowing and late binding in this
' file while still requiring declared variables.
Option Strict Off
Option Explicit On

Partial Public Class DS_Settings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MainMigRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when PRICE_GBP_LT_GAS_AR_100 holds DBNull in the row's default version.
        ''' That version is the proposed value while an edit is open and the current value
        ''' otherwise. A stored 0 counts as a value, so it gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_GBP_LT_GAS_AR_100Null() As Boolean
            ' The column object is passed instead of a name, so no lookup by string happens. A
            ' column that belongs to another table makes DataRow.IsNull throw ArgumentException
            ' instead of returning a result.
            Return Me.IsNull(Me.tableMainMig.PRICE_GBP_LT_GAS_AR_100Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_GBP_LT_GAS_AR_100. Once it returns, IsPRICE_GBP_LT_GAS_AR_100Null on the
        ''' same row gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_GBP_LT_GAS_AR_100Null()
            ' The write goes through the DataRow indexer, so ColumnChanging and ColumnChanged
            ' fire. A column that disallows nulls makes this line throw NoNullAllowedException.
            Me(Me.tableMainMig.PRICE_GBP_LT_GAS_AR_100Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: with 12.5 stored in PRICE_USD_ENERGY this returns False, and after
        ''' SetPRICE_USD_ENERGYNull it returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_ENERGYNull() As Boolean
            ' Only reads the field, so RowState and the row's stored versions stay as they were.
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_ENERGYColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into PRICE_USD_ENERGY. If the row was Unchanged and no edit is open, the
        ''' row becomes Modified, and RejectChanges can bring the earlier value back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_ENERGYNull()
            ' Inside BeginEdit the DBNull goes to the proposed version, so CancelEdit restores the
            ' previous value and IsPRICE_USD_ENERGYNull returns False again.
            Me(Me.tableMainMig.PRICE_USD_ENERGYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_WORK alone. PRICE_BRL_WORK is a separate column with its own helpers
        ''' further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_WORKNull() As Boolean
            ' If tableMainMig is Nothing, reading PRICE_USD_WORKColumn from it throws
            ' NullReferenceException before the null test runs.
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_WORKColumn)
        End Function
        
        ''' <summary>
        ''' Clearing PRICE_USD_WORK leaves every other price field of the row untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_WORKNull()
            ' Calling this twice still leaves DBNull. The second call passes through the indexer
            ' again and so raises the column change events a second time.
            Me(Me.tableMainMig.PRICE_USD_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for PRICE_USD_KG_WIRE_FE only. PRICE_USD_LB_WIRE_FE is a different column
        ''' and is tested by IsPRICE_USD_LB_WIRE_FENull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_KG_WIRE_FENull() As Boolean
            ' Returns a plain Boolean, so a caller can branch on it before reading the field's
            ' value from the row.
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_KG_WIRE_FEColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_KG_WIRE_FE while PRICE_USD_LB_WIRE_FE keeps whatever it held, so
        ''' emptying both takes both Set calls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_KG_WIRE_FENull()
            ' Convert.DBNull is the same object as DBNull.Value, the marker that DataRow.IsNull
            ' looks for.
            Me(Me.tableMainMig.PRICE_USD_KG_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: a row whose PRICE_USD_KG_WIRE_SS was just cleared returns True here, and a
        ''' row holding 3.2 returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_KG_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_KG_WIRE_SSColumn)
        End Function
        
        ''' <summary>
        ''' Changes this row object in place. Any other reference to the same row sees
        ''' PRICE_USD_KG_WIRE_SS as DBNull straight away.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_KG_WIRE_SSNull()
            ' Nothing is validated here. Whether DBNull is accepted is decided by the column's own
            ' AllowDBNull setting.
            Me(Me.tableMainMig.PRICE_USD_KG_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_KG_WIRE_ALMG5. A row with 0 stored there returns False, because zero is
        ''' a value and not DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_KG_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_KG_WIRE_ALMG5Column)
        End Function
        
        ''' <summary>
        ''' Empties PRICE_USD_KG_WIRE_ALMG5 for this row only. Other rows of the same table keep
        ''' their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_KG_WIRE_ALMG5Null()
            ' The ColumnChanging handlers see DBNull as the proposed value before it is stored, so
            ' they can react to the clear.
            Me(Me.tableMainMig.PRICE_USD_KG_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_KG_WIRE_ALSI5. The result reflects the latest write, including one made
        ''' earlier in an open edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_KG_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_KG_WIRE_ALSI5Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_KG_WIRE_ALSI5. After AcceptChanges the DBNull becomes the original
        ''' value, and RejectChanges can no longer bring back the old number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_KG_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PRICE_USD_KG_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_KG_WIRE_CUAL8 and gives True only when the field holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_KG_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_KG_WIRE_CUAL8Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_KG_WIRE_CUAL8. The matching LB field, PRICE_USD_LB_WIRE_CUAL8, is
        ''' cleared by its own sub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_KG_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PRICE_USD_KG_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: after SetPRICE_USD_KG_WIRE_CUSI3Null this returns True, and after a later
        ''' write of 7 to the same field it returns False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_KG_WIRE_CUSI3Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_KG_WIRE_CUSI3Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_KG_WIRE_CUSI3 on this row through the column object held by
        ''' tableMainMig.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_KG_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PRICE_USD_KG_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_KG_WIRE_ALMGMN. Like the other KG helpers, it touches no LB field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_KG_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_KG_WIRE_ALMGMNColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_KG_WIRE_ALMGMN. If the row was Added, it stays Added; only an Unchanged
        ''' row turns Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_KG_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PRICE_USD_KG_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LB_WIRE_FE, the field kept apart from PRICE_USD_KG_WIRE_FE. A null in
        ''' one says nothing about the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LB_WIRE_FENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LB_WIRE_FEColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LB_WIRE_FE only. A row with 4 in both FE fields ends up with DBNull
        ''' here and 4 still in PRICE_USD_KG_WIRE_FE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LB_WIRE_FENull()
            Me(Me.tableMainMig.PRICE_USD_LB_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LB_WIRE_SS and returns False for any stored number, negative ones
        ''' included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LB_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LB_WIRE_SSColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LB_WIRE_SS. Within an open edit the change stays proposed until EndEdit
        ''' commits it to the current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LB_WIRE_SSNull()
            Me(Me.tableMainMig.PRICE_USD_LB_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LB_WIRE_ALMG5, which is separate from PRICE_USD_KG_WIRE_ALMG5 and
        ''' PRICE_BRL_LB_WIRE_ALMG5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LB_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LB_WIRE_ALMG5Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LB_WIRE_ALMG5. A column that disallows nulls makes the indexer throw
        ''' NoNullAllowedException here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LB_WIRE_ALMG5Null()
            Me(Me.tableMainMig.PRICE_USD_LB_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LB_WIRE_ALSI5 for DBNull in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LB_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LB_WIRE_ALSI5Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LB_WIRE_ALSI5 and raises the column change events for that column only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LB_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PRICE_USD_LB_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LB_WIRE_CUAL8. Reading it does not open an edit or change RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LB_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LB_WIRE_CUAL8Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LB_WIRE_CUAL8. The KG field of the same name part is left as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LB_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PRICE_USD_LB_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: a row holding 2.75 in PRICE_USD_LB_WIRE_CUSI3 returns False, and the same
        ''' row after SetPRICE_USD_LB_WIRE_CUSI3Null returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LB_WIRE_CUSI3Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LB_WIRE_CUSI3Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LB_WIRE_CUSI3 through the indexer, so it follows the same edit and
        ''' RowState rules as a normal assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LB_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PRICE_USD_LB_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LB_WIRE_ALMGMN, the last of the USD LB fields handled here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LB_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LB_WIRE_ALMGMNColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LB_WIRE_ALMGMN, which can then be read back with
        ''' IsPRICE_USD_LB_WIRE_ALMGMNNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LB_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PRICE_USD_LB_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LT_GAS_ARCO2, which is its own column. The _9208, _7525 and _9802
        ''' variants below hold separate values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LT_GAS_ARCO2Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LT_GAS_ARCO2Column)
        End Function
        
        ''' <summary>
        ''' Clears only PRICE_USD_LT_GAS_ARCO2. The suffixed ARCO2 columns are left unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LT_GAS_ARCO2Null()
            Me(Me.tableMainMig.PRICE_USD_LT_GAS_ARCO2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LT_GAS_ARCO2_9208. Keep it apart from the _7525 and _9802 helpers, which
        ''' read different columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LT_GAS_ARCO2_9208Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LT_GAS_ARCO2_9208Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LT_GAS_ARCO2_9208 and leaves the other ARCO2 fields as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LT_GAS_ARCO2_9208Null()
            Me(Me.tableMainMig.PRICE_USD_LT_GAS_ARCO2_9208Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LT_GAS_ARCO2_7525 for DBNull without altering the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LT_GAS_ARCO2_7525Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LT_GAS_ARCO2_7525Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LT_GAS_ARCO2_7525. A row with 5 there and 6 in the _9208 field ends
        ''' with DBNull and 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LT_GAS_ARCO2_7525Null()
            Me(Me.tableMainMig.PRICE_USD_LT_GAS_ARCO2_7525Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LT_GAS_CO2_100. Its name differs from PRICE_USD_LT_GAS_AR_100 by one
        ''' part, yet they are distinct columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LT_GAS_CO2_100Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LT_GAS_CO2_100Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LT_GAS_CO2_100 and does not affect PRICE_USD_LT_GAS_AR_100.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LT_GAS_CO2_100Null()
            Me(Me.tableMainMig.PRICE_USD_LT_GAS_CO2_100Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LT_GAS_ARO2_9802 (ARO2). The next helper tests
        ''' PRICE_USD_LT_GAS_ARCO2_9802 (ARCO2), so picking the wrong one reads the other field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LT_GAS_ARO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LT_GAS_ARO2_9802Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LT_GAS_ARO2_9802. It is easy to mix up with
        ''' SetPRICE_USD_LT_GAS_ARCO2_9802Null, which clears a different column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LT_GAS_ARO2_9802Null()
            Me(Me.tableMainMig.PRICE_USD_LT_GAS_ARO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LT_GAS_ARCO2_9802, not PRICE_USD_LT_GAS_ARO2_9802 above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LT_GAS_ARCO2_9802Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LT_GAS_ARCO2_9802Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LT_GAS_ARCO2_9802 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LT_GAS_ARCO2_9802Null()
            Me(Me.tableMainMig.PRICE_USD_LT_GAS_ARCO2_9802Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_USD_LT_GAS_AR_100. The GBP field tested first in this class is a separate
        ''' column with its own value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_USD_LT_GAS_AR_100Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_USD_LT_GAS_AR_100Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_USD_LT_GAS_AR_100. PRICE_GBP_LT_GAS_AR_100 keeps its value, so clearing
        ''' both needs both subs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_USD_LT_GAS_AR_100Null()
            Me(Me.tableMainMig.PRICE_USD_LT_GAS_AR_100Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_ENERGY. It is independent of PRICE_USD_ENERGY: one may be DBNull while
        ''' the other holds a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_ENERGYNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_ENERGYColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_ENERGY without touching PRICE_USD_ENERGY.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_ENERGYNull()
            Me(Me.tableMainMig.PRICE_BRL_ENERGYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_WORK for DBNull in the default row version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_WORKNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_WORKColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_WORK. If the row is Unchanged and not in an edit, it turns Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_WORKNull()
            Me(Me.tableMainMig.PRICE_BRL_WORKColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_KG_WIRE_FE. The first of the BRL KG fields follows the same rules as the
        ''' USD ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_KG_WIRE_FENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_KG_WIRE_FEColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_KG_WIRE_FE. PRICE_BRL_LB_WIRE_FE and PRICE_USD_KG_WIRE_FE are
        ''' unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_KG_WIRE_FENull()
            Me(Me.tableMainMig.PRICE_BRL_KG_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_KG_WIRE_SS, and returns False for a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_KG_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_KG_WIRE_SSColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_KG_WIRE_SS through the indexer, so change events fire as they do for
        ''' any write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_KG_WIRE_SSNull()
            Me(Me.tableMainMig.PRICE_BRL_KG_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_KG_WIRE_ALMG5 without starting an edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_KG_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_KG_WIRE_ALMG5Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_KG_WIRE_ALMG5. Inside BeginEdit, CancelEdit undoes this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_KG_WIRE_ALMG5Null()
            Me(Me.tableMainMig.PRICE_BRL_KG_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_KG_WIRE_ALSI5 for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_KG_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_KG_WIRE_ALSI5Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_KG_WIRE_ALSI5. The column's AllowDBNull setting decides whether this
        ''' succeeds or throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_KG_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PRICE_BRL_KG_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_KG_WIRE_CUAL8, separate from PRICE_BRL_LB_WIRE_CUAL8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_KG_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_KG_WIRE_CUAL8Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_KG_WIRE_CUAL8 for this row alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_KG_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PRICE_BRL_KG_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_KG_WIRE_CUSI3. After RejectChanges on an Unchanged row that was cleared,
        ''' it returns False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_KG_WIRE_CUSI3Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_KG_WIRE_CUSI3Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_KG_WIRE_CUSI3. The earlier value stays in the original version until
        ''' AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_KG_WIRE_CUSI3Null()
            Me(Me.tableMainMig.PRICE_BRL_KG_WIRE_CUSI3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_KG_WIRE_ALMGMN, the last BRL KG field handled here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_KG_WIRE_ALMGMNNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_KG_WIRE_ALMGMNColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_KG_WIRE_ALMGMN. The LB field with the same ending is handled by its own
        ''' helpers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_KG_WIRE_ALMGMNNull()
            Me(Me.tableMainMig.PRICE_BRL_KG_WIRE_ALMGMNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_LB_WIRE_FE, kept apart from PRICE_BRL_KG_WIRE_FE.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LB_WIRE_FENull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LB_WIRE_FEColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_LB_WIRE_FE. A row holding 9 in both FE fields keeps 9 in the KG one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LB_WIRE_FENull()
            Me(Me.tableMainMig.PRICE_BRL_LB_WIRE_FEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_LB_WIRE_SS for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LB_WIRE_SSNull() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LB_WIRE_SSColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_LB_WIRE_SS and raises ColumnChanging and ColumnChanged for that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LB_WIRE_SSNull()
            Me(Me.tableMainMig.PRICE_BRL_LB_WIRE_SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_LB_WIRE_ALMG5 in the row's default version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LB_WIRE_ALMG5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LB_WIRE_ALMG5Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_LB_WIRE_ALMG5. A column that disallows nulls makes this throw
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LB_WIRE_ALMG5Null()
            Me(Me.tableMainMig.PRICE_BRL_LB_WIRE_ALMG5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_LB_WIRE_ALSI5 without changing RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LB_WIRE_ALSI5Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LB_WIRE_ALSI5Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_LB_WIRE_ALSI5 on this row only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LB_WIRE_ALSI5Null()
            Me(Me.tableMainMig.PRICE_BRL_LB_WIRE_ALSI5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_LB_WIRE_CUAL8 for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LB_WIRE_CUAL8Null() As Boolean
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LB_WIRE_CUAL8Column)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_BRL_LB_WIRE_CUAL8. Reading it back with IsPRICE_BRL_LB_WIRE_CUAL8Null then
        ''' gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_BRL_LB_WIRE_CUAL8Null()
            Me(Me.tableMainMig.PRICE_BRL_LB_WIRE_CUAL8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PRICE_BRL_LB_WIRE_CUSI3. Worked case: a row holding 1.5 there returns False, and a
        ''' row where the field was set to DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_BRL_LB_WIRE_CUSI3Null() As Boolean
            ' A column from another table makes DataRow.IsNull throw ArgumentException, so this
            ' only works while tableMainMig refers to this row's own table.
            Return Me.IsNull(Me.tableMainMig.PRICE_BRL_LB_WIRE_CUSI3Column)
        End Function
        
    End Class
    
End Class
