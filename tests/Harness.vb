Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs the program's forms on one UI thread, gives each test fresh databases in the program's
''' folder, and answers the modal dialogs a user would answer.
''' </summary>
Public Module Harness

    Private ReadOnly vp_Work As New BlockingCollection(Of Action)
    Private vp_UiThread As Thread

    ''' <summary>The folder of GalsaBex.exe, which the program reads its databases from.</summary>
    Public ReadOnly Property AppFolder As String
        Get
            Return Path.GetDirectoryName(New Uri(GetType(GalsaBex.MainMenu).Assembly.CodeBase).LocalPath)
        End Get
    End Property

    ''' <summary>Runs the action on the shared UI thread and rethrows what it throws.</summary>
    Public Sub OnUi(ByVal work As Action)
        If vp_UiThread Is Nothing Then
            vp_UiThread = New Thread(Sub()
                                         For Each a As Action In vp_Work.GetConsumingEnumerable()
                                             a()
                                         Next
                                     End Sub)
            vp_UiThread.IsBackground = True
            vp_UiThread.SetApartmentState(ApartmentState.STA)
            vp_UiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim(False)
            vp_Work.Add(Sub()
                            Try
                                work()
                            Catch ex As Exception
                                failure = ex
                            Finally
                                done.Set()
                            End Try
                        End Sub)
            If Not done.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("UI work did not finish")
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Makes both databases anew from the shipped SQL, as a fresh copy of the program has them.</summary>
    Public Sub FreshDatabases()
        For Each name As String In {"GalsaBex", "laSystem"}
            Dim target As String = Path.Combine(AppFolder, name & ".sdf")
            If File.Exists(target) Then File.Delete(target)
            Dim info As New ProcessStartInfo("sqlite3", """" & target & """")
            info.UseShellExecute = False
            info.RedirectStandardInput = True
            Using p As Process = Process.Start(info)
                p.StandardInput.Write(File.ReadAllText(Path.Combine(AppFolder, "Database", name & ".sql")))
                p.StandardInput.Close()
                p.WaitForExit()
            End Using
        Next
    End Sub

    ''' <summary>
    ''' While it lives, looks at the open forms every 100 ms and hands each to the answer, which
    ''' returns True when it dealt with the form. Message boxes are recorded and answered with
    ''' their first button unless the answer dealt with them.
    ''' </summary>
    Public Class DialogAnswerer
        Implements IDisposable
        Private ReadOnly vp_Timer As New System.Windows.Forms.Timer
        Private ReadOnly vp_Answer As Func(Of Form, Boolean)
        Public ReadOnly Messages As New List(Of String)

        Public Sub New(ByVal answer As Func(Of Form, Boolean))
            vp_Answer = answer
            vp_Timer.Interval = 100
            AddHandler vp_Timer.Tick, AddressOf OnTick
            vp_Timer.Start()
        End Sub

        Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
            ' Stopped while answering, so a dialog opened by the answer is not answered twice.
            vp_Timer.Stop()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If Not f.Visible Then Continue For
                If vp_Answer(f) Then Continue For
                If f.GetType().Name = "MessageBoxForm" Then
                    Messages.Add(v_Msg)
                    Click(f, f.Controls.OfType(Of Button)().OrderBy(Function(b) b.Left).First().Text)
                End If
            Next
            If Not vp_Disposed Then vp_Timer.Start()
        End Sub

        Private vp_Disposed As Boolean

        Public Sub Dispose() Implements IDisposable.Dispose
            vp_Disposed = True
            vp_Timer.Stop()
            vp_Timer.Dispose()
        End Sub
    End Class

    ''' <summary>Finds a control of the form by its name.</summary>
    Public Function Find(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True).First(), T)
    End Function

    ''' <summary>Clicks the control (a button or a check box) with the given name or text, as a user would.</summary>
    Public Sub Click(ByVal f As Control, ByVal nameOrText As String)
        Dim c As Control = f.Controls.Find(nameOrText, True).FirstOrDefault()
        If c Is Nothing Then c = AllControls(f).First(Function(x) TypeOf x Is ButtonBase AndAlso x.Text.Replace("&", "") = nameOrText)
        If Not c.Enabled Then Return
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks an item of the form's menus or tool strips, found by its name, as a user would.</summary>
    Public Sub ClickItem(ByVal f As Control, ByVal name As String)
        Dim item As ToolStripItem = AllControls(f).OfType(Of ToolStrip)().SelectMany(Function(s) Items(s.Items)).First(Function(i) i.Name = name)
        If item.Enabled Then item.PerformClick()
    End Sub

    Private Function Items(ByVal list As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return list.Cast(Of ToolStripItem)().SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripDropDownItem, Items(CType(i, ToolStripDropDownItem).DropDownItems), {})))
    End Function

    Private Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>
    ''' Starts the program's main menu as MyApplication does. The licence is accepted when asked;
    ''' on the startup screen the days left are read and Continue is clicked, unless onStartUp
    ''' deals with the screen itself.
    ''' </summary>
    Public Function StartProgram(ByRef daysLeft As String, Optional ByVal onStartUp As Func(Of Form, Boolean) = Nothing,
                                 Optional ByRef licenceShown As Boolean = False) As GalsaBex.MainMenu
        Dim days As String = Nothing, shown As Boolean = False
        Dim menu As New GalsaBex.MainMenu
        Using answerer As New DialogAnswerer(Function(f)
                                                 If TypeOf f Is GalsaBex.iAgreeEULA Then
                                                     shown = True
                                                     Click(f, "iAgreeCheck")
                                                     Click(f, "CmdApply")
                                                     Return True
                                                 End If
                                                 If TypeOf f Is GalsaBex.SysStartUp Then
                                                     days = Find(Of TextBox)(f, "m_DaysLeft").Text
                                                     If onStartUp IsNot Nothing AndAlso onStartUp(f) Then Return True
                                                     Click(f, "CmdContinue")
                                                     Return True
                                                 End If
                                                 Return False
                                             End Function)
            menu.Show()
        End Using
        daysLeft = days
        licenceShown = shown
        Return menu
    End Function

End Module
