Option Strict Off
Option Explicit On

Partial Public Class GalsaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SelOptionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_selname() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelOptions.c_selnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_selname' in table 'SelOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelOptions.c_selnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelOptions.c_activeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_active' in table 'SelOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelOptions.c_activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_typeid() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelOptions.c_typeidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_typeid' in table 'SelOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelOptions.c_typeidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_addcode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSelOptions.c_addcodeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addcode' in table 'SelOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelOptions.c_addcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_level() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelOptions.c_levelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_level' in table 'SelOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelOptions.c_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_codeidNull() As Boolean
            Return Me.IsNull(Me.tableSelOptions.c_codeidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_codeidNull()
            Me(Me.tableSelOptions.c_codeidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_optionNull() As Boolean
            Return Me.IsNull(Me.tableSelOptions.c_optionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_optionNull()
            Me(Me.tableSelOptions.c_optionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_selnameNull() As Boolean
            Return Me.IsNull(Me.tableSelOptions.c_selnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_selnameNull()
            Me(Me.tableSelOptions.c_selnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_activeNull() As Boolean
            Return Me.IsNull(Me.tableSelOptions.c_activeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_activeNull()
            Me(Me.tableSelOptions.c_activeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_typeidNull() As Boolean
            Return Me.IsNull(Me.tableSelOptions.c_typeidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_typeidNull()
            Me(Me.tableSelOptions.c_typeidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_addcodeNull() As Boolean
            Return Me.IsNull(Me.tableSelOptions.c_addcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_addcodeNull()
            Me(Me.tableSelOptions.c_addcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_levelNull() As Boolean
            Return Me.IsNull(Me.tableSelOptions.c_levelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_levelNull()
            Me(Me.tableSelOptions.c_levelColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CatalogRow
        Inherits Global.System.Data.DataRow
        
        Private tableCatalog As CatalogDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCatalog = CType(Me.Table,CatalogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_keyid() As String
            Get
                Return CType(Me(Me.tableCatalog.c_keyidColumn),String)
            End Get
            Set
                Me(Me.tableCatalog.c_keyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_findings1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalog.c_findings1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_findings1' in table 'Catalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalog.c_findings1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_findings2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalog.c_findings2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_findings2' in table 'Catalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalog.c_findings2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_rmdation() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalog.c_rmdationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_rmdation' in table 'Catalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalog.c_rmdationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_typecode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalog.c_typecodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_typecode' in table 'Catalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalog.c_typecodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCatalog.c_spare1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare1' in table 'Catalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalog.c_spare1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCatalog.c_spare2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare2' in table 'Catalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalog.c_spare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCatalog.c_spare3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare3' in table 'Catalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalog.c_spare3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCatalog.c_spare4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare4' in table 'Catalog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCatalog.c_spare4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_findings1Null() As Boolean
            Return Me.IsNull(Me.tableCatalog.c_findings1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_findings1Null()
            Me(Me.tableCatalog.c_findings1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_findings2Null() As Boolean
            Return Me.IsNull(Me.tableCatalog.c_findings2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_findings2Null()
            Me(Me.tableCatalog.c_findings2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_rmdationNull() As Boolean
            Return Me.IsNull(Me.tableCatalog.c_rmdationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_rmdationNull()
            Me(Me.tableCatalog.c_rmdationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_typecodeNull() As Boolean
            Return Me.IsNull(Me.tableCatalog.c_typecodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_typecodeNull()
            Me(Me.tableCatalog.c_typecodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare1Null() As Boolean
            Return Me.IsNull(Me.tableCatalog.c_spare1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare1Null()
            Me(Me.tableCatalog.c_spare1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare2Null() As Boolean
            Return Me.IsNull(Me.tableCatalog.c_spare2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare2Null()
            Me(Me.tableCatalog.c_spare2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare3Null() As Boolean
            Return Me.IsNull(Me.tableCatalog.c_spare3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare3Null()
            Me(Me.tableCatalog.c_spare3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_spare4Null() As Boolean
            Return Me.IsNull(Me.tableCatalog.c_spare4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_spare4Null()
            Me(Me.tableCatalog.c_spare4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetails As DetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetails = CType(Me.Table,DetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_keyid() As String
            Get
                Return CType(Me(Me.tableDetails.c_keyidColumn),String)
            End Get
            Set
                Me(Me.tableDetails.c_keyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_rptno() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_rptnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_rptno' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_rptnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_statcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_statcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_statcode' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_statcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_areacode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_areacodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_areacode' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_areacodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_price' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_section() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_sectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_section' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_sectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_findings1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_findings1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_findings1' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_findings1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_findings2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_findings2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_findings2' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_findings2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_findings3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_findings3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_findings3' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_findings3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_rmdation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_rmdationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_rmdation' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_rmdationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_selname() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_selnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_selname' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_selnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_notes' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_inspected() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_inspectedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_inspected' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_inspectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_estimated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_estimatedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_estimated' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_estimatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_typefindings() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_typefindingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_typefindings' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_typefindingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_spare1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare1' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_spare1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_spare2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare2' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_spare2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_spare3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare3' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_spare3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_spare4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_spare4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_spare4' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_spare4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_typestru() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails.c_typestruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_typestru' in table 'Details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails.c_typestruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_rptnoNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_rptnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_rptnoNull()
            Me(Me.tableDetails.c_rptnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_statcodeNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_statcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_statcodeNull()
            Me(Me.tableDetails.c_statcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_areacodeNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_areacodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_areacodeNull()
            Me(Me.tableDetails.c_areacodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_priceNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_priceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_priceNull()
            Me(Me.tableDetails.c_priceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_sectionNull() As Boolean
            Return Me.IsNull(Me.tableDetails.c_sectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setc_sectionNull()
            Me(Me.tableDetails.c_sectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isc_findings1Null() As Boolean
            Return Me.IsNull(Me.tableDetails.c_findings1Column)
        End Function
        
    End Class
    
End Class
