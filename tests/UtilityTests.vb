' Drives the Utility menu items of a running main menu through ClickItem and checks their effect
' on the database files and tables. StartWithEntries gives every test the same start: fresh
' databases with no backup copies, the main menu open, and fixed rows and one jpg written.
' DialogAnswerer callbacks are handed each shown form, act on the one screen a test needs, and
' collect the message texts for later checks. Results are checked by comparing the database files'
' bytes, which Db names by suffix, or by reading row counts through new table adapters.
Imports GalsaBex.GalsaBexDataSetTableAdapters

''' <summary>The Utility menu: Backup, Restore and Empty Tables (MiscUpdate and SysEmpty).</summary>
Public Class UtilityTests

    ''' <summary>The database file GalsaBex&lt;suffix&gt;.sdf in the program's folder.</summary>
    Private Shared Function Db(ByVal suffix As String) As String
        ' The suffix picks the copy: Db("001") is GalsaBex001.sdf in AppFolder, and Db("") is the
        ' live database itself.
        Return Path.Combine(AppFolder, "GalsaBex" & suffix & ".sdf")
    End Function

    ''' <summary>
    ''' Fresh databases without backup copies, started to the main menu, holding two addresses, two
    ''' catalog entries and one report (master, one detail line and its jpg).
    ''' </summary>
    Private Shared Function StartWithEntries() As GalsaBex.MainMenu
        FreshDatabases()
        ' Both backup copies are removed so each test controls which copies exist; File.Delete
        ' raises no error when the file is already absent.
        File.Delete(Db("001"))
        File.Delete(Db("002"))
        Dim days As String = Nothing
        Dim menu As GalsaBex.MainMenu = StartProgram(days)
        Dim ds As New GalsaBex.GalsaBexDataSet
        ' Rows are added by position in column order; the first value is the key that later counts
        ' and links rely on.
        ds.Address.Rows.Add("000001", "Alpha Homes", "1 Main St", "Springfield")
        ds.Address.Rows.Add("000002", "Beta Realty", "2 Oak Ave", "Shelbyville")
        ds.Catalog.Rows.Add("000000000000001", "Dry rot at sill", "", "", "F")
        ds.Catalog.Rows.Add("000000000000002", "Loose toilet", "", "", "F")
        ' This Master row points at account 000001 and shares 00000007 with the detail row below
        ' and with the jpg's file name.
        ds.Master.Rows.Add("0000000007", "00000007", "000001", "O")
        ds.Details.Rows.Add("000000070001", "00000007")
        ' These are new rows in a fresh DataSet, so each adapter's Update inserts them into its
        ' table.
        Call New AddressTableAdapter().Update(ds.Address)
        Call New CatalogTableAdapter().Update(ds.Catalog)
        Call New MasterTableAdapter().Update(ds.Master)
        Call New DetailsTableAdapter().Update(ds.Details)
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "JALRATOJpegs"))
        ' The jpg holds a single byte; only whether the file exists is checked later.
        File.WriteAllBytes(Path.Combine(Application.StartupPath, "JALRATOJpegs", "00000007.jpg"), {1})
        Return menu
    End Function

    ''' <summary>
    ''' Adds a row after a copy has been taken, so that the address count after a restore shows
    ''' which copy came back.
    ''' </summary>
    Private Shared Sub AddAddress(ByVal acctNo As String)
        Dim ds As New GalsaBex.GalsaBexDataSet
        ds.Address.Rows.Add(acctNo, "Added " & acctNo, "9 Late St", "Ogdenville")
        Call New AddressTableAdapter().Update(ds.Address)
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabaseAndFailsWithoutIt()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartWithEntries()
                 ' Returning False for every form leaves each dialog to the program; two backups
                 ' give four messages, and the second and fourth are the results checked.
                 Using answerer As New DialogAnswerer(Function(f) False)
                     ClickItem(menu, "ToolStripSysUtilityBackup")
                     ' No copy existed before, so the first backup writes GalsaBex001, which must
                     ' match the live file byte for byte.
                     Assert.Equal(File.ReadAllBytes(Db("")), File.ReadAllBytes(Db("001")))
                     ' With the live database moved aside the second backup has nothing to copy;
                     ' it is moved back at once so later steps and Close find it.
                     File.Move(Db(""), Db("Held"))
                     ClickItem(menu, "ToolStripSysUtilityBackup")
                     File.Move(Db("Held"), Db(""))
                     Assert.Equal(4, answerer.Messages.Count)
                     Assert.Equal("A backup copy of the Database GalsaBex has completed...", answerer.Messages(1))
                     Assert.Equal("A problem prevented a backup...", answerer.Messages(3))
                 End Using
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub RestoreBringsBackTheBackupAndTheScreensShowIt()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartWithEntries()
                 Dim shown As String = Nothing
                 Using answerer As New DialogAnswerer(Function(f)
                                                          ' The screen is read only once v_cThreadRunning(1)
                                                          ' is false; before that the callback returns False
                                                          ' and leaves the form alone.
                                                          If TypeOf f Is GalsaBex.SysCatalog2 AndAlso Not v_cThreadRunning(1) Then
                                                              shown = Find(Of BindingNavigator)(f, "BaseBindingNavigator").CountItem.Text
                                                              ' Under Mono, Close() on this screen is refused by its failing child
                                                              ' validation; ending the dialog still runs its closing handlers.
                                                              f.DialogResult = DialogResult.Cancel
                                                              Return True
                                                          End If
                                                          Return False
                                                      End Function)
                     ' The backup is taken with two catalog entries; the third entry added after
                     ' it must be gone once the restore has run.
                     ClickItem(menu, "ToolStripSysUtilityBackup")
                     Dim ds As New GalsaBex.GalsaBexDataSet
                     ds.Catalog.Rows.Add("000000000000003", "Added later", "", "", "F")
                     Call New CatalogTableAdapter().Update(ds.Catalog)
                     ClickItem(menu, "ToolStripSysUtilityRestore")
                     Assert.Equal("The Database GalsaBex has been restored...", answerer.Messages.Last())
                     ClickItem(menu, "ToolStripFileFindingsSetup")
                 End Using
                 ' The count label reads "of 2" when only the two entries from the backup are
                 ' shown, proving the screen reads the restored file.
                 Assert.Equal("of 2", shown)
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub RestoreTakesTheEmptyTablesCopyOnlyWhenChosenAndFailsWithoutBackups()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartWithEntries()
                 ' GalsaBex001 holds two addresses and GalsaBex002 three; the live database then
                 ' goes on to four.
                 File.Copy(Db(""), Db("001"))
                 AddAddress("000003")
                 File.Copy(Db(""), Db("002"))
                 AddAddress("000004")
                 Dim choice As String = "No"
                 Using answerer As New DialogAnswerer(Function(f)
                                                          ' Only the box about two backup copies gets the
                                                          ' choice; the trace is "No" giving 2 addresses (copy
                                                          ' 001) and "Yes" giving 3 (copy 002).
                                                          If f.GetType().Name = "MessageBoxForm" AndAlso v_Msg.StartsWith("System indicates two backup copies") Then
                                                              Click(f, choice)
                                                              Return True
                                                          End If
                                                          Return False
                                                      End Function)
                     ClickItem(menu, "ToolStripSysUtilityRestore")
                     Assert.Equal(2, New AddressTableAdapter().GetData().Count)
                     choice = "Yes"
                     ClickItem(menu, "ToolStripSysUtilityRestore")
                     Assert.Equal(3, New AddressTableAdapter().GetData().Count)
                     ' With no copy left, the restore changes nothing, so the count stays at the 3
                     ' from the last restore.
                     File.Delete(Db("001"))
                     File.Delete(Db("002"))
                     ClickItem(menu, "ToolStripSysUtilityRestore")
                     Assert.Equal(3, New AddressTableAdapter().GetData().Count)
                     Assert.Equal("A problem prevented a restore, a Backup file may not exist...", answerer.Messages.Last())
                 End Using
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub EmptyTablesBacksUpThenEmptiesOnlyTheTickedTablesAndTheirJpegs()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartWithEntries()
                 ' An earlier first copy is kept; the second copy is the database before emptying.
                 File.WriteAllBytes(Db("001"), {1})
                 ' Taken before the Empty Tables run so it can be compared with the copy that run
                 ' writes.
                 Dim before As Byte() = File.ReadAllBytes(Db(""))
                 Using answerer As New DialogAnswerer(Function(f)
                                                          ' Returning False for any other form, or while
                                                          ' v_cThreadRunning(1) is set, keeps the ticking for
                                                          ' the SysEmpty screen once it is ready.
                                                          If Not TypeOf f Is GalsaBex.SysEmpty OrElse v_cThreadRunning(1) Then Return False
                                                          ' The inner answerer collects the confirmations
                                                          ' raised by Delete and SaveAll, so they do not reach
                                                          ' the outer list.
                                                          Using confirm As New DialogAnswerer(Function(m) False)
                                                              ' A box ticked and unticked again leaves Delete off.
                                                              Click(f, "m_Category")
                                                              Click(f, "m_Category")
                                                              Assert.False(Find(Of ToolStrip)(f, "BaseBindingNavigator").Items("CmdDeleteRec").Enabled)
                                                              ' Address and ReportsWDO are ticked, and Category is
                                                              ' left off, so the catalog must keep both entries.
                                                              Click(f, "m_Address")
                                                              Click(f, "m_ReportsWDO")
                                                              ClickItem(f, "CmdDeleteRec")
                                                              ' Delete marks the ticked tables and SaveAll writes
                                                              ' the change; without SaveAll the row counts below
                                                              ' would stay unchanged.
                                                              ClickItem(f, "CmdSaveAll")
                                                          End Using
                                                          f.Close()
                                                          Return True
                                                      End Function)
                     ClickItem(menu, "ToolStripSysUtilityEmpty")
                     Assert.Equal("A backup copy of the Database GalsaBex has completed...", answerer.Messages(1))
                 End Using
                 ' The one-byte first copy is still there, so the run's backup went to the second
                 ' copy, which equals the bytes saved before it.
                 Assert.Equal({CByte(1)}, File.ReadAllBytes(Db("001")))
                 Assert.Equal(before, File.ReadAllBytes(Db("002")))
                 Assert.Equal(0, New AddressTableAdapter().GetData().Count)
                 Assert.Equal(0, New MasterTableAdapter().GetData().Count)
                 Assert.Equal(2, New CatalogTableAdapter().GetData().Count)
                 ' The Master row and its jpg are removed while the detail line stays, giving
                 ' Master 0 and Details 1.
                 Assert.Equal(1, New DetailsTableAdapter().GetData().Count)
                 Assert.False(File.Exists(Path.Combine(Application.StartupPath, "JALRATOJpegs", "00000007.jpg")))
                 menu.Close()
             End Sub)
    End Sub

End Class
