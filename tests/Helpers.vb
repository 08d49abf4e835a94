Imports System.Data.SQLite
Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs each test body on one UI thread, in a folder of its own, and gives it a fresh database and
''' a fresh default instance of the main window, as Sub Main uses it.
''' </summary>
Friend Module Ui
    Private ReadOnly work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private uiThread As Thread
    Public Const Db As String = "Data Source=Mobile_HCheck\heizung_db.sqb"

    Public Sub Run(ByVal body As Action)
        SyncLock work
            If uiThread Is Nothing Then
                Dim dir As String = Path.Combine(Path.GetTempPath(), "hcheck-tests")
                Directory.CreateDirectory(dir)
                Directory.SetCurrentDirectory(dir)
                uiThread = New Thread(Sub()
                                          For Each a As Action In work.GetConsumingEnumerable()
                                              a()
                                          Next
                                      End Sub)
                uiThread.IsBackground = True
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        work.Add(Sub()
                     Try
                         NewDatabase()
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         SmartDeviceProject1.My.MyProject.Forms.Form1 = Nothing
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(120000) Then Throw New TimeoutException("UI thread did not finish")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The main window as Form2, Form3 and Form4 reach it, shown and loaded.</summary>
    Public Function Main() As SmartDeviceProject1.Form1
        Dim f As SmartDeviceProject1.Form1 = SmartDeviceProject1.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Opens Form2 from the menu, runs act in it and returns its Dialogs.</summary>
    Public Function InList(ByVal f As SmartDeviceProject1.Form1, ByVal act As Action(Of SmartDeviceProject1.Form2), Optional ByVal answers() As DialogResult = Nothing) As Dialogs
        Dim d As New Dialogs()
        d.Answer(Of SmartDeviceProject1.Form2)(act)
        If answers IsNot Nothing Then
            For Each a As DialogResult In answers
                d.Message(a)
            Next
        End If
        f.MenuItem16.PerformClick()
        d.Dispose()
        Return d
    End Function

    ''' <summary>Opens the project in the given row of Form2's list; no message may show.</summary>
    Public Sub Open(ByVal f As SmartDeviceProject1.Form1, ByVal row As Integer)
        Assert.Empty(InList(f, Sub(l)
                                   l.DataGrid1.CurrentRowIndex = row
                                   l.MenuItem2.PerformClick()
                               End Sub).Messages)
    End Sub

    Public Sub NewDatabase()
        File.Delete("Mobile_HCheck\heizung_db.sqb")
        Exec(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Mobile_HCheck", "heizung_db.sql")))
    End Sub

    ''' <summary>Runs SQL with the values bound to @p0, @p1, ...; returns the first value.</summary>
    Public Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using cn As New SQLiteConnection(Db)
            cn.Open()
            Using cmd As New SQLiteCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Raises a protected On... event method, as a click or a header click of the user does.</summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {args.GetType()}, Nothing).Invoke(target, New Object() {args})
        Application.DoEvents()
    End Sub

    ''' <summary>A click of the user; under Mono only this raises a check box's CheckStateChanged.</summary>
    Public Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub ClickHeader(ByVal list As ListView)
        Raise(list, "OnColumnClick", New ColumnClickEventArgs(0))
    End Sub
End Module

''' <summary>
''' Answers the windows that the program opens while a test drives it. Each step waits for a form of
''' its type and runs once the form is shown; a message box that no step expects is closed, and
''' every message box text is kept in Messages.
''' </summary>
Friend Class Dialogs
    Implements IDisposable
    Private ReadOnly kinds As New Queue(Of String)
    Private ReadOnly steps As New Queue(Of Action(Of Form))
    Private WithEvents ticker As New System.Windows.Forms.Timer With {.Interval = 30}
    Public ReadOnly Messages As New List(Of String)

    Public Sub New()
        ticker.Start()
    End Sub

    Public Function Answer(Of T As Form)(ByVal act As Action(Of T)) As Dialogs
        kinds.Enqueue(GetType(T).Name)
        steps.Enqueue(Sub(f) act(DirectCast(f, T)))
        Return Me
    End Function

    Public Function Message(ByVal result As DialogResult) As Dialogs
        kinds.Enqueue("MessageBoxForm")
        steps.Enqueue(Sub(f) f.DialogResult = result)
        Return Me
    End Function

    Public ReadOnly Property Pending As Integer
        Get
            Return kinds.Count
        End Get
    End Property

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not f.Visible OrElse f.Tag Is Me Then Continue For
            Dim kind As String = f.GetType().Name
            If kind = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            End If
            If kinds.Count > 0 AndAlso kinds.Peek() = kind Then
                kinds.Dequeue()
                Dim act As Action(Of Form) = steps.Dequeue()
                f.Tag = Me
                ' Posted, so that this tick ends before the step opens the next window.
                f.BeginInvoke(New MethodInvoker(Sub() act(f)))
                Return
            ElseIf kind = "MessageBoxForm" Then
                f.Tag = Me
                f.DialogResult = DialogResult.Cancel
                Return
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Stop()
        ticker.Dispose()
    End Sub
End Class
