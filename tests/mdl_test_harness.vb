Option Strict Off
Option Explicit On

Imports System.Collections.Concurrent
Imports System.Globalization
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one UI thread, starts the program on a fresh profile the way its start does
''' (the default instance of frm_rtol_main, splash included), reads and closes the message boxes
''' the program opens and hands each awaited dialog to the test while it is shown modally.
''' </summary>
Module mdl_test_harness

    ' A profile of the test run's own: the program keeps its files below XDG_CONFIG_HOME\LORMELIN.
    Public ReadOnly sConfigHome As String = Path.Combine(Path.GetTempPath(), "evtatro-tests-" & Process.GetCurrentProcess().Id)
    Public ReadOnly sProfile As String = Path.Combine(sConfigHome, "LORMELIN")

    ' Title and text of every message box, in order.
    Public ReadOnly lMessages As New List(Of String)
    Public bIntroSeen As Boolean

    Private ReadOnly oQueue As New BlockingCollection(Of Action)
    Private oUiThread As Thread
    Private oWatch As System.Windows.Forms.Timer
    Private ReadOnly oHandlers As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly oClosed As New HashSet(Of Form)

    ''' <summary>Runs a on the UI thread and hands on what it throws.</summary>
    Sub OnUi(ByVal a As Action)
        SyncLock oQueue
            If oUiThread Is Nothing Then
                Directory.CreateDirectory(sConfigHome)
                Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", sConfigHome)
                oUiThread = New Thread(AddressOf Ui_Loop)
                oUiThread.IsBackground = True
                oUiThread.SetApartmentState(ApartmentState.STA)
                oUiThread.Start()
            End If
        End SyncLock
        Dim oErr As Exception = Nothing
        Dim oDone As New ManualResetEventSlim()
        oQueue.Add(Sub()
                       Try
                           a()
                       Catch ex As Exception
                           oErr = ex
                       End Try
                       oDone.Set()
                   End Sub)
        If Not oDone.Wait(180000) Then Throw New TimeoutException("UI thread blocked")
        If oErr IsNot Nothing Then ExceptionDispatchInfo.Capture(oErr).Throw()
    End Sub

    Private Sub Ui_Loop()
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
        oWatch = New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler oWatch.Tick, AddressOf Watch_Tick
        oWatch.Start()
        For Each a As Action In oQueue.GetConsumingEnumerable()
            a()
        Next
    End Sub

    Private Sub Watch_Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse oClosed.Contains(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                oClosed.Add(f)
                lMessages.Add(f.Text & "|" & MessageText(f))
                f.Close()
            Else
                If TypeOf f Is frm_evtatro_intro Then bIntroSeen = True
                For i As Integer = 0 To oHandlers.Count - 1
                    If oHandlers(i).Key.IsInstanceOfType(f) Then
                        Dim a As Action(Of Form) = oHandlers(i).Value
                        oHandlers.RemoveAt(i)
                        ' Runs after this tick, so the timer goes on closing the boxes a opens.
                        f.BeginInvoke(New Action(Sub() a(f)))
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    Private Function MessageText(ByVal f As Form) As String
        For Each fi In f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If fi.FieldType Is GetType(String) AndAlso fi.Name.Contains("text") Then Return CStr(fi.GetValue(f))
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Calls oOpen, which shows a T modally; a gets the dialog while it is shown, then the dialog is
    ''' closed unless a closed it.
    ''' </summary>
    Sub Dialog_Run(Of T As Form)(ByVal oOpen As Action, ByVal a As Action(Of T))
        Dialog_Run(GetType(T), oOpen, Sub(f) a(DirectCast(f, T)))
    End Sub

    ''' <summary>As above, for a dialog whose class the test can only name by its Type.</summary>
    Sub Dialog_Run(ByVal oType As Type, ByVal oOpen As Action, ByVal a As Action(Of Form))
        Dim oErr As Exception = Nothing
        Dim bRan As Boolean = False
        oHandlers.Add(New KeyValuePair(Of Type, Action(Of Form))(oType,
            Sub(f As Form)
                bRan = True
                Try
                    a(f)
                Catch ex As Exception
                    oErr = ex
                End Try
                If f.Visible Then f.Close()
            End Sub))
        oOpen()
        oHandlers.RemoveAll(Function(h) h.Key Is oType)
        If oErr IsNot Nothing Then ExceptionDispatchInfo.Capture(oErr).Throw()
        Assert.True(bRan, oType.Name & " was not shown")
    End Sub

    ''' <summary>The main window, as the application framework's default instance.</summary>
    ReadOnly Property Main As frm_rtol_main
        Get
            Return Global.evtatro.My.MyProject.Forms.frm_rtol_main
        End Get
    End Property

    ''' <summary>Deletes the program's profile folder, as on a machine where it never ran.</summary>
    Sub Profile_Clear()
        If Directory.Exists(sProfile) Then Directory.Delete(sProfile, True)
    End Sub

    ''' <summary>Starts the program under the culture given, as its start does; returns the shown main window.</summary>
    Function Program_Start(Optional ByVal sCulture As String = "de-DE") As frm_rtol_main
        Thread.CurrentThread.CurrentCulture = New CultureInfo(sCulture)
        bIntroSeen = False
        lMessages.Clear()
        If Main.Visible Then Program_Stop()
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function

    Sub Program_Stop()
        Main.Close()
        Main.Dispose()
        Application.DoEvents()
    End Sub

    ''' <summary>Key and value of each row of an ini file the program wrote.</summary>
    Function Ini_Read(ByVal sFile As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)
        For Each sRow In File.ReadAllLines(Path.Combine(sProfile, sFile))
            Dim s() As String = sRow.Split(vbTab)
            If s.Length > 1 Then d(s(0)) = s(1)
        Next
        Return d
    End Function

    ''' <summary>Titles of the message boxes shown so far.</summary>
    Function Message_Titles() As List(Of String)
        Return lMessages.Select(Function(m) m.Split("|"c)(0)).ToList()
    End Function

End Module
