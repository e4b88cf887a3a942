Option Strict Off
Option Explicit On

Partial Public Class GalsaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AddressDataTable
        Inherits Global.System.Data.TypedTableBase(Of AddressRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAddressRow( _
                    ByVal c_acctno As String,  _
                    ByVal c_acctname As String,  _
                    ByVal c_addr1 As String,  _
                    ByVal c_addr2 As String,  _
                    ByVal c_addr3 As String,  _
                    ByVal c_phone1 As String,  _
                    ByVal c_phone2 As String,  _
                    ByVal c_typecode As String,  _
                    ByVal c_spare1 As String,  _
                    ByVal c_spare2 As String,  _
                    ByVal c_spare3 As String,  _
                    ByVal c_spare4 As Boolean,  _
                    ByVal c_spare5 As Decimal,  _
                    ByVal c_spare6 As Decimal,  _
                    ByVal c_spare7 As Boolean,  _
                    ByVal c_emailadr As String) As AddressRow
            Dim rowAddressRow As AddressRow = CType(Me.NewRow,AddressRow)
            Dim columnValuesArray() As Object = New Object() {c_acctno, c_acctname, c_addr1, c_addr2, c_addr3, c_phone1, c_phone2, c_typecode, c_spare1, c_spare2, c_spare3, c_spare4, c_spare5, c_spare6, c_spare7, c_emailadr}
            rowAddressRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAddressRow)
            Return rowAddressRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByc_acctno(ByVal c_acctno As String) As AddressRow
            Return CType(Me.Rows.Find(New Object() {c_acctno}),AddressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AddressDataTable = CType(MyBase.Clone,AddressDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AddressDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnc_acctno = MyBase.Columns("c_acctno")
            Me.columnc_acctname = MyBase.Columns("c_acctname")
            Me.columnc_addr1 = MyBase.Columns("c_addr1")
            Me.columnc_addr2 = MyBase.Columns("c_addr2")
            Me.columnc_addr3 = MyBase.Columns("c_addr3")
            Me.columnc_phone1 = MyBase.Columns("c_phone1")
            Me.columnc_phone2 = MyBase.Columns("c_phone2")
            Me.columnc_typecode = MyBase.Columns("c_typecode")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_spare2 = MyBase.Columns("c_spare2")
            Me.columnc_spare3 = MyBase.Columns("c_spare3")
            Me.columnc_spare4 = MyBase.Columns("c_spare4")
            Me.columnc_spare5 = MyBase.Columns("c_spare5")
            Me.columnc_spare6 = MyBase.Columns("c_spare6")
            Me.columnc_spare7 = MyBase.Columns("c_spare7")
            Me.columnc_emailadr = MyBase.Columns("c_emailadr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnc_acctno = New Global.System.Data.DataColumn("c_acctno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_acctno)
            Me.columnc_acctname = New Global.System.Data.DataColumn("c_acctname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_acctname)
            Me.columnc_addr1 = New Global.System.Data.DataColumn("c_addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addr1)
            Me.columnc_addr2 = New Global.System.Data.DataColumn("c_addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addr2)
            Me.columnc_addr3 = New Global.System.Data.DataColumn("c_addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addr3)
            Me.columnc_phone1 = New Global.System.Data.DataColumn("c_phone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_phone1)
            Me.columnc_phone2 = New Global.System.Data.DataColumn("c_phone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_phone2)
            Me.columnc_typecode = New Global.System.Data.DataColumn("c_typecode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typecode)
            Me.columnc_spare1 = New Global.System.Data.DataColumn("c_spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare1)
            Me.columnc_spare2 = New Global.System.Data.DataColumn("c_spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare2)
            Me.columnc_spare3 = New Global.System.Data.DataColumn("c_spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare3)
            Me.columnc_spare4 = New Global.System.Data.DataColumn("c_spare4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare4)
            Me.columnc_spare5 = New Global.System.Data.DataColumn("c_spare5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare5)
            Me.columnc_spare6 = New Global.System.Data.DataColumn("c_spare6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare6)
            Me.columnc_spare7 = New Global.System.Data.DataColumn("c_spare7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare7)
            Me.columnc_emailadr = New Global.System.Data.DataColumn("c_emailadr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_emailadr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_acctno}, true))
            Me.columnc_acctno.AllowDBNull = false
            Me.columnc_acctno.Unique = true
            Me.columnc_acctno.MaxLength = 6
            Me.columnc_acctname.MaxLength = 50
            Me.columnc_addr1.MaxLength = 50
            Me.columnc_addr2.MaxLength = 50
            Me.columnc_addr3.MaxLength = 50
            Me.columnc_phone1.MaxLength = 30
            Me.columnc_phone2.MaxLength = 30
            Me.columnc_typecode.MaxLength = 1
            Me.columnc_spare1.MaxLength = 50
            Me.columnc_spare2.MaxLength = 50
            Me.columnc_spare3.MaxLength = 50
            Me.columnc_emailadr.MaxLength = 75
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAddressRow() As AddressRow
            Return CType(Me.NewRow,AddressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AddressRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AddressRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AddressRowChangedEvent) Is Nothing) Then
                RaiseEvent AddressRowChanged(Me, New AddressRowChangeEvent(CType(e.Row,AddressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AddressRowChangingEvent) Is Nothing) Then
                RaiseEvent AddressRowChanging(Me, New AddressRowChangeEvent(CType(e.Row,AddressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AddressRowDeletedEvent) Is Nothing) Then
                RaiseEvent AddressRowDeleted(Me, New AddressRowChangeEvent(CType(e.Row,AddressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AddressRowDeletingEvent) Is Nothing) Then
                RaiseEvent AddressRowDeleting(Me, New AddressRowChangeEvent(CType(e.Row,AddressRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAddressRow(ByVal row As AddressRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As GalsaBexDataSet = New GalsaBexDataSet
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
            attribute2.FixedValue = "AddressDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of MasterRow)
        
        Private columnc_keyid As Global.System.Data.DataColumn
        
        Private columnc_rptno As Global.System.Data.DataColumn
        
        Private columnc_acctno As Global.System.Data.DataColumn
        
        Private columnc_statcode As Global.System.Data.DataColumn
        
        Private columnc_escrowno As Global.System.Data.DataColumn
        
        Private columnc_esccompany As Global.System.Data.DataColumn
        
        Private columnc_escoffice As Global.System.Data.DataColumn
        
        Private columnc_escaddress As Global.System.Data.DataColumn
        
        Private columnc_escphones As Global.System.Data.DataColumn
        
        Private columnc_vacaseno As Global.System.Data.DataColumn
        
        Private columnc_fhacaseno As Global.System.Data.DataColumn
        
        Private columnc_caseno1 As Global.System.Data.DataColumn
        
        Private columnc_caseno2 As Global.System.Data.DataColumn
        
        Private columnc_tag1 As Global.System.Data.DataColumn
        
        Private columnc_tag2 As Global.System.Data.DataColumn
        
        Private columnc_tag3 As Global.System.Data.DataColumn
        
        Private columnc_estamt1 As Global.System.Data.DataColumn
        
        Private columnc_estamt2 As Global.System.Data.DataColumn
        
        Private columnc_estamt3 As Global.System.Data.DataColumn
        
        Private columnc_costamt1 As Global.System.Data.DataColumn
        
        Private columnc_costamt2 As Global.System.Data.DataColumn
        
        Private columnc_costamt3 As Global.System.Data.DataColumn
        
        Private columnc_costamt4 As Global.System.Data.DataColumn
        
        Private columnc_costamt5 As Global.System.Data.DataColumn
        
        Private columnc_dteadded As Global.System.Data.DataColumn
        
        Private columnc_dteupdated As Global.System.Data.DataColumn
        
        Private columnc_dteworked As Global.System.Data.DataColumn
        
        Private columnc_dtedone As Global.System.Data.DataColumn
        
        Private columnc_dteclosed As Global.System.Data.DataColumn
        
        Private columnc_compnote1 As Global.System.Data.DataColumn
        
        Private columnc_compnote2 As Global.System.Data.DataColumn
        
        Private columnc_compnote3 As Global.System.Data.DataColumn
        
        Private columnc_scompnote1 As Global.System.Data.DataColumn
        
        Private columnc_scompnote2 As Global.System.Data.DataColumn
        
        Private columnc_scompnote3 As Global.System.Data.DataColumn
        
        Private columnc_ncompnote1 As Global.System.Data.DataColumn
        
        Private columnc_ncompnote2 As Global.System.Data.DataColumn
        
        Private columnc_ncompnote3 As Global.System.Data.DataColumn
        
        Private columnc_remarks1 As Global.System.Data.DataColumn
        
        Private columnc_remarks2 As Global.System.Data.DataColumn
        
        Private columnc_remarks3 As Global.System.Data.DataColumn
        
        Private columnc_cntycode As Global.System.Data.DataColumn
        
        Private columnc_buildno As Global.System.Data.DataColumn
        
        Private columnc_srvaddr1 As Global.System.Data.DataColumn
        
        Private columnc_srvaddr2 As Global.System.Data.DataColumn
        
        Private columnc_srvcity As Global.System.Data.DataColumn
        
        Private columnc_srvstate As Global.System.Data.DataColumn
        
        Private columnc_srvzip As Global.System.Data.DataColumn
        
        Private columnc_srvaddress As Global.System.Data.DataColumn
        
        Private columnc_bname As Global.System.Data.DataColumn
        
        Private columnc_baddr1 As Global.System.Data.DataColumn
        
        Private columnc_baddr2 As Global.System.Data.DataColumn
        
        Private columnc_baddr3 As Global.System.Data.DataColumn
        
        Private columnc_oname As Global.System.Data.DataColumn
        
        Private columnc_oaddr1 As Global.System.Data.DataColumn
        
        Private columnc_oaddr2 As Global.System.Data.DataColumn
        
        Private columnc_oaddr3 As Global.System.Data.DataColumn
        
        Private columnc_sname As Global.System.Data.DataColumn
        
        Private columnc_saddr1 As Global.System.Data.DataColumn
        
        Private columnc_saddr2 As Global.System.Data.DataColumn
        
        Private columnc_saddr3 As Global.System.Data.DataColumn
        
        Private columnc_pdescrip1 As Global.System.Data.DataColumn
        
        Private columnc_pdescrip2 As Global.System.Data.DataColumn
        
        Private columnc_pdescrip3 As Global.System.Data.DataColumn
        
        Private columnc_typerpt1 As Global.System.Data.DataColumn
        
        Private columnc_typerpt2 As Global.System.Data.DataColumn
        
        Private columnc_typerpt3 As Global.System.Data.DataColumn
        
        Private columnc_typerpt4 As Global.System.Data.DataColumn
        
        Private columnc_typerpt5 As Global.System.Data.DataColumn
        
        Private columnc_findings1 As Global.System.Data.DataColumn
        
        Private columnc_findings2 As Global.System.Data.DataColumn
        
        Private columnc_findings3 As Global.System.Data.DataColumn
        
        Private columnc_findings4 As Global.System.Data.DataColumn
        
        Private columnc_findings5 As Global.System.Data.DataColumn
        
        Private columnc_findings6 As Global.System.Data.DataColumn
        
        Private columnc_findings7 As Global.System.Data.DataColumn
        
        Private columnc_findings8 As Global.System.Data.DataColumn
        
        Private columnc_notnote1 As Global.System.Data.DataColumn
        
        Private columnc_notnote2 As Global.System.Data.DataColumn
        
        Private columnc_notnote3 As Global.System.Data.DataColumn
        
        Private columnc_notnote4 As Global.System.Data.DataColumn
        
        Private columnc_spare1 As Global.System.Data.DataColumn
        
        Private columnc_spare2 As Global.System.Data.DataColumn
        
        Private columnc_spare3 As Global.System.Data.DataColumn
        
        Private columnc_spare4 As Global.System.Data.DataColumn
        
        Private columnc_spare5 As Global.System.Data.DataColumn
        
        Private columnc_spare6 As Global.System.Data.DataColumn
        
        Private columnc_spare7 As Global.System.Data.DataColumn
        
        Private columnc_spare8 As Global.System.Data.DataColumn
        
        Private columnc_sparenum1 As Global.System.Data.DataColumn
        
        Private columnc_sparenum2 As Global.System.Data.DataColumn
        
        Private columnc_spareyes1 As Global.System.Data.DataColumn
        
        Private columnc_spareyes2 As Global.System.Data.DataColumn
        
        Private columnc_imglocked As Global.System.Data.DataColumn
        
        Private columnc_techname As Global.System.Data.DataColumn
        
        Private columnc_spare9 As Global.System.Data.DataColumn
        
        Private columnc_spare10 As Global.System.Data.DataColumn
        
        Private columnc_spareint1 As Global.System.Data.DataColumn
        
        Private columnc_spareint2 As Global.System.Data.DataColumn
        
        Private columnc_bemailadr As Global.System.Data.DataColumn
        
        Private columnc_oemailadr As Global.System.Data.DataColumn
        
        Private columnc_semailadr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Master"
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
        Public ReadOnly Property c_keyidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_keyid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_rptnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_rptno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_acctnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_acctno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_statcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_statcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_escrownoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_escrowno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_esccompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_esccompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_escofficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_escoffice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_escaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_escaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_escphonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_escphones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_vacasenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_vacaseno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_fhacasenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_fhacaseno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_caseno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_caseno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_caseno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_caseno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_tag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_tag1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_tag2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_tag2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_tag3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_tag3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_estamt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_estamt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_estamt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_estamt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_estamt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_estamt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_costamt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_costamt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_costamt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_costamt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_costamt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_costamt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_costamt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_costamt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_costamt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_costamt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_dteaddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_dteadded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_dteupdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_dteupdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_dteworkedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_dteworked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_dtedoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_dtedone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_dteclosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_dteclosed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_compnote1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_compnote1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_compnote2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_compnote2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_compnote3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_compnote3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_scompnote1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_scompnote1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_scompnote2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_scompnote2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_scompnote3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_scompnote3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_ncompnote1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_ncompnote1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_ncompnote2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_ncompnote2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_ncompnote3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_ncompnote3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_remarks1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_remarks1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_remarks2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_remarks2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_remarks3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_remarks3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_cntycodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_cntycode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_buildnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_buildno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_srvaddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_srvaddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_srvaddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_srvaddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_srvcityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_srvcity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_srvstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_srvstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_srvzipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_srvzip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_srvaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_srvaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_bnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_bname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_baddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_baddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_baddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_baddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_baddr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_baddr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_onameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_oname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_oaddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_oaddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_oaddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_oaddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_oaddr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_oaddr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_snameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_saddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_saddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_saddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_saddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_saddr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_saddr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_pdescrip1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_pdescrip1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_pdescrip2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_pdescrip2
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MasterRowChanging As MasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MasterRowChanged As MasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MasterRowDeleting As MasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MasterRowDeleted As MasterRowChangeEventHandler
        
    End Class
    
End Class
