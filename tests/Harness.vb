Imports System.Collections.Concurrent
Imports System.Data.SqlClient
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs the program's forms on one UI thread, as the program does, and reaches its database.</summary>
Public Partial Module Harness
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private UiThread As Thread

    ''' <summary>The program's connection string, from its own app.config (the tests' config file).</summary>
    Public ReadOnly Property Cs As String
        Get
            Return System.Configuration.ConfigurationManager.ConnectionStrings("ObleRo.My.MySettings.SYTEVOConnectionString").ConnectionString
        End Get
    End Property

    ''' <summary>Runs the code on the UI thread and waits for it; a failure there fails the test.</summary>
    Public Sub Ui(code As Action)
        If UiThread Is Nothing Then
            ' Mono's settings provider does not find a test host's config: hand the program its own setting.
            ObleRo.My.MySettings.Default("SYTEVOConnectionString") = Cs
            UiThread = New Thread(Sub()
                                      For Each a In Work.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.IsBackground = True
            UiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             code()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception("On the UI thread: " & failure.Message, failure)
    End Sub

    Public Function Ui(Of T)(code As Func(Of T)) As T
        Dim result As T
        Ui(Sub() result = code())
        Return result
    End Function

    ''' <summary>On the UI thread: lets timers and messages run for the given time.</summary>
    Public Sub Pump(Optional ms As Integer = 600)
        Dim until = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Runs a statement on the database (parameters @p0, @p1, ...); returns the rows affected.</summary>
    Public Function Exec(sql As String, ParamArray args() As Object) As Integer
        Using cn As New SqlConnection(Cs), cmd As New SqlCommand(sql, cn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The first column of the first row of a query (parameters @p0, @p1, ...).</summary>
    Public Function Scalar(sql As String, ParamArray args() As Object) As Object
        Using cn As New SqlConnection(Cs), cmd As New SqlCommand(sql, cn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(args(i), DBNull.Value))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

End Module
