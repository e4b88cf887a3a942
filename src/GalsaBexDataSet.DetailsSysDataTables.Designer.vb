Option Strict Off
Option Explicit On

Partial Public Class GalsaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDetailsRow(ByVal c_keyid As String, ByVal c_rptno As String, ByVal c_statcode As String, ByVal c_areacode As String, ByVal c_price As Decimal, ByVal c_section As String, ByVal c_findings1 As String, ByVal c_findings2 As String, ByVal c_findings3 As String, ByVal c_rmdation As String, ByVal c_selname As String, ByVal c_notes As String, ByVal c_inspected As Boolean, ByVal c_estimated As Boolean, ByVal c_typefindings As String, ByVal c_spare1 As String, ByVal c_spare2 As Decimal, ByVal c_spare3 As Decimal, ByVal c_spare4 As Boolean, ByVal c_typestru As String) As DetailsRow
            Dim rowDetailsRow As DetailsRow = CType(Me.NewRow,DetailsRow)
            Dim columnValuesArray() As Object = New Object() {c_keyid, c_rptno, c_statcode, c_areacode, c_price, c_section, c_findings1, c_findings2, c_findings3, c_rmdation, c_selname, c_notes, c_inspected, c_estimated, c_typefindings, c_spare1, c_spare2, c_spare3, c_spare4, c_typestru}
            rowDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetailsRow)
            Return rowDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByc_keyid(ByVal c_keyid As String) As DetailsRow
            Return CType(Me.Rows.Find(New Object() {c_keyid}),DetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailsDataTable = CType(MyBase.Clone,DetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_rptno = MyBase.Columns("c_rptno")
            Me.columnc_statcode = MyBase.Columns("c_statcode")
            Me.columnc_areacode = MyBase.Columns("c_areacode")
            Me.columnc_price = MyBase.Columns("c_price")
            Me.columnc_section = MyBase.Columns("c_section")
            Me.columnc_findings1 = MyBase.Columns("c_findings1")
            Me.columnc_findings2 = MyBase.Columns("c_findings2")
            Me.columnc_findings3 = MyBase.Columns("c_findings3")
            Me.columnc_rmdation = MyBase.Columns("c_rmdation")
            Me.columnc_selname = MyBase.Columns("c_selname")
            Me.columnc_notes = MyBase.Columns("c_notes")
            Me.columnc_inspected = MyBase.Columns("c_inspected")
            Me.columnc_estimated = MyBase.Columns("c_estimated")
            Me.columnc_typefindings = MyBase.Columns("c_typefindings")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_spare2 = MyBase.Columns("c_spare2")
            Me.columnc_spare3 = MyBase.Columns("c_spare3")
            Me.columnc_spare4 = MyBase.Columns("c_spare4")
            Me.columnc_typestru = MyBase.Columns("c_typestru")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnc_keyid = New Global.System.Data.DataColumn("c_keyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyid)
            Me.columnc_rptno = New Global.System.Data.DataColumn("c_rptno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_rptno)
            Me.columnc_statcode = New Global.System.Data.DataColumn("c_statcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_statcode)
            Me.columnc_areacode = New Global.System.Data.DataColumn("c_areacode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_areacode)
            Me.columnc_price = New Global.System.Data.DataColumn("c_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_price)
            Me.columnc_section = New Global.System.Data.DataColumn("c_section", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_section)
            Me.columnc_findings1 = New Global.System.Data.DataColumn("c_findings1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings1)
            Me.columnc_findings2 = New Global.System.Data.DataColumn("c_findings2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings2)
            Me.columnc_findings3 = New Global.System.Data.DataColumn("c_findings3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings3)
            Me.columnc_rmdation = New Global.System.Data.DataColumn("c_rmdation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_rmdation)
            Me.columnc_selname = New Global.System.Data.DataColumn("c_selname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_selname)
            Me.columnc_notes = New Global.System.Data.DataColumn("c_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_notes)
            Me.columnc_inspected = New Global.System.Data.DataColumn("c_inspected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_inspected)
            Me.columnc_estimated = New Global.System.Data.DataColumn("c_estimated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_estimated)
            Me.columnc_typefindings = New Global.System.Data.DataColumn("c_typefindings", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typefindings)
            Me.columnc_spare1 = New Global.System.Data.DataColumn("c_spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare1)
            Me.columnc_spare2 = New Global.System.Data.DataColumn("c_spare2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare2)
            Me.columnc_spare3 = New Global.System.Data.DataColumn("c_spare3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare3)
            Me.columnc_spare4 = New Global.System.Data.DataColumn("c_spare4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare4)
            Me.columnc_typestru = New Global.System.Data.DataColumn("c_typestru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typestru)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_keyid}, true))
            Me.columnc_keyid.AllowDBNull = false
            Me.columnc_keyid.Unique = true
            Me.columnc_keyid.MaxLength = 12
            Me.columnc_rptno.MaxLength = 8
            Me.columnc_statcode.MaxLength = 1
            Me.columnc_areacode.MaxLength = 5
            Me.columnc_section.MaxLength = 15
            Me.columnc_findings1.MaxLength = 150
            Me.columnc_findings2.MaxLength = 50
            Me.columnc_findings3.MaxLength = 75
            Me.columnc_rmdation.MaxLength = 500
            Me.columnc_selname.MaxLength = 45
            Me.columnc_notes.MaxLength = 500
            Me.columnc_typefindings.MaxLength = 1
            Me.columnc_spare1.MaxLength = 50
            Me.columnc_typestru.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDetailsRow() As DetailsRow
            Return CType(Me.NewRow,DetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DetailsRowChanged(Me, New DetailsRowChangeEvent(CType(e.Row,DetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DetailsRowChanging(Me, New DetailsRowChangeEvent(CType(e.Row,DetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DetailsRowDeleted(Me, New DetailsRowChangeEvent(CType(e.Row,DetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DetailsRowDeleting(Me, New DetailsRowChangeEvent(CType(e.Row,DetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDetailsRow(ByVal row As DetailsRow)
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
            attribute2.FixedValue = "DetailsDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SysDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysDataRow)
        
        Private columnc_keyid As Global.System.Data.DataColumn
        
        Private columnc_storecounter As Global.System.Data.DataColumn
        
        Private columnc_invtcounter As Global.System.Data.DataColumn
        
        Private columnc_catcounter As Global.System.Data.DataColumn
        
        Private columnc_copcounter As Global.System.Data.DataColumn
        
        Private columnc_shopcounter As Global.System.Data.DataColumn
        
        Private columnc_shop2counter As Global.System.Data.DataColumn
        
        Private columnc_upccounter As Global.System.Data.DataColumn
        
        Private columnc_selnameplus As Global.System.Data.DataColumn
        
        Private columnc_expiredef As Global.System.Data.DataColumn
        
        Private columnc_autoexpire As Global.System.Data.DataColumn
        
        Private columnc_filterdef As Global.System.Data.DataColumn
        
        Private columnc_sysid01 As Global.System.Data.DataColumn
        
        Private columnc_sysid02 As Global.System.Data.DataColumn
        
        Private columnc_sysid03 As Global.System.Data.DataColumn
        
        Private columnc_sysid04 As Global.System.Data.DataColumn
        
        Private columnc_sysid05 As Global.System.Data.DataColumn
        
        Private columnc_spare01 As Global.System.Data.DataColumn
        
        Private columnc_spare02 As Global.System.Data.DataColumn
        
        Private columnc_spare03 As Global.System.Data.DataColumn
        
        Private columnc_spare04 As Global.System.Data.DataColumn
        
        Private columnc_spare05 As Global.System.Data.DataColumn
        
        Private columnc_spare06 As Global.System.Data.DataColumn
        
        Private columnc_company As Global.System.Data.DataColumn
        
        Private columnc_addr1 As Global.System.Data.DataColumn
        
        Private columnc_addr2 As Global.System.Data.DataColumn
        
        Private columnc_addr3 As Global.System.Data.DataColumn
        
        Private columnc_phone1 As Global.System.Data.DataColumn
        
        Private columnc_phone2 As Global.System.Data.DataColumn
        
        Private columnc_statelicno As Global.System.Data.DataColumn
        
        Private columnc_licregno As Global.System.Data.DataColumn
        
        Private columnc_deftech As Global.System.Data.DataColumn
        
        Private columnc_defstate As Global.System.Data.DataColumn
        
        Private columnc_logo As Global.System.Data.DataColumn
        
        Private columnc_emailid As Global.System.Data.DataColumn
        
        Private columnc_emailpw As Global.System.Data.DataColumn
        
        Private columnc_emailport As Global.System.Data.DataColumn
        
        Private columnc_emailsign As Global.System.Data.DataColumn
        
        Private columnc_defaults As Global.System.Data.DataColumn
        
        Private columnc_sslon As Global.System.Data.DataColumn
        
        Private columnc_extraon1 As Global.System.Data.DataColumn
        
        Private columnc_extraon2 As Global.System.Data.DataColumn
        
        Private columnc_emailadr As Global.System.Data.DataColumn
        
        Private columnc_stmpsrv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SysData"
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
        Public ReadOnly Property c_storecounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_storecounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_invtcounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_invtcounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_catcounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_catcounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_copcounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_copcounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_shopcounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_shopcounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_shop2counterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_shop2counter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_upccounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_upccounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_selnameplusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_selnameplus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_expiredefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_expiredef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_autoexpireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_autoexpire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_filterdefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_filterdef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_sysid01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sysid01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_sysid02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sysid02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_sysid03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sysid03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_sysid04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sysid04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_sysid05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sysid05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_companyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_company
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
        Public ReadOnly Property c_statelicnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_statelicno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_licregnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_licregno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_deftechColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_deftech
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_defstateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_defstate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_logoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_logo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_emailidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_emailid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_emailpwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_emailpw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_emailportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_emailport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_emailsignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_emailsign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_defaultsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_defaults
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_sslonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sslon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_extraon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_extraon1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_extraon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_extraon2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_emailadrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_emailadr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_stmpsrvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_stmpsrv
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SysDataRow
            Get
                Return CType(Me.Rows(index),SysDataRow)
            End Get
        End Property
        
        Public Event SysDataRowChanging As SysDataRowChangeEventHandler
        
        Public Event SysDataRowChanged As SysDataRowChangeEventHandler
        
        Public Event SysDataRowDeleting As SysDataRowChangeEventHandler
        
        Public Event SysDataRowDeleted As SysDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSysDataRow(ByVal row As SysDataRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
