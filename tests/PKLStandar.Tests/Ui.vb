Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread with its own message loop, as the program runs them,
''' and answers the message boxes they show: each dialog is recorded in Shown and closed with the
''' next queued answer (OK when none is queued). An exception no handler caught is recorded too.
''' </summary>
Public Module Ui
    Public ReadOnly Shown As New List(Of String)
    Public ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>Steps a user takes in a modal window: each runs on every tick until it returns True.</summary>
    Public ReadOnly Steps As New List(Of Func(Of Boolean))
    Private Marshal As Control
    Private ReadOnly Ready As New ManualResetEvent(False)

    Private Sub Start()
        Dim UiThread As New Thread(
            Sub()
                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                AddHandler Application.ThreadException, AddressOf Unhandled
                Marshal = New Control()
                Marshal.CreateControl()
                Dim Watch As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler Watch.Tick, AddressOf AnswerDialogs
                Watch.Start()
                Ready.Set()
                Application.Run()
            End Sub)
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.IsBackground = True
        UiThread.Start()
        Ready.WaitOne()
    End Sub

    ''' <summary>Runs an action on the UI thread and waits for it; its exception is thrown here.</summary>
    Public Sub Run(ByVal action As Action)
        SyncLock Shown
            If Marshal Is Nothing Then Start()
        End SyncLock
        Dim Failure As ExceptionDispatchInfo = Nothing
        Marshal.Invoke(Sub()
                           Try
                               action()
                           Catch ex As Exception
                               Failure = ExceptionDispatchInfo.Capture(ex)
                           End Try
                       End Sub)
        If Failure IsNot Nothing Then Failure.Throw()
    End Sub

    Public Function Run(Of T)(ByVal func As Func(Of T)) As T
        Dim Result As T
        Run(Sub() Result = func())
        Return Result
    End Function

    ''' <summary>Raises a control's Click event, as a mouse click on it does.</summary>
    Public Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Sends a typed character to a control; True when its handlers refuse it.</summary>
    Public Function KeyRefused(ByVal target As Control, ByVal key As Char) As Boolean
        Dim Press As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {Press})
        Return Press.Handled
    End Function

    ''' <summary>Raises a control's LostFocus event, as leaving it does.</summary>
    Public Sub Leave(ByVal target As Control)
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Selects the list row whose first column holds the text, and clicks it.</summary>
    Public Sub ClickRow(ByVal list As ListView, ByVal text As String)
        list.SelectedItems.Clear()
        list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = text).Selected = True
        Click(list)
    End Sub

    ''' <summary>The first column of every row of a list.</summary>
    Public Function Rows(ByVal list As ListView) As String()
        Return list.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
    End Function

    ''' <summary>Lets the UI run until a timer's animation has stopped itself.</summary>
    Public Sub Settle(ByVal timer As Windows.Forms.Timer)
        Do While timer.Enabled
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Records an exception no handler caught. Mono's X11 driver can still deliver a mouse move to a
    ''' control of a screen that was just closed under the pointer; that one is its own, and skipped.
    ''' </summary>
    Private Sub Unhandled(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        If TypeOf e.Exception Is ObjectDisposedException AndAlso e.Exception.StackTrace.Contains("WmMouseMove") Then Return
        Shown.Add("Unhandled: " & e.Exception.ToString())
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        Steps.RemoveAll(Function(s) s())
        For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Dialog.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim TextField = Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Shown.Add(Dialog.Text & ": " & CStr(TextField.GetValue(Dialog)))
            Dialog.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
        Next
    End Sub

    ''' <summary>The program's default form instances, as its own code names them.</summary>
    Friend ReadOnly Property Forms As PKL_Standar.My.MyProject.MyForms
        Get
            Return PKL_Standar.My.MyProject.Forms
        End Get
    End Property
End Module

''' <summary>
''' The test database is the one the program and its TableAdapters name by default, pendaftaran:
''' each test loads the program's schema into it afresh.
''' </summary>
Public Module Db
    Public Const Name As String = "pendaftaran"
    Private ReadOnly SchemaFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "database", "pendaftaran.sql")

    Public Function Connect(Optional ByVal database As String = Name) As MySqlConnection
        Dim Conn As New MySqlConnection("server=localhost;user id=root;password=;database=" & database & ";Convert Zero Datetime=True")
        Conn.Open()
        Return Conn
    End Function

    ''' <summary>Empties the database and starts the program's settings from their defaults, logged out.</summary>
    Public Sub Reset()
        Ui.Run(Sub()
                   For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                       Open.Dispose()
                   Next
                   PKL_Standar.MySQL.MySqlConn.Close()
               End Sub)
        Using Conn = Connect("mysql")
            Using Cmd As New MySqlCommand("DROP DATABASE IF EXISTS " & Name & "; CREATE DATABASE " & Name & "; USE " & Name & ";" & IO.File.ReadAllText(SchemaFile), Conn)
                Cmd.ExecuteNonQuery()
            End Using
        End Using
        PKL_Standar.My.MySettings.Default.Reset()
        Ui.Shown.Clear()
        Ui.Answers.Clear()
    End Sub

    Public Sub Execute(ByVal sql As String)
        Scalar(sql)
    End Sub

    Public Function Scalar(ByVal sql As String) As Object
        Using Conn = Connect(), Cmd As New MySqlCommand(sql, Conn)
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    Public Function Rows(ByVal sql As String) As DataTable
        Dim Table As New DataTable
        Using Conn = Connect(), Adapter As New MySqlDataAdapter(sql, Conn)
            Adapter.Fill(Table)
        End Using
        Return Table
    End Function
End Module
