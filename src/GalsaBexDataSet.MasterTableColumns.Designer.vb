Partial Public Class GalsaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of MasterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_pdescrip3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_pdescrip3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_typerpt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_typerpt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_typerpt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_typerpt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_typerpt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_typerpt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_typerpt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_typerpt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_typerpt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_typerpt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_findings1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_findings1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_findings2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_findings2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_findings3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_findings3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_findings4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_findings4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_findings5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_findings5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_findings6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_findings6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_findings7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_findings7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_findings8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_findings8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_notnote1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_notnote1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_notnote2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_notnote2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_notnote3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_notnote3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_notnote4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_notnote4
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
        Public ReadOnly Property c_spare8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_sparenum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sparenum1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_sparenum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_sparenum2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spareyes1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spareyes1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spareyes2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spareyes2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_imglockedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_imglocked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_technameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_techname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spare10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spare10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spareint1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spareint1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_spareint2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_spareint2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_bemailadrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_bemailadr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_oemailadrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_oemailadr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property c_semailadrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_semailadr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MasterRow
            Get
                Return CType(Me.Rows(index),MasterRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMasterRow(ByVal row As MasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMasterRow( _
                    ByVal c_keyid As String,  _
                    ByVal c_rptno As String,  _
                    ByVal c_acctno As String,  _
                    ByVal c_statcode As String,  _
                    ByVal c_escrowno As String,  _
                    ByVal c_esccompany As String,  _
                    ByVal c_escoffice As String,  _
                    ByVal c_escaddress As String,  _
                    ByVal c_escphones As String,  _
                    ByVal c_vacaseno As String,  _
                    ByVal c_fhacaseno As String,  _
                    ByVal c_caseno1 As String,  _
                    ByVal c_caseno2 As String,  _
                    ByVal c_tag1 As String,  _
                    ByVal c_tag2 As String,  _
                    ByVal c_tag3 As String,  _
                    ByVal c_estamt1 As Decimal,  _
                    ByVal c_estamt2 As Decimal,  _
                    ByVal c_estamt3 As Decimal,  _
                    ByVal c_costamt1 As Decimal,  _
                    ByVal c_costamt2 As Decimal,  _
                    ByVal c_costamt3 As Decimal,  _
                    ByVal c_costamt4 As Decimal,  _
                    ByVal c_costamt5 As Decimal,  _
                    ByVal c_dteadded As Date,  _
                    ByVal c_dteupdated As Date,  _
                    ByVal c_dteworked As Date,  _
                    ByVal c_dtedone As Date,  _
                    ByVal c_dteclosed As Date,  _
                    ByVal c_compnote1 As String,  _
                    ByVal c_compnote2 As String,  _
                    ByVal c_compnote3 As String,  _
                    ByVal c_scompnote1 As String,  _
                    ByVal c_scompnote2 As String,  _
                    ByVal c_scompnote3 As String,  _
                    ByVal c_ncompnote1 As String,  _
                    ByVal c_ncompnote2 As String,  _
                    ByVal c_ncompnote3 As String,  _
                    ByVal c_remarks1 As String,  _
                    ByVal c_remarks2 As String,  _
                    ByVal c_remarks3 As String,  _
                    ByVal c_cntycode As String,  _
                    ByVal c_buildno As String,  _
                    ByVal c_srvaddr1 As String,  _
                    ByVal c_srvaddr2 As String,  _
                    ByVal c_srvcity As String,  _
                    ByVal c_srvstate As String,  _
                    ByVal c_srvzip As String,  _
                    ByVal c_srvaddress As String,  _
                    ByVal c_bname As String,  _
                    ByVal c_baddr1 As String,  _
                    ByVal c_baddr2 As String,  _
                    ByVal c_baddr3 As String,  _
                    ByVal c_oname As String,  _
                    ByVal c_oaddr1 As String,  _
                    ByVal c_oaddr2 As String,  _
                    ByVal c_oaddr3 As String,  _
                    ByVal c_sname As String,  _
                    ByVal c_saddr1 As String,  _
                    ByVal c_saddr2 As String,  _
                    ByVal c_saddr3 As String,  _
                    ByVal c_pdescrip1 As String,  _
                    ByVal c_pdescrip2 As String,  _
                    ByVal c_pdescrip3 As String,  _
                    ByVal c_typerpt1 As Boolean,  _
                    ByVal c_typerpt2 As Boolean,  _
                    ByVal c_typerpt3 As Boolean,  _
                    ByVal c_typerpt4 As Boolean,  _
                    ByVal c_typerpt5 As Boolean,  _
                    ByVal c_findings1 As Boolean,  _
                    ByVal c_findings2 As Boolean,  _
                    ByVal c_findings3 As Boolean,  _
                    ByVal c_findings4 As Boolean,  _
                    ByVal c_findings5 As Boolean,  _
                    ByVal c_findings6 As Boolean,  _
                    ByVal c_findings7 As Boolean,  _
                    ByVal c_findings8 As Boolean,  _
                    ByVal c_notnote1 As String,  _
                    ByVal c_notnote2 As String,  _
                    ByVal c_notnote3 As String,  _
                    ByVal c_notnote4 As String,  _
                    ByVal c_spare1 As String,  _
                    ByVal c_spare2 As String,  _
                    ByVal c_spare3 As String,  _
                    ByVal c_spare4 As String,  _
                    ByVal c_spare5 As String,  _
                    ByVal c_spare6 As String,  _
                    ByVal c_spare7 As String,  _
                    ByVal c_spare8 As String,  _
                    ByVal c_sparenum1 As Decimal,  _
                    ByVal c_sparenum2 As Decimal,  _
                    ByVal c_spareyes1 As Boolean,  _
                    ByVal c_spareyes2 As Boolean,  _
                    ByVal c_imglocked As Boolean,  _
                    ByVal c_techname As String,  _
                    ByVal c_spare9 As String,  _
                    ByVal c_spare10 As String,  _
                    ByVal c_spareint1 As Decimal,  _
                    ByVal c_spareint2 As Decimal,  _
                    ByVal c_bemailadr As String,  _
                    ByVal c_oemailadr As String,  _
                    ByVal c_semailadr As String) As MasterRow
            Dim rowMasterRow As MasterRow = CType(Me.NewRow,MasterRow)
            Dim columnValuesArray() As Object = New Object() {c_keyid, c_rptno, c_acctno, c_statcode, c_escrowno, c_esccompany, c_escoffice, c_escaddress, c_escphones, c_vacaseno, c_fhacaseno, c_caseno1, c_caseno2, c_tag1, c_tag2, c_tag3, c_estamt1, c_estamt2, c_estamt3, c_costamt1, c_costamt2, c_costamt3, c_costamt4, c_costamt5, c_dteadded, c_dteupdated, c_dteworked, c_dtedone, c_dteclosed, c_compnote1, c_compnote2, c_compnote3, c_scompnote1, c_scompnote2, c_scompnote3, c_ncompnote1, c_ncompnote2, c_ncompnote3, c_remarks1, c_remarks2, c_remarks3, c_cntycode, c_buildno, c_srvaddr1, c_srvaddr2, c_srvcity, c_srvstate, c_srvzip, c_srvaddress, c_bname, c_baddr1, c_baddr2, c_baddr3, c_oname, c_oaddr1, c_oaddr2, c_oaddr3, c_sname, c_saddr1, c_saddr2, c_saddr3, c_pdescrip1, c_pdescrip2, c_pdescrip3, c_typerpt1, c_typerpt2, c_typerpt3, c_typerpt4, c_typerpt5, c_findings1, c_findings2, c_findings3, c_findings4, c_findings5, c_findings6, c_findings7, c_findings8, c_notnote1, c_notnote2, c_notnote3, c_notnote4, c_spare1, c_spare2, c_spare3, c_spare4, c_spare5, c_spare6, c_spare7, c_spare8, c_sparenum1, c_sparenum2, c_spareyes1, c_spareyes2, c_imglocked, c_techname, c_spare9, c_spare10, c_spareint1, c_spareint2, c_bemailadr, c_oemailadr, c_semailadr}
            rowMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMasterRow)
            Return rowMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByc_keyid(ByVal c_keyid As String) As MasterRow
            Return CType(Me.Rows.Find(New Object() {c_keyid}),MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MasterDataTable = CType(MyBase.Clone,MasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_rptno = MyBase.Columns("c_rptno")
            Me.columnc_acctno = MyBase.Columns("c_acctno")
            Me.columnc_statcode = MyBase.Columns("c_statcode")
            Me.columnc_escrowno = MyBase.Columns("c_escrowno")
            Me.columnc_esccompany = MyBase.Columns("c_esccompany")
            Me.columnc_escoffice = MyBase.Columns("c_escoffice")
            Me.columnc_escaddress = MyBase.Columns("c_escaddress")
            Me.columnc_escphones = MyBase.Columns("c_escphones")
            Me.columnc_vacaseno = MyBase.Columns("c_vacaseno")
            Me.columnc_fhacaseno = MyBase.Columns("c_fhacaseno")
            Me.columnc_caseno1 = MyBase.Columns("c_caseno1")
            Me.columnc_caseno2 = MyBase.Columns("c_caseno2")
            Me.columnc_tag1 = MyBase.Columns("c_tag1")
            Me.columnc_tag2 = MyBase.Columns("c_tag2")
            Me.columnc_tag3 = MyBase.Columns("c_tag3")
            Me.columnc_estamt1 = MyBase.Columns("c_estamt1")
            Me.columnc_estamt2 = MyBase.Columns("c_estamt2")
            Me.columnc_estamt3 = MyBase.Columns("c_estamt3")
            Me.columnc_costamt1 = MyBase.Columns("c_costamt1")
            Me.columnc_costamt2 = MyBase.Columns("c_costamt2")
            Me.columnc_costamt3 = MyBase.Columns("c_costamt3")
            Me.columnc_costamt4 = MyBase.Columns("c_costamt4")
            Me.columnc_costamt5 = MyBase.Columns("c_costamt5")
            Me.columnc_dteadded = MyBase.Columns("c_dteadded")
            Me.columnc_dteupdated = MyBase.Columns("c_dteupdated")
            Me.columnc_dteworked = MyBase.Columns("c_dteworked")
            Me.columnc_dtedone = MyBase.Columns("c_dtedone")
            Me.columnc_dteclosed = MyBase.Columns("c_dteclosed")
            Me.columnc_compnote1 = MyBase.Columns("c_compnote1")
            Me.columnc_compnote2 = MyBase.Columns("c_compnote2")
            Me.columnc_compnote3 = MyBase.Columns("c_compnote3")
            Me.columnc_scompnote1 = MyBase.Columns("c_scompnote1")
            Me.columnc_scompnote2 = MyBase.Columns("c_scompnote2")
            Me.columnc_scompnote3 = MyBase.Columns("c_scompnote3")
            Me.columnc_ncompnote1 = MyBase.Columns("c_ncompnote1")
            Me.columnc_ncompnote2 = MyBase.Columns("c_ncompnote2")
            Me.columnc_ncompnote3 = MyBase.Columns("c_ncompnote3")
            Me.columnc_remarks1 = MyBase.Columns("c_remarks1")
            Me.columnc_remarks2 = MyBase.Columns("c_remarks2")
            Me.columnc_remarks3 = MyBase.Columns("c_remarks3")
            Me.columnc_cntycode = MyBase.Columns("c_cntycode")
            Me.columnc_buildno = MyBase.Columns("c_buildno")
            Me.columnc_srvaddr1 = MyBase.Columns("c_srvaddr1")
            Me.columnc_srvaddr2 = MyBase.Columns("c_srvaddr2")
            Me.columnc_srvcity = MyBase.Columns("c_srvcity")
            Me.columnc_srvstate = MyBase.Columns("c_srvstate")
            Me.columnc_srvzip = MyBase.Columns("c_srvzip")
            Me.columnc_srvaddress = MyBase.Columns("c_srvaddress")
            Me.columnc_bname = MyBase.Columns("c_bname")
            Me.columnc_baddr1 = MyBase.Columns("c_baddr1")
            Me.columnc_baddr2 = MyBase.Columns("c_baddr2")
            Me.columnc_baddr3 = MyBase.Columns("c_baddr3")
            Me.columnc_oname = MyBase.Columns("c_oname")
            Me.columnc_oaddr1 = MyBase.Columns("c_oaddr1")
            Me.columnc_oaddr2 = MyBase.Columns("c_oaddr2")
            Me.columnc_oaddr3 = MyBase.Columns("c_oaddr3")
            Me.columnc_sname = MyBase.Columns("c_sname")
            Me.columnc_saddr1 = MyBase.Columns("c_saddr1")
            Me.columnc_saddr2 = MyBase.Columns("c_saddr2")
            Me.columnc_saddr3 = MyBase.Columns("c_saddr3")
            Me.columnc_pdescrip1 = MyBase.Columns("c_pdescrip1")
            Me.columnc_pdescrip2 = MyBase.Columns("c_pdescrip2")
            Me.columnc_pdescrip3 = MyBase.Columns("c_pdescrip3")
            Me.columnc_typerpt1 = MyBase.Columns("c_typerpt1")
            Me.columnc_typerpt2 = MyBase.Columns("c_typerpt2")
            Me.columnc_typerpt3 = MyBase.Columns("c_typerpt3")
            Me.columnc_typerpt4 = MyBase.Columns("c_typerpt4")
            Me.columnc_typerpt5 = MyBase.Columns("c_typerpt5")
            Me.columnc_findings1 = MyBase.Columns("c_findings1")
            Me.columnc_findings2 = MyBase.Columns("c_findings2")
            Me.columnc_findings3 = MyBase.Columns("c_findings3")
            Me.columnc_findings4 = MyBase.Columns("c_findings4")
            Me.columnc_findings5 = MyBase.Columns("c_findings5")
            Me.columnc_findings6 = MyBase.Columns("c_findings6")
            Me.columnc_findings7 = MyBase.Columns("c_findings7")
            Me.columnc_findings8 = MyBase.Columns("c_findings8")
            Me.columnc_notnote1 = MyBase.Columns("c_notnote1")
            Me.columnc_notnote2 = MyBase.Columns("c_notnote2")
            Me.columnc_notnote3 = MyBase.Columns("c_notnote3")
            Me.columnc_notnote4 = MyBase.Columns("c_notnote4")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_spare2 = MyBase.Columns("c_spare2")
            Me.columnc_spare3 = MyBase.Columns("c_spare3")
            Me.columnc_spare4 = MyBase.Columns("c_spare4")
            Me.columnc_spare5 = MyBase.Columns("c_spare5")
            Me.columnc_spare6 = MyBase.Columns("c_spare6")
            Me.columnc_spare7 = MyBase.Columns("c_spare7")
            Me.columnc_spare8 = MyBase.Columns("c_spare8")
            Me.columnc_sparenum1 = MyBase.Columns("c_sparenum1")
            Me.columnc_sparenum2 = MyBase.Columns("c_sparenum2")
            Me.columnc_spareyes1 = MyBase.Columns("c_spareyes1")
            Me.columnc_spareyes2 = MyBase.Columns("c_spareyes2")
            Me.columnc_imglocked = MyBase.Columns("c_imglocked")
            Me.columnc_techname = MyBase.Columns("c_techname")
            Me.columnc_spare9 = MyBase.Columns("c_spare9")
            Me.columnc_spare10 = MyBase.Columns("c_spare10")
            Me.columnc_spareint1 = MyBase.Columns("c_spareint1")
            Me.columnc_spareint2 = MyBase.Columns("c_spareint2")
            Me.columnc_bemailadr = MyBase.Columns("c_bemailadr")
            Me.columnc_oemailadr = MyBase.Columns("c_oemailadr")
            Me.columnc_semailadr = MyBase.Columns("c_semailadr")
        End Sub
        
    End Class
    
End Class
