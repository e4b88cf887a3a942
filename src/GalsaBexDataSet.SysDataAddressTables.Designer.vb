Partial Public Class GalsaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysDataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSysDataRow(ByVal c_keyid As String, ByVal c_storecounter As Decimal, ByVal c_invtcounter As Decimal, ByVal c_catcounter As Decimal, ByVal c_copcounter As Decimal, ByVal c_shopcounter As Decimal, ByVal c_shop2counter As Decimal, ByVal c_upccounter As Decimal, ByVal c_selnameplus As Boolean, ByVal c_expiredef As Decimal, ByVal c_autoexpire As Boolean, ByVal c_filterdef As Boolean, ByVal c_sysid01 As String, ByVal c_sysid02 As String, ByVal c_sysid03 As String, ByVal c_sysid04 As String, ByVal c_sysid05 As String, ByVal c_spare01 As Boolean, ByVal c_spare02 As Boolean, ByVal c_spare03 As Boolean, ByVal c_spare04 As String, ByVal c_spare05 As Decimal, ByVal c_spare06 As Decimal, ByVal c_company As String, ByVal c_addr1 As String, ByVal c_addr2 As String, ByVal c_addr3 As String, ByVal c_phone1 As String, ByVal c_phone2 As String, ByVal c_statelicno As String, ByVal c_licregno As String, ByVal c_deftech As String, ByVal c_defstate As String, ByVal c_logo As Boolean, ByVal c_emailid As String, ByVal c_emailpw As String, ByVal c_emailport As String, ByVal c_emailsign As String, ByVal c_defaults As String, ByVal c_sslon As Boolean, ByVal c_extraon1 As Boolean, ByVal c_extraon2 As Boolean, ByVal c_emailadr As String, ByVal c_stmpsrv As String) As SysDataRow
            Dim rowSysDataRow As SysDataRow = CType(Me.NewRow,SysDataRow)
            Dim columnValuesArray() As Object = New Object() {c_keyid, c_storecounter, c_invtcounter, c_catcounter, c_copcounter, c_shopcounter, c_shop2counter, c_upccounter, c_selnameplus, c_expiredef, c_autoexpire, c_filterdef, c_sysid01, c_sysid02, c_sysid03, c_sysid04, c_sysid05, c_spare01, c_spare02, c_spare03, c_spare04, c_spare05, c_spare06, c_company, c_addr1, c_addr2, c_addr3, c_phone1, c_phone2, c_statelicno, c_licregno, c_deftech, c_defstate, c_logo, c_emailid, c_emailpw, c_emailport, c_emailsign, c_defaults, c_sslon, c_extraon1, c_extraon2, c_emailadr, c_stmpsrv}
            rowSysDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSysDataRow)
            Return rowSysDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByc_keyid(ByVal c_keyid As String) As SysDataRow
            Return CType(Me.Rows.Find(New Object() {c_keyid}),SysDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SysDataDataTable = CType(MyBase.Clone,SysDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SysDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_storecounter = MyBase.Columns("c_storecounter")
            Me.columnc_invtcounter = MyBase.Columns("c_invtcounter")
            Me.columnc_catcounter = MyBase.Columns("c_catcounter")
            Me.columnc_copcounter = MyBase.Columns("c_copcounter")
            Me.columnc_shopcounter = MyBase.Columns("c_shopcounter")
            Me.columnc_shop2counter = MyBase.Columns("c_shop2counter")
            Me.columnc_upccounter = MyBase.Columns("c_upccounter")
            Me.columnc_selnameplus = MyBase.Columns("c_selnameplus")
            Me.columnc_expiredef = MyBase.Columns("c_expiredef")
            Me.columnc_autoexpire = MyBase.Columns("c_autoexpire")
            Me.columnc_filterdef = MyBase.Columns("c_filterdef")
            Me.columnc_sysid01 = MyBase.Columns("c_sysid01")
            Me.columnc_sysid02 = MyBase.Columns("c_sysid02")
            Me.columnc_sysid03 = MyBase.Columns("c_sysid03")
            Me.columnc_sysid04 = MyBase.Columns("c_sysid04")
            Me.columnc_sysid05 = MyBase.Columns("c_sysid05")
            Me.columnc_spare01 = MyBase.Columns("c_spare01")
            Me.columnc_spare02 = MyBase.Columns("c_spare02")
            Me.columnc_spare03 = MyBase.Columns("c_spare03")
            Me.columnc_spare04 = MyBase.Columns("c_spare04")
            Me.columnc_spare05 = MyBase.Columns("c_spare05")
            Me.columnc_spare06 = MyBase.Columns("c_spare06")
            Me.columnc_company = MyBase.Columns("c_company")
            Me.columnc_addr1 = MyBase.Columns("c_addr1")
            Me.columnc_addr2 = MyBase.Columns("c_addr2")
            Me.columnc_addr3 = MyBase.Columns("c_addr3")
            Me.columnc_phone1 = MyBase.Columns("c_phone1")
            Me.columnc_phone2 = MyBase.Columns("c_phone2")
            Me.columnc_statelicno = MyBase.Columns("c_statelicno")
            Me.columnc_licregno = MyBase.Columns("c_licregno")
            Me.columnc_deftech = MyBase.Columns("c_deftech")
            Me.columnc_defstate = MyBase.Columns("c_defstate")
            Me.columnc_logo = MyBase.Columns("c_logo")
            Me.columnc_emailid = MyBase.Columns("c_emailid")
            Me.columnc_emailpw = MyBase.Columns("c_emailpw")
            Me.columnc_emailport = MyBase.Columns("c_emailport")
            Me.columnc_emailsign = MyBase.Columns("c_emailsign")
            Me.columnc_defaults = MyBase.Columns("c_defaults")
            Me.columnc_sslon = MyBase.Columns("c_sslon")
            Me.columnc_extraon1 = MyBase.Columns("c_extraon1")
            Me.columnc_extraon2 = MyBase.Columns("c_extraon2")
            Me.columnc_emailadr = MyBase.Columns("c_emailadr")
            Me.columnc_stmpsrv = MyBase.Columns("c_stmpsrv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnc_keyid = New Global.System.Data.DataColumn("c_keyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyid)
            Me.columnc_storecounter = New Global.System.Data.DataColumn("c_storecounter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_storecounter)
            Me.columnc_invtcounter = New Global.System.Data.DataColumn("c_invtcounter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_invtcounter)
            Me.columnc_catcounter = New Global.System.Data.DataColumn("c_catcounter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_catcounter)
            Me.columnc_copcounter = New Global.System.Data.DataColumn("c_copcounter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_copcounter)
            Me.columnc_shopcounter = New Global.System.Data.DataColumn("c_shopcounter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shopcounter)
            Me.columnc_shop2counter = New Global.System.Data.DataColumn("c_shop2counter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shop2counter)
            Me.columnc_upccounter = New Global.System.Data.DataColumn("c_upccounter", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_upccounter)
            Me.columnc_selnameplus = New Global.System.Data.DataColumn("c_selnameplus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_selnameplus)
            Me.columnc_expiredef = New Global.System.Data.DataColumn("c_expiredef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_expiredef)
            Me.columnc_autoexpire = New Global.System.Data.DataColumn("c_autoexpire", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_autoexpire)
            Me.columnc_filterdef = New Global.System.Data.DataColumn("c_filterdef", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_filterdef)
            Me.columnc_sysid01 = New Global.System.Data.DataColumn("c_sysid01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sysid01)
            Me.columnc_sysid02 = New Global.System.Data.DataColumn("c_sysid02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sysid02)
            Me.columnc_sysid03 = New Global.System.Data.DataColumn("c_sysid03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sysid03)
            Me.columnc_sysid04 = New Global.System.Data.DataColumn("c_sysid04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sysid04)
            Me.columnc_sysid05 = New Global.System.Data.DataColumn("c_sysid05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sysid05)
            Me.columnc_spare01 = New Global.System.Data.DataColumn("c_spare01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare01)
            Me.columnc_spare02 = New Global.System.Data.DataColumn("c_spare02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare02)
            Me.columnc_spare03 = New Global.System.Data.DataColumn("c_spare03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare03)
            Me.columnc_spare04 = New Global.System.Data.DataColumn("c_spare04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare04)
            Me.columnc_spare05 = New Global.System.Data.DataColumn("c_spare05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare05)
            Me.columnc_spare06 = New Global.System.Data.DataColumn("c_spare06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare06)
            Me.columnc_company = New Global.System.Data.DataColumn("c_company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_company)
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
            Me.columnc_statelicno = New Global.System.Data.DataColumn("c_statelicno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_statelicno)
            Me.columnc_licregno = New Global.System.Data.DataColumn("c_licregno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_licregno)
            Me.columnc_deftech = New Global.System.Data.DataColumn("c_deftech", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_deftech)
            Me.columnc_defstate = New Global.System.Data.DataColumn("c_defstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_defstate)
            Me.columnc_logo = New Global.System.Data.DataColumn("c_logo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_logo)
            Me.columnc_emailid = New Global.System.Data.DataColumn("c_emailid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_emailid)
            Me.columnc_emailpw = New Global.System.Data.DataColumn("c_emailpw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_emailpw)
            Me.columnc_emailport = New Global.System.Data.DataColumn("c_emailport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_emailport)
            Me.columnc_emailsign = New Global.System.Data.DataColumn("c_emailsign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_emailsign)
            Me.columnc_defaults = New Global.System.Data.DataColumn("c_defaults", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_defaults)
            Me.columnc_sslon = New Global.System.Data.DataColumn("c_sslon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sslon)
            Me.columnc_extraon1 = New Global.System.Data.DataColumn("c_extraon1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_extraon1)
            Me.columnc_extraon2 = New Global.System.Data.DataColumn("c_extraon2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_extraon2)
            Me.columnc_emailadr = New Global.System.Data.DataColumn("c_emailadr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_emailadr)
            Me.columnc_stmpsrv = New Global.System.Data.DataColumn("c_stmpsrv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_stmpsrv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_keyid}, true))
            Me.columnc_keyid.AllowDBNull = false
            Me.columnc_keyid.Unique = true
            Me.columnc_keyid.MaxLength = 4
            Me.columnc_sysid01.MaxLength = 1
            Me.columnc_sysid02.MaxLength = 8
            Me.columnc_sysid03.MaxLength = 20
            Me.columnc_sysid04.MaxLength = 20
            Me.columnc_sysid05.MaxLength = 1
            Me.columnc_spare04.MaxLength = 5
            Me.columnc_company.MaxLength = 50
            Me.columnc_addr1.MaxLength = 50
            Me.columnc_addr2.MaxLength = 50
            Me.columnc_addr3.MaxLength = 50
            Me.columnc_phone1.MaxLength = 35
            Me.columnc_phone2.MaxLength = 35
            Me.columnc_statelicno.MaxLength = 35
            Me.columnc_licregno.MaxLength = 35
            Me.columnc_deftech.MaxLength = 35
            Me.columnc_defstate.MaxLength = 2
            Me.columnc_emailid.MaxLength = 75
            Me.columnc_emailpw.MaxLength = 50
            Me.columnc_emailport.MaxLength = 4
            Me.columnc_emailsign.MaxLength = 1000
            Me.columnc_defaults.MaxLength = 50
            Me.columnc_emailadr.MaxLength = 75
            Me.columnc_stmpsrv.MaxLength = 75
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSysDataRow() As SysDataRow
            Return CType(Me.NewRow,SysDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SysDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SysDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SysDataRowChangedEvent) Is Nothing) Then
                RaiseEvent SysDataRowChanged(Me, New SysDataRowChangeEvent(CType(e.Row,SysDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SysDataRowChangingEvent) Is Nothing) Then
                RaiseEvent SysDataRowChanging(Me, New SysDataRowChangeEvent(CType(e.Row,SysDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SysDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent SysDataRowDeleted(Me, New SysDataRowChangeEvent(CType(e.Row,SysDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SysDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent SysDataRowDeleting(Me, New SysDataRowChangeEvent(CType(e.Row,SysDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSysDataRow(ByVal row As SysDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As GalsaBexDataSet = New GalsaBexDataSet()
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
            attribute2.FixedValue = "SysDataDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AddressDataTable
        Inherits Global.System.Data.TypedTableBase(Of AddressRow)
        
        Private columnc_acctno As Global.System.Data.DataColumn
        
        Private columnc_acctname As Global.System.Data.DataColumn
        
        Private columnc_addr1 As Global.System.Data.DataColumn
        
        Private columnc_addr2 As Global.System.Data.DataColumn
        
        Private columnc_addr3 As Global.System.Data.DataColumn
        
        Private columnc_phone1 As Global.System.Data.DataColumn
        
        Private columnc_phone2 As Global.System.Data.DataColumn
        
        Private columnc_typecode As Global.System.Data.DataColumn
        
        Private columnc_spare1 As Global.System.Data.DataColumn
        
        Private columnc_spare2 As Global.System.Data.DataColumn
        
        Private columnc_spare3 As Global.System.Data.DataColumn
        
        Private columnc_spare4 As Global.System.Data.DataColumn
        
        Private columnc_spare5 As Global.System.Data.DataColumn
        
        Private columnc_spare6 As Global.System.Data.DataColumn
        
        Private columnc_spare7 As Global.System.Data.DataColumn
        
        Private columnc_emailadr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Address"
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
        Public ReadOnly Property c_acctnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_acctno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_acctnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_acctname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_addr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_addr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_phone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_phone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_phone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_phone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_typecodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_typecode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_emailadrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_emailadr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AddressRow
            Get
                Return CType(Me.Rows(index),AddressRow)
            End Get
        End Property
        
        Public Event AddressRowChanging As AddressRowChangeEventHandler
        
        Public Event AddressRowChanged As AddressRowChangeEventHandler
        
        Public Event AddressRowDeleting As AddressRowChangeEventHandler
        
        Public Event AddressRowDeleted As AddressRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAddressRow(ByVal row As AddressRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
