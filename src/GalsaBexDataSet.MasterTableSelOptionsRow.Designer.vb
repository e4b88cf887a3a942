Partial Public Class GalsaBexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of MasterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnc_keyid = New Global.System.Data.DataColumn("c_keyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyid)
            Me.columnc_rptno = New Global.System.Data.DataColumn("c_rptno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_rptno)
            Me.columnc_acctno = New Global.System.Data.DataColumn("c_acctno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_acctno)
            Me.columnc_statcode = New Global.System.Data.DataColumn("c_statcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_statcode)
            Me.columnc_escrowno = New Global.System.Data.DataColumn("c_escrowno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_escrowno)
            Me.columnc_esccompany = New Global.System.Data.DataColumn("c_esccompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_esccompany)
            Me.columnc_escoffice = New Global.System.Data.DataColumn("c_escoffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_escoffice)
            Me.columnc_escaddress = New Global.System.Data.DataColumn("c_escaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_escaddress)
            Me.columnc_escphones = New Global.System.Data.DataColumn("c_escphones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_escphones)
            Me.columnc_vacaseno = New Global.System.Data.DataColumn("c_vacaseno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_vacaseno)
            Me.columnc_fhacaseno = New Global.System.Data.DataColumn("c_fhacaseno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_fhacaseno)
            Me.columnc_caseno1 = New Global.System.Data.DataColumn("c_caseno1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_caseno1)
            Me.columnc_caseno2 = New Global.System.Data.DataColumn("c_caseno2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_caseno2)
            Me.columnc_tag1 = New Global.System.Data.DataColumn("c_tag1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_tag1)
            Me.columnc_tag2 = New Global.System.Data.DataColumn("c_tag2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_tag2)
            Me.columnc_tag3 = New Global.System.Data.DataColumn("c_tag3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_tag3)
            Me.columnc_estamt1 = New Global.System.Data.DataColumn("c_estamt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_estamt1)
            Me.columnc_estamt2 = New Global.System.Data.DataColumn("c_estamt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_estamt2)
            Me.columnc_estamt3 = New Global.System.Data.DataColumn("c_estamt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_estamt3)
            Me.columnc_costamt1 = New Global.System.Data.DataColumn("c_costamt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_costamt1)
            Me.columnc_costamt2 = New Global.System.Data.DataColumn("c_costamt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_costamt2)
            Me.columnc_costamt3 = New Global.System.Data.DataColumn("c_costamt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_costamt3)
            Me.columnc_costamt4 = New Global.System.Data.DataColumn("c_costamt4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_costamt4)
            Me.columnc_costamt5 = New Global.System.Data.DataColumn("c_costamt5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_costamt5)
            Me.columnc_dteadded = New Global.System.Data.DataColumn("c_dteadded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteadded)
            Me.columnc_dteupdated = New Global.System.Data.DataColumn("c_dteupdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteupdated)
            Me.columnc_dteworked = New Global.System.Data.DataColumn("c_dteworked", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteworked)
            Me.columnc_dtedone = New Global.System.Data.DataColumn("c_dtedone", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dtedone)
            Me.columnc_dteclosed = New Global.System.Data.DataColumn("c_dteclosed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteclosed)
            Me.columnc_compnote1 = New Global.System.Data.DataColumn("c_compnote1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_compnote1)
            Me.columnc_compnote2 = New Global.System.Data.DataColumn("c_compnote2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_compnote2)
            Me.columnc_compnote3 = New Global.System.Data.DataColumn("c_compnote3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_compnote3)
            Me.columnc_scompnote1 = New Global.System.Data.DataColumn("c_scompnote1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_scompnote1)
            Me.columnc_scompnote2 = New Global.System.Data.DataColumn("c_scompnote2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_scompnote2)
            Me.columnc_scompnote3 = New Global.System.Data.DataColumn("c_scompnote3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_scompnote3)
            Me.columnc_ncompnote1 = New Global.System.Data.DataColumn("c_ncompnote1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ncompnote1)
            Me.columnc_ncompnote2 = New Global.System.Data.DataColumn("c_ncompnote2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ncompnote2)
            Me.columnc_ncompnote3 = New Global.System.Data.DataColumn("c_ncompnote3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ncompnote3)
            Me.columnc_remarks1 = New Global.System.Data.DataColumn("c_remarks1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_remarks1)
            Me.columnc_remarks2 = New Global.System.Data.DataColumn("c_remarks2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_remarks2)
            Me.columnc_remarks3 = New Global.System.Data.DataColumn("c_remarks3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_remarks3)
            Me.columnc_cntycode = New Global.System.Data.DataColumn("c_cntycode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cntycode)
            Me.columnc_buildno = New Global.System.Data.DataColumn("c_buildno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_buildno)
            Me.columnc_srvaddr1 = New Global.System.Data.DataColumn("c_srvaddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_srvaddr1)
            Me.columnc_srvaddr2 = New Global.System.Data.DataColumn("c_srvaddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_srvaddr2)
            Me.columnc_srvcity = New Global.System.Data.DataColumn("c_srvcity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_srvcity)
            Me.columnc_srvstate = New Global.System.Data.DataColumn("c_srvstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_srvstate)
            Me.columnc_srvzip = New Global.System.Data.DataColumn("c_srvzip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_srvzip)
            Me.columnc_srvaddress = New Global.System.Data.DataColumn("c_srvaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_srvaddress)
            Me.columnc_bname = New Global.System.Data.DataColumn("c_bname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_bname)
            Me.columnc_baddr1 = New Global.System.Data.DataColumn("c_baddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_baddr1)
            Me.columnc_baddr2 = New Global.System.Data.DataColumn("c_baddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_baddr2)
            Me.columnc_baddr3 = New Global.System.Data.DataColumn("c_baddr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_baddr3)
            Me.columnc_oname = New Global.System.Data.DataColumn("c_oname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_oname)
            Me.columnc_oaddr1 = New Global.System.Data.DataColumn("c_oaddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_oaddr1)
            Me.columnc_oaddr2 = New Global.System.Data.DataColumn("c_oaddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_oaddr2)
            Me.columnc_oaddr3 = New Global.System.Data.DataColumn("c_oaddr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_oaddr3)
            Me.columnc_sname = New Global.System.Data.DataColumn("c_sname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sname)
            Me.columnc_saddr1 = New Global.System.Data.DataColumn("c_saddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_saddr1)
            Me.columnc_saddr2 = New Global.System.Data.DataColumn("c_saddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_saddr2)
            Me.columnc_saddr3 = New Global.System.Data.DataColumn("c_saddr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_saddr3)
            Me.columnc_pdescrip1 = New Global.System.Data.DataColumn("c_pdescrip1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pdescrip1)
            Me.columnc_pdescrip2 = New Global.System.Data.DataColumn("c_pdescrip2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pdescrip2)
            Me.columnc_pdescrip3 = New Global.System.Data.DataColumn("c_pdescrip3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pdescrip3)
            Me.columnc_typerpt1 = New Global.System.Data.DataColumn("c_typerpt1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typerpt1)
            Me.columnc_typerpt2 = New Global.System.Data.DataColumn("c_typerpt2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typerpt2)
            Me.columnc_typerpt3 = New Global.System.Data.DataColumn("c_typerpt3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typerpt3)
            Me.columnc_typerpt4 = New Global.System.Data.DataColumn("c_typerpt4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typerpt4)
            Me.columnc_typerpt5 = New Global.System.Data.DataColumn("c_typerpt5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typerpt5)
            Me.columnc_findings1 = New Global.System.Data.DataColumn("c_findings1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings1)
            Me.columnc_findings2 = New Global.System.Data.DataColumn("c_findings2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings2)
            Me.columnc_findings3 = New Global.System.Data.DataColumn("c_findings3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings3)
            Me.columnc_findings4 = New Global.System.Data.DataColumn("c_findings4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings4)
            Me.columnc_findings5 = New Global.System.Data.DataColumn("c_findings5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings5)
            Me.columnc_findings6 = New Global.System.Data.DataColumn("c_findings6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings6)
            Me.columnc_findings7 = New Global.System.Data.DataColumn("c_findings7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings7)
            Me.columnc_findings8 = New Global.System.Data.DataColumn("c_findings8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_findings8)
            Me.columnc_notnote1 = New Global.System.Data.DataColumn("c_notnote1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_notnote1)
            Me.columnc_notnote2 = New Global.System.Data.DataColumn("c_notnote2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_notnote2)
            Me.columnc_notnote3 = New Global.System.Data.DataColumn("c_notnote3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_notnote3)
            Me.columnc_notnote4 = New Global.System.Data.DataColumn("c_notnote4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_notnote4)
            Me.columnc_spare1 = New Global.System.Data.DataColumn("c_spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare1)
            Me.columnc_spare2 = New Global.System.Data.DataColumn("c_spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare2)
            Me.columnc_spare3 = New Global.System.Data.DataColumn("c_spare3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare3)
            Me.columnc_spare4 = New Global.System.Data.DataColumn("c_spare4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare4)
            Me.columnc_spare5 = New Global.System.Data.DataColumn("c_spare5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare5)
            Me.columnc_spare6 = New Global.System.Data.DataColumn("c_spare6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare6)
            Me.columnc_spare7 = New Global.System.Data.DataColumn("c_spare7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare7)
            Me.columnc_spare8 = New Global.System.Data.DataColumn("c_spare8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare8)
            Me.columnc_sparenum1 = New Global.System.Data.DataColumn("c_sparenum1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sparenum1)
            Me.columnc_sparenum2 = New Global.System.Data.DataColumn("c_sparenum2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sparenum2)
            Me.columnc_spareyes1 = New Global.System.Data.DataColumn("c_spareyes1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spareyes1)
            Me.columnc_spareyes2 = New Global.System.Data.DataColumn("c_spareyes2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spareyes2)
            Me.columnc_imglocked = New Global.System.Data.DataColumn("c_imglocked", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_imglocked)
            Me.columnc_techname = New Global.System.Data.DataColumn("c_techname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_techname)
            Me.columnc_spare9 = New Global.System.Data.DataColumn("c_spare9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare9)
            Me.columnc_spare10 = New Global.System.Data.DataColumn("c_spare10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare10)
            Me.columnc_spareint1 = New Global.System.Data.DataColumn("c_spareint1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spareint1)
            Me.columnc_spareint2 = New Global.System.Data.DataColumn("c_spareint2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spareint2)
            Me.columnc_bemailadr = New Global.System.Data.DataColumn("c_bemailadr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_bemailadr)
            Me.columnc_oemailadr = New Global.System.Data.DataColumn("c_oemailadr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_oemailadr)
            Me.columnc_semailadr = New Global.System.Data.DataColumn("c_semailadr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_semailadr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_rptno}, false))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnc_keyid}, true))
            Me.columnc_keyid.AllowDBNull = false
            Me.columnc_keyid.Unique = true
            Me.columnc_keyid.MaxLength = 10
            Me.columnc_rptno.Unique = true
            Me.columnc_rptno.MaxLength = 8
            Me.columnc_acctno.MaxLength = 6
            Me.columnc_statcode.MaxLength = 1
            Me.columnc_escrowno.MaxLength = 30
            Me.columnc_esccompany.MaxLength = 35
            Me.columnc_escoffice.MaxLength = 35
            Me.columnc_escaddress.MaxLength = 75
            Me.columnc_escphones.MaxLength = 60
            Me.columnc_vacaseno.MaxLength = 30
            Me.columnc_fhacaseno.MaxLength = 30
            Me.columnc_caseno1.MaxLength = 30
            Me.columnc_caseno2.MaxLength = 30
            Me.columnc_tag1.MaxLength = 30
            Me.columnc_tag2.MaxLength = 30
            Me.columnc_tag3.MaxLength = 30
            Me.columnc_compnote1.MaxLength = 100
            Me.columnc_compnote2.MaxLength = 100
            Me.columnc_compnote3.MaxLength = 100
            Me.columnc_scompnote1.MaxLength = 100
            Me.columnc_scompnote2.MaxLength = 100
            Me.columnc_scompnote3.MaxLength = 100
            Me.columnc_ncompnote1.MaxLength = 100
            Me.columnc_ncompnote2.MaxLength = 100
            Me.columnc_ncompnote3.MaxLength = 100
            Me.columnc_remarks1.MaxLength = 100
            Me.columnc_remarks2.MaxLength = 100
            Me.columnc_remarks3.MaxLength = 100
            Me.columnc_cntycode.MaxLength = 3
            Me.columnc_buildno.MaxLength = 10
            Me.columnc_srvaddr1.MaxLength = 40
            Me.columnc_srvaddr2.MaxLength = 40
            Me.columnc_srvcity.MaxLength = 40
            Me.columnc_srvstate.MaxLength = 2
            Me.columnc_srvzip.MaxLength = 10
            Me.columnc_srvaddress.MaxLength = 150
            Me.columnc_bname.MaxLength = 50
            Me.columnc_baddr1.MaxLength = 50
            Me.columnc_baddr2.MaxLength = 50
            Me.columnc_baddr3.MaxLength = 50
            Me.columnc_oname.MaxLength = 50
            Me.columnc_oaddr1.MaxLength = 50
            Me.columnc_oaddr2.MaxLength = 50
            Me.columnc_oaddr3.MaxLength = 50
            Me.columnc_sname.MaxLength = 50
            Me.columnc_saddr1.MaxLength = 50
            Me.columnc_saddr2.MaxLength = 50
            Me.columnc_saddr3.MaxLength = 50
            Me.columnc_pdescrip1.MaxLength = 65
            Me.columnc_pdescrip2.MaxLength = 65
            Me.columnc_pdescrip3.MaxLength = 50
            Me.columnc_notnote1.MaxLength = 100
            Me.columnc_notnote2.MaxLength = 100
            Me.columnc_notnote3.MaxLength = 100
            Me.columnc_notnote4.MaxLength = 100
            Me.columnc_spare1.MaxLength = 100
            Me.columnc_spare2.MaxLength = 100
            Me.columnc_spare3.MaxLength = 35
            Me.columnc_spare4.MaxLength = 35
            Me.columnc_spare5.MaxLength = 5
            Me.columnc_spare6.MaxLength = 5
            Me.columnc_spare7.MaxLength = 1
            Me.columnc_spare8.MaxLength = 1
            Me.columnc_techname.MaxLength = 35
            Me.columnc_spare9.MaxLength = 1
            Me.columnc_spare10.MaxLength = 1
            Me.columnc_bemailadr.MaxLength = 75
            Me.columnc_oemailadr.MaxLength = 75
            Me.columnc_semailadr.MaxLength = 75
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMasterRow() As MasterRow
            Return CType(Me.NewRow,MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MasterRowChangedEvent) Is Nothing) Then
                RaiseEvent MasterRowChanged(Me, New MasterRowChangeEvent(CType(e.Row,MasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MasterRowChangingEvent) Is Nothing) Then
                RaiseEvent MasterRowChanging(Me, New MasterRowChangeEvent(CType(e.Row,MasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MasterRowDeletedEvent) Is Nothing) Then
                RaiseEvent MasterRowDeleted(Me, New MasterRowChangeEvent(CType(e.Row,MasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MasterRowDeletingEvent) Is Nothing) Then
                RaiseEvent MasterRowDeleting(Me, New MasterRowChangeEvent(CType(e.Row,MasterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMasterRow(ByVal row As MasterRow)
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
            attribute2.FixedValue = "MasterDataTable"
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
    '''Represents strongly namedDataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SelOptionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableSelOptions As SelOptionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSelOptions = CType(Me.Table,SelOptionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_keyid() As String
            Get
                Return CType(Me(Me.tableSelOptions.c_keyidColumn),String)
            End Get
            Set
                Me(Me.tableSelOptions.c_keyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_codeid() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelOptions.c_codeidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_codeid' in table 'SelOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelOptions.c_codeidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c_option() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelOptions.c_optionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_option' in table 'SelOptions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSelOptions.c_optionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
