Imports System.Threading


''' <summary>
''' Component that fills one typed-dataset clone from the table adapters on a background thread;
''' WhatThread sets the flags and starts LoadTracker, which reports back only through the events
''' declared below.
''' </summary>
Public Class LoadDataThread


#Region "Declare LoadDataSet DataSets"
    ''' <summary>
    ''' Replaced on every WhatThread call, so only the most recently started worker is referenced.
    ''' </summary>
    Public t_WorkerThread As System.Threading.Thread   ' multi threading loader
    ''' <summary>
    ''' Used only to build the progress-bar titles.
    ''' </summary>
    Public t_ThisForm As String = "Default"
    Public t_DataSetClone1 As DataSet
    Public t_DataSetClone2 As DataSet
    Public t_DataSetClone3 As DataSet
    Public t_DataSetClone4 As DataSet
    ''' <summary>
    ''' Flags 1 to 12 are reset to True on every WhatThread call and switched off by "na" arguments;
    ''' LoadTracker reads only flags 1 to 6 and 11.
    ''' </summary>
    Private t_DataTable1 As Boolean = True
    Private t_DataTable2 As Boolean = True
    Private t_DataTable3 As Boolean = True
    Private t_DataTable4 As Boolean = True
    Private t_DataTable5 As Boolean = True
    Private t_DataTable6 As Boolean = True
    Private t_DataTable7 As Boolean = True
    Private t_DataTable8 As Boolean = True
    Private t_DataTable9 As Boolean = True
    Private t_DataTable10 As Boolean = True
    Private t_DataTable11 As Boolean = True
    Private t_DataTable12 As Boolean = True
    ''' <summary>
    ''' Filter value passed to FillByTypeCode and FillByRptNo when flag 11 is on.
    ''' </summary>
    Private t_ShopNo As String = ""
    Private t_VoidDaysOld As Short = -120
#End Region

#Region "Dim MasterDataSet and TableAdapter Data Functions"
    'Generate an Instance of the Dataset
    Private t_GalsaBexDataSet As New GalsaBexDataSet
    ''' <summary>
    ''' These adapters fill the shared staging dataset above, whose tables are emptied again right
    ''' after each copy into the clone.
    ''' </summary>
    Private t_CatalogTableAdapter As New GalsaBexDataSetTableAdapters.CatalogTableAdapter
    Private t_DetailsTableAdapter As New GalsaBexDataSetTableAdapters.DetailsTableAdapter
    Private t_MasterTableAdapter As New GalsaBexDataSetTableAdapters.MasterTableAdapter
    Private t_AddressTableAdapter As New GalsaBexDataSetTableAdapters.AddressTableAdapter
#End Region

#Region "LoadDataSet BackGround Thread Events"
    ''' <summary>
    ''' All four events are raised from the worker thread, so their handlers run on that thread and
    ''' must marshal to the UI thread before touching controls.
    ''' </summary>
    Public Event LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Carries the name of the last table LoadTracker started, not the exception text.
    ''' </summary>
    Public Event LoadDataSetError(ByRef t_TableName As String)
    Public Event UpdProgressBar(ByVal t_Title As String)
    Public Event LoadDataSetCancel()
#End Region

#Region "Routine to Load DataThread to Load DataSetClones"
    Public Sub WhatThread(ByVal ThisForm As String, _
                          ByVal tDataTable1 As String, ByVal tDataTable2 As String, ByVal tDataTable3 As String, ByVal tDataTable4 As String, _
                          ByVal tDataTable5 As String, ByVal tDataTable6 As String, ByVal tDataTable7 As String, ByVal tDataTable8 As String, _
                          ByVal tDataTable9 As String, ByVal tDataTable10 As String, ByVal tDataTable11 As String, ByVal tDataTable12 As String)


        '******************************************************************************
        'Routine to Load DataThread to Load DataSetClones
        '******************************************************************************
        '  Index 0 = Default, 1 = GalsaBexXL
        DeclareSystemVar.v_cThreadRunning(1) = True

        ' Reset every flag first so that switches from a previous call do not carry over into this
        ' one.
        t_DataTable1 = True
        t_DataTable2 = True
        t_DataTable3 = True
        t_DataTable4 = True
        t_DataTable5 = True
        t_DataTable6 = True
        t_DataTable7 = True
        t_DataTable8 = True
        t_DataTable9 = True
        t_DataTable10 = True
        t_DataTable11 = True
        t_DataTable12 = True

        t_ThisForm = Trim(ThisForm)

        ' VB Trim turns Nothing into "", so only an explicit "na" (surrounding spaces allowed)
        ' switches a table off; Nothing or any other text leaves it on.
        If Trim(tDataTable1) = "na" Then
            t_DataTable1 = False
        End If
        If Trim(tDataTable2) = "na" Then
            t_DataTable2 = False
        End If
        If Trim(tDataTable3) = "na" Then
            t_DataTable3 = False
        End If
        If Trim(tDataTable4) = "na" Then
            t_DataTable4 = False
        End If
        If Trim(tDataTable5) = "na" Then
            t_DataTable5 = False
        End If
        If Trim(tDataTable6) = "na" Then
            t_DataTable6 = False
        End If
        If Trim(tDataTable7) = "na" Then
            t_DataTable7 = False
        End If
        If Trim(tDataTable8) = "na" Then
            t_DataTable8 = False
        End If
        If Trim(tDataTable9) = "na" Then
            t_DataTable9 = False
        End If
        If Trim(tDataTable10) = "na" Then
            t_DataTable10 = False
        End If
        If Trim(tDataTable11) = "na" Then
            t_DataTable11 = False
        End If
        ' Taken even when argument 11 is "na"; flag 11 is then False and this value is never read.
        t_ShopNo = Trim(tDataTable11)
        'May not want to combined Approved and Canned reports on the Approved/Canned List
        t_DataTable12 = False

        ' "Load" and "Sub" both start from a fresh, empty schema copy of the staging dataset; any
        ' other value keeps whatever t_DataSetClone1 already held, and if that is Nothing the
        ' first enabled table throws and LoadDataSetError is raised.
        If Trim(tDataTable12) = "Load" Then
            t_DataSetClone1 = t_GalsaBexDataSet.Clone
            t_DataSetClone1.Clear()
        End If
        If Trim(tDataTable12) = "Sub" Then
            t_DataSetClone1 = t_GalsaBexDataSet.Clone
            t_DataSetClone1.Clear()
        End If

        t_WorkerThread = New Thread(AddressOf LoadTracker)
        ' Apartment state can only be set before Start; as a background thread it does not keep
        ' the process alive on exit.
        t_WorkerThread.SetApartmentState(ApartmentState.STA)
        t_WorkerThread.IsBackground = True
        t_WorkerThread.Start()
    End Sub
#End Region

#Region "LoadTracker"
    ''' <summary>
    ''' Loads each enabled table in a fixed order (Catalog, Address, Details, then three Master
    ''' variants), checking the shared cancel flag before the first table and between tables;
    ''' LoadDataSetComplete is raised only if every enabled step succeeds.
    ''' </summary>
    Private Sub LoadTracker()

        ' The cancel flag is global and is not reset here, so while it stays True every later run
        ' cancels at once.
        If DeclareSystemVar.v_CancelLoadDataSet = True Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        Dim t_TableName As String
        t_TableName = "default"

        Try   ' Use the LoadDataSetError(t_errortext) if there is a problem

            ' New DataSet and TableAdapters for background worker
            If t_DataTable1 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Global Findings/Recommendations Data....")
                ' Set before the Fill so that, if the Fill or copy throws, the catch block reports
                ' this table.
                t_TableName = "Catalog"
                ' New DataSet and TableAdapters for background worker
                t_CatalogTableAdapter.Fill(t_GalsaBexDataSet.Catalog)
                ' Clearing the clone table first makes a repeated load replace, rather than add
                ' to, rows from an earlier run; clearing the staging table afterwards leaves it
                ' empty for the next Fill.
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GalsaBexDataSet.Catalog)
                t_GalsaBexDataSet.Catalog.Clear()
            End If

            If DeclareSystemVar.v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable2 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Address Accounts Data....")
                t_TableName = "Address"
                ' With flag 11 on, Address, Details and Master are all filtered by t_ShopNo;
                ' otherwise Address and Details load every row.
                If t_DataTable11 Then
                    t_AddressTableAdapter.FillByTypeCode(t_GalsaBexDataSet.Address, t_ShopNo)
                Else
                    'v3.1  B17-B17 Memory Loss
                    t_AddressTableAdapter.Fill(t_GalsaBexDataSet.Address)
                End If
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GalsaBexDataSet.Address)
                t_GalsaBexDataSet.Address.Clear()
            End If

            If DeclareSystemVar.v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable3 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Findings Details Data....")
                t_TableName = "Details"
                If t_DataTable11 Then
                    t_DetailsTableAdapter.FillByRptNo(t_GalsaBexDataSet.Details, t_ShopNo)
                Else
                    'v3.1  B17-B17 Memory Loss
                    t_DetailsTableAdapter.Fill(t_GalsaBexDataSet.Details)
                End If
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GalsaBexDataSet.Details)
                t_GalsaBexDataSet.Details.Clear()
            End If

            If DeclareSystemVar.v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Blocks 4, 5 and 6 all write the clone's Master table and each clears it first, so
            ' the last enabled block wins: with 4 and 6 both on and no filter, the clone ends with
            ' only the "C" rows.
            If t_DataTable4 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Reports Master Data....")
                t_TableName = "Master"
                If t_DataTable11 Then
                    t_MasterTableAdapter.FillByRptNo(t_GalsaBexDataSet.Master, t_ShopNo)
                Else
                    ' Without the filter, this block keeps only status "O" rows.
                    t_MasterTableAdapter.FillByStatCode(t_GalsaBexDataSet.Master, "O")
                End If
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GalsaBexDataSet.Master)
                t_GalsaBexDataSet.Master.Clear()
            End If

            If DeclareSystemVar.v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable5 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Reports Master Data....")
                t_TableName = "Master"
                ' Loads every Master row regardless of status or of flag 11.
                t_MasterTableAdapter.Fill(t_GalsaBexDataSet.Master)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GalsaBexDataSet.Master)
                t_GalsaBexDataSet.Master.Clear()
            End If

            If DeclareSystemVar.v_CancelLoadDataSet = True Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            If t_DataTable6 Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Reports Master Data....")
                t_TableName = "Master"
                If t_DataTable11 Then
                    t_MasterTableAdapter.FillByRptNo(t_GalsaBexDataSet.Master, t_ShopNo)
                Else
                    ' Without the filter, this block keeps only status "C" rows.
                    t_MasterTableAdapter.FillByStatCode(t_GalsaBexDataSet.Master, "C")
                End If
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GalsaBexDataSet.Master)
                t_GalsaBexDataSet.Master.Clear()
            End If

            ' Clones 2 to 4 are never assigned in this class and are passed on exactly as they
            ' are.
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception
            ' The exception itself is dropped, so the handler learns only the table name, and
            ' tables copied earlier in this run stay in the clone.
            RaiseEvent LoadDataSetError(t_TableName)
            Return
        End Try

    End Sub
#End Region

End Class
