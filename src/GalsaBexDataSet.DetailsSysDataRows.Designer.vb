Partial Public Class GalsaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_findings1Null()
            Me(Me.tableDetails.c_findings1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_findings2Null() As Boolean
            Return Me.IsNull(Me.tableDetails.c_findings2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_findings2Null()
            Me(Me.tableDetails.c_findings2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_findings3Null() As Boolean
            Return Me.IsNull(Me.tableDetails.c_findings3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_findings3Null()
            Me(Me.tableDetails.c_findings3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_rmdationNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_rmdationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_rmdationNull()
            Me(Me.tableDetails.c_rmdationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_selnameNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_selnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_selnameNull()
            Me(Me.tableDetails.c_selnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_notesNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_notesNull()
            Me(Me.tableDetails.c_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_inspectedNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_inspectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_inspectedNull()
            Me(Me.tableDetails.c_inspectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_estimatedNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_estimatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_estimatedNull()
            Me(Me.tableDetails.c_estimatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_typefindingsNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_typefindingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_typefindingsNull()
            Me(Me.tableDetails.c_typefindingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare1Null() As Boolean
            Return Me.IsNull(Me.tableDetails.c_spare1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare1Null()
            Me(Me.tableDetails.c_spare1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare2Null() As Boolean
            Return Me.IsNull(Me.tableDetails.c_spare2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare2Null()
            Me(Me.tableDetails.c_spare2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare3Null() As Boolean
            Return Me.IsNull(Me.tableDetails.c_spare3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare3Null()
            Me(Me.tableDetails.c_spare3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare4Null() As Boolean
            Return Me.IsNull(Me.tableDetails.c_spare4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare4Null()
            Me(Me.tableDetails.c_spare4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_typestruNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_typestruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_typestruNull()
            Me(Me.tableDetails.c_typestruColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SysDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableSysData As SysDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSysData = CType(Me.Table,SysDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_keyid() As String
            Get
                Return CType(Me(Me.tableSysData.c_keyidColumn),String)
            End Get
            Set
                Me(Me.tableSysData.c_keyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_storecounter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_storecounterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_storecounter' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_storecounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_invtcounter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_invtcounterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_invtcounter' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_invtcounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_catcounter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_catcounterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_catcounter' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_catcounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_copcounter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_copcounterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_copcounter' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_copcounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_shopcounter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_shopcounterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_shopcounter' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_shopcounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_shop2counter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_shop2counterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_shop2counter' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_shop2counterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_upccounter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_upccounterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_upccounter' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_upccounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_selnameplus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_selnameplusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_selnameplus' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_selnameplusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_expiredef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_expiredefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_expiredef' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_expiredefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_autoexpire() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_autoexpireColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_autoexpire' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_autoexpireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_filterdef() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_filterdefColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_filterdef' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_filterdefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_sysid01() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_sysid01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sysid01' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_sysid01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_sysid02() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_sysid02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sysid02' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_sysid02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_sysid03() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_sysid03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sysid03' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_sysid03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_sysid04() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_sysid04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sysid04' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_sysid04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_sysid05() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_sysid05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sysid05' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_sysid05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_spare01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare01' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_spare01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_spare02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare02' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_spare02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_spare03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare03' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_spare03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare04() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_spare04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare04' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_spare04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_spare05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare05' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_spare05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_spare06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare06' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_spare06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_company() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_companyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_company' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_companyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr1' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr2' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr3' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_phone1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_phone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_phone1' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_phone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_phone2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_phone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_phone2' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_phone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_statelicno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_statelicnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_statelicno' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_statelicnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_licregno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_licregnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_licregno' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_licregnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_deftech() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_deftechColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_deftech' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_deftechColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_defstate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_defstateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_defstate' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_defstateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_logo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_logoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_logo' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_logoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_emailid() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_emailidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_emailid' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_emailidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_emailpw() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_emailpwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_emailpw' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_emailpwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_emailport() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_emailportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_emailport' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_emailportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_emailsign() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_emailsignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_emailsign' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_emailsignColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
