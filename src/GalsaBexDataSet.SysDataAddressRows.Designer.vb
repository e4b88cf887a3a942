Option Strict Off
Option Explicit On

Partial Public Class GalsaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_defaults() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_defaultsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_defaults' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_defaultsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_sslon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_sslonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sslon' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_sslonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_extraon1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_extraon1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_extraon1' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_extraon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_extraon2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_extraon2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_extraon2' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_extraon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_emailadr() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_emailadrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_emailadr' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_emailadrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_stmpsrv() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysData.c_stmpsrvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_stmpsrv' in table 'SysData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysData.c_stmpsrvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_storecounterNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_storecounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_storecounterNull()
            Me(Me.tableSysData.c_storecounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_invtcounterNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_invtcounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_invtcounterNull()
            Me(Me.tableSysData.c_invtcounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_catcounterNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_catcounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_catcounterNull()
            Me(Me.tableSysData.c_catcounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_copcounterNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_copcounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_copcounterNull()
            Me(Me.tableSysData.c_copcounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_shopcounterNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_shopcounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_shopcounterNull()
            Me(Me.tableSysData.c_shopcounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_shop2counterNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_shop2counterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_shop2counterNull()
            Me(Me.tableSysData.c_shop2counterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_upccounterNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_upccounterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_upccounterNull()
            Me(Me.tableSysData.c_upccounterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_selnameplusNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_selnameplusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_selnameplusNull()
            Me(Me.tableSysData.c_selnameplusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_expiredefNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_expiredefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_expiredefNull()
            Me(Me.tableSysData.c_expiredefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_autoexpireNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_autoexpireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_autoexpireNull()
            Me(Me.tableSysData.c_autoexpireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_filterdefNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_filterdefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_filterdefNull()
            Me(Me.tableSysData.c_filterdefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_sysid01Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_sysid01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_sysid01Null()
            Me(Me.tableSysData.c_sysid01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_sysid02Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_sysid02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_sysid02Null()
            Me(Me.tableSysData.c_sysid02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_sysid03Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_sysid03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_sysid03Null()
            Me(Me.tableSysData.c_sysid03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_sysid04Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_sysid04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_sysid04Null()
            Me(Me.tableSysData.c_sysid04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_sysid05Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_sysid05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_sysid05Null()
            Me(Me.tableSysData.c_sysid05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare01Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_spare01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare01Null()
            Me(Me.tableSysData.c_spare01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare02Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_spare02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare02Null()
            Me(Me.tableSysData.c_spare02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare03Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_spare03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare03Null()
            Me(Me.tableSysData.c_spare03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare04Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_spare04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare04Null()
            Me(Me.tableSysData.c_spare04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare05Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_spare05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare05Null()
            Me(Me.tableSysData.c_spare05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare06Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_spare06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare06Null()
            Me(Me.tableSysData.c_spare06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_companyNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_companyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_companyNull()
            Me(Me.tableSysData.c_companyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_addr1Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_addr1Null()
            Me(Me.tableSysData.c_addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_addr2Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_addr2Null()
            Me(Me.tableSysData.c_addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_addr3Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_addr3Null()
            Me(Me.tableSysData.c_addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_phone1Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_phone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_phone1Null()
            Me(Me.tableSysData.c_phone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_phone2Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_phone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_phone2Null()
            Me(Me.tableSysData.c_phone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_statelicnoNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_statelicnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_statelicnoNull()
            Me(Me.tableSysData.c_statelicnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_licregnoNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_licregnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_licregnoNull()
            Me(Me.tableSysData.c_licregnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_deftechNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_deftechColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_deftechNull()
            Me(Me.tableSysData.c_deftechColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_defstateNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_defstateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_defstateNull()
            Me(Me.tableSysData.c_defstateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_logoNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_logoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_logoNull()
            Me(Me.tableSysData.c_logoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_emailidNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_emailidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_emailidNull()
            Me(Me.tableSysData.c_emailidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_emailpwNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_emailpwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_emailpwNull()
            Me(Me.tableSysData.c_emailpwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_emailportNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_emailportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_emailportNull()
            Me(Me.tableSysData.c_emailportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_emailsignNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_emailsignColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_emailsignNull()
            Me(Me.tableSysData.c_emailsignColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_defaultsNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_defaultsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_defaultsNull()
            Me(Me.tableSysData.c_defaultsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_sslonNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_sslonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_sslonNull()
            Me(Me.tableSysData.c_sslonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_extraon1Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_extraon1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_extraon1Null()
            Me(Me.tableSysData.c_extraon1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_extraon2Null() As Boolean
            Return Me.IsNull(Me.tableSysData.c_extraon2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_extraon2Null()
            Me(Me.tableSysData.c_extraon2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_emailadrNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_emailadrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_emailadrNull()
            Me(Me.tableSysData.c_emailadrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_stmpsrvNull() As Boolean
            Return Me.IsNull(Me.tableSysData.c_stmpsrvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_stmpsrvNull()
            Me(Me.tableSysData.c_stmpsrvColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AddressRow
        Inherits Global.System.Data.DataRow
        
        Private tableAddress As AddressDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAddress = CType(Me.Table,AddressDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_acctno() As String
            Get
                Return CType(Me(Me.tableAddress.c_acctnoColumn),String)
            End Get
            Set
                Me(Me.tableAddress.c_acctnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_acctname() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_acctnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_acctname' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_acctnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr1' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr2' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr3' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_phone1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_phone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_phone1' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_phone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_phone2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_phone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_phone2' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_phone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_typecode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_typecodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_typecode' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_typecodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_spare1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare1' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_spare1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_spare2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare2' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_spare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_spare3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare3' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_spare3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_spare4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare4' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_spare4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_spare5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare5' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_spare5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAddress.c_spare6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare6' in table 'Address' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAddress.c_spare6Column) = value
            End Set
        End Property
        
    End Class
    
End Class
