Option Strict Off
Option Explicit On

Partial Public Class GalsaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spare2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare2' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spare3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare3' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spare3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spare4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare4' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spare4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spare5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare5' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spare5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spare6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare6' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spare6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spare7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare7' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spare7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spare8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare8' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spare8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_sparenum1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_sparenum1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sparenum1' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_sparenum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_sparenum2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_sparenum2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_sparenum2' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_sparenum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spareyes1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spareyes1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spareyes1' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spareyes1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spareyes2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spareyes2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spareyes2' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spareyes2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_imglocked() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_imglockedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_imglocked' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_imglockedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_techname() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_technameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_techname' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_technameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spare9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare9' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spare9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spare10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare10' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spare10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spareint1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spareint1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spareint1' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spareint1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spareint2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_spareint2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spareint2' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_spareint2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_bemailadr() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_bemailadrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_bemailadr' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_bemailadrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_oemailadr() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_oemailadrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_oemailadr' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_oemailadrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_semailadr() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaster.c_semailadrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_semailadr' in table 'Master' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaster.c_semailadrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_rptnoNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_rptnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_rptnoNull()
            Me(Me.tableMaster.c_rptnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_acctnoNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_acctnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_acctnoNull()
            Me(Me.tableMaster.c_acctnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_statcodeNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_statcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_statcodeNull()
            Me(Me.tableMaster.c_statcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_escrownoNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_escrownoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_escrownoNull()
            Me(Me.tableMaster.c_escrownoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_esccompanyNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_esccompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_esccompanyNull()
            Me(Me.tableMaster.c_esccompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_escofficeNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_escofficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_escofficeNull()
            Me(Me.tableMaster.c_escofficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_escaddressNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_escaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_escaddressNull()
            Me(Me.tableMaster.c_escaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_escphonesNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_escphonesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_escphonesNull()
            Me(Me.tableMaster.c_escphonesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_vacasenoNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_vacasenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_vacasenoNull()
            Me(Me.tableMaster.c_vacasenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_fhacasenoNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_fhacasenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_fhacasenoNull()
            Me(Me.tableMaster.c_fhacasenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_caseno1Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_caseno1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_caseno1Null()
            Me(Me.tableMaster.c_caseno1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_caseno2Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_caseno2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_caseno2Null()
            Me(Me.tableMaster.c_caseno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_tag1Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_tag1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_tag1Null()
            Me(Me.tableMaster.c_tag1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_tag2Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_tag2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_tag2Null()
            Me(Me.tableMaster.c_tag2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_tag3Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_tag3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_tag3Null()
            Me(Me.tableMaster.c_tag3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_estamt1Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_estamt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_estamt1Null()
            Me(Me.tableMaster.c_estamt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_estamt2Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_estamt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_estamt2Null()
            Me(Me.tableMaster.c_estamt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_estamt3Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_estamt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_estamt3Null()
            Me(Me.tableMaster.c_estamt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_costamt1Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_costamt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_costamt1Null()
            Me(Me.tableMaster.c_costamt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_costamt2Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_costamt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_costamt2Null()
            Me(Me.tableMaster.c_costamt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_costamt3Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_costamt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_costamt3Null()
            Me(Me.tableMaster.c_costamt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_costamt4Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_costamt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_costamt4Null()
            Me(Me.tableMaster.c_costamt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_costamt5Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_costamt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_costamt5Null()
            Me(Me.tableMaster.c_costamt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_dteaddedNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_dteaddedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_dteaddedNull()
            Me(Me.tableMaster.c_dteaddedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_dteupdatedNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_dteupdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_dteupdatedNull()
            Me(Me.tableMaster.c_dteupdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_dteworkedNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_dteworkedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_dteworkedNull()
            Me(Me.tableMaster.c_dteworkedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_dtedoneNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_dtedoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_dtedoneNull()
            Me(Me.tableMaster.c_dtedoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_dteclosedNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_dteclosedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_dteclosedNull()
            Me(Me.tableMaster.c_dteclosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_compnote1Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_compnote1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_compnote1Null()
            Me(Me.tableMaster.c_compnote1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_compnote2Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_compnote2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_compnote2Null()
            Me(Me.tableMaster.c_compnote2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_compnote3Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_compnote3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_compnote3Null()
            Me(Me.tableMaster.c_compnote3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_scompnote1Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_scompnote1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_scompnote1Null()
            Me(Me.tableMaster.c_scompnote1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_scompnote2Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_scompnote2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_scompnote2Null()
            Me(Me.tableMaster.c_scompnote2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_scompnote3Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_scompnote3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_scompnote3Null()
            Me(Me.tableMaster.c_scompnote3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_ncompnote1Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_ncompnote1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_ncompnote1Null()
            Me(Me.tableMaster.c_ncompnote1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_ncompnote2Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_ncompnote2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_ncompnote2Null()
            Me(Me.tableMaster.c_ncompnote2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_ncompnote3Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_ncompnote3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_ncompnote3Null()
            Me(Me.tableMaster.c_ncompnote3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_remarks1Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_remarks1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_remarks1Null()
            Me(Me.tableMaster.c_remarks1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_remarks2Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_remarks2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_remarks2Null()
            Me(Me.tableMaster.c_remarks2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_remarks3Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_remarks3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_remarks3Null()
            Me(Me.tableMaster.c_remarks3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_cntycodeNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_cntycodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_cntycodeNull()
            Me(Me.tableMaster.c_cntycodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_buildnoNull() As Boolean
            Return Me.IsNull(Me.tableMaster.c_buildnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_buildnoNull()
            Me(Me.tableMaster.c_buildnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_srvaddr1Null() As Boolean
            Return Me.IsNull(Me.tableMaster.c_srvaddr1Column)
        End Function
        
    End Class
    
End Class
