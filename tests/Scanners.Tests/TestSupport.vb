Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on a new Inventory.sdf made from src/Inventory.sql beside Scanners.exe, where
''' the table adapters open it, and with nobody logged in.
''' </summary>
Public MustInherit Class TestSupport
    Implements IDisposable

    Protected Shared ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Protected Server As Process
    Private ReadOnly ServerLines As New List(Of String)
    Private Shared ReadOnly Polls As New List(Of Windows.Forms.Timer)

    Protected Sub New()
        StopMenuSync()
        Dim database As String = Path.Combine(Folder, "Inventory.sdf")
        SqliteConnection.ClearAllPools()
        File.Delete(database)
        Using connection As New SqliteConnection("Data Source=" & database)
            connection.Open()
            Using command As New SqliteCommand(File.ReadAllText(Path.Combine(Folder, "Inventory.sql")), connection)
                command.ExecuteNonQuery()
            End Using
        End Using
        ModuleInventory.Authenticate = New AuthentClass
        ModuleInventory._DialogResult = DialogResult.None
    End Sub

    ''' <summary>
    ''' Starts the ScannerAPI stand-in, its data as loaded at start, where the tests' App.config
    ''' points the program, and collects the lines it prints for each request from then on.
    ''' </summary>
    Protected Sub StartServer()
        ServerLines.Clear()
        Dim port As Integer = New Uri(ConfigurationManager.AppSettings("ScannerAPIUrl")).Port
        Server = Process.Start(New ProcessStartInfo("mono", "ScannerAPI.exe " & port) With {.WorkingDirectory = Folder, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        If Server.StandardOutput.ReadLine() Is Nothing Then Throw New InvalidOperationException(Server.StandardError.ReadToEnd())
        Dim reader As New Thread(Sub()
                                     Dim line As String = Server.StandardOutput.ReadLine()
                                     Do While line IsNot Nothing
                                         SyncLock ServerLines
                                             ServerLines.Add(line)
                                         End SyncLock
                                         line = Server.StandardOutput.ReadLine()
                                     Loop
                                 End Sub) With {.IsBackground = True}
        reader.Start()
    End Sub

    ''' <summary>Stops the stand-in: the program then gets no answer.</summary>
    Protected Sub StopServer()
        If Server IsNot Nothing AndAlso Not Server.HasExited Then
            Server.Kill()
            Server.WaitForExit()
        End If
    End Sub

    ''' <summary>The requests the stand-in has printed whose rt is the given one.</summary>
    Protected Function Requests(ByVal rt As String) As List(Of String)
        Dim found As List(Of String) = Nothing
        For waited As Integer = 0 To 20
            SyncLock ServerLines
                found = ServerLines.FindAll(Function(line) line.StartsWith("rt=" & rt & " "))
            End SyncLock
            If found.Count > 0 Then Exit For
            Thread.Sleep(100)
        Next
        Return found
    End Function

    ''' <summary>The menu's background sync outlives its form; end it so that it does not run into the next test.</summary>
    Private Shared Sub StopMenuSync()
        Dim timerField As FieldInfo = GetType(FormMenu).GetField("_SyncTimer", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim runningField As FieldInfo = GetType(FormMenu).GetField("_IsSyncRunning", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim timer As Timer = timerField.GetValue(Nothing)
        If timer IsNot Nothing Then timer.Dispose()
        timerField.SetValue(Nothing, Nothing)
        Do While CBool(runningField.GetValue(Nothing))
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>Runs answer on the modal form of type T once it is open, from inside its dialog loop.</summary>
    Protected Shared Sub WhenOpen(Of T As Form)(ByVal answer As Action(Of T))
        Dim poll As New Windows.Forms.Timer With {.Interval = 50}
        Polls.Add(poll)
        AddHandler poll.Tick, Sub()
                                  For Each open As Form In Application.OpenForms
                                      If TypeOf open Is T AndAlso open.Visible AndAlso open.Modal Then
                                          poll.Stop()
                                          answer(CType(open, T))
                                          Exit For
                                      End If
                                  Next
                              End Sub
        poll.Start()
    End Sub

    ''' <summary>Logs a user in as FormLogin does.</summary>
    Protected Shared Sub LogIn()
        ModuleInventory.Authenticate = New AuthentClass With {.Username = "Anna Baker", .UserGuid = New Guid("6f1c2a9e-3b1d-4c55-9a0e-1d2f3a4b5c61"), .Expired = DateTime.Now}
    End Sub

    ''' <summary>A scan of text on the form's scanner, as the scanner raises it.</summary>
    Protected Shared Sub Scan(ByVal form As Form, ByVal text As String)
        Dim scanner As Object = form.GetType().GetProperty("Barcode21", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
        Dim handlers As [Delegate] = GetType(Symbol.Barcode2.Design.Barcode2).GetField("OnScanEvent", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(scanner)
        Dim scans As New Symbol.Barcode2.ScanDataCollection
        scans.Add(New Symbol.Barcode2.ScanData(text, Symbol.Barcode2.Results.SUCCESS))
        handlers.DynamicInvoke(scans)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Polls.ForEach(Sub(poll) poll.Dispose())
        Polls.Clear()
        StopServer()
        StopMenuSync()
    End Sub
End Class
