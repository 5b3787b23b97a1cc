Imports System.Data
Imports System.Threading
Imports Microsoft.WindowsMobile.Status
Public Class FormMenu
    ''' <summary>
    ''' Shared guard checked and set by SyncData so that a timer tick arriving while an earlier sync
    ''' pass is still working skips its pass instead of starting a second one.
    ''' </summary>
    Private Shared _IsSyncRunning As Boolean = False
    ''' <summary>
    ''' A System.Threading.Timer, so SyncData runs on a thread-pool thread rather than the UI
    ''' thread; it is shared, and Load and Activated both assign it.
    ''' </summary>
    Private Shared _SyncTimer As Timer = Nothing
    ''' <summary>
    ''' 2 * 60 * 1000 = 120000 ms, so a sync pass is attempted every two minutes.
    ''' </summary>
    Private Shared _SyncTimerInterval As Integer = 2 * 60 * 1000 'in milliseconds
    ''' <summary>
    ''' Declared WithEvents so that assigning a new SystemState here rewires its Changed event to
    ''' _Wifi_Changed automatically.
    ''' </summary>
    Private WithEvents _Wifi As Microsoft.WindowsMobile.Status.SystemState
    Private Sub _Wifi_Changed(ByVal sender As Object, ByVal args As Microsoft.WindowsMobile.Status.ChangeEventArgs) Handles _Wifi.Changed
        Try
            If _SyncTimer IsNot Nothing Then
                ' A due time of 0 fires SyncData at once and restarts the period, so the next
                ' scheduled pass comes two minutes after this one; any exception from Change is
                ' caught and ignored.
                _SyncTimer.Change(0, _SyncTimerInterval)
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' If CheckLogin returns True the target form opens directly; otherwise the login dialog is
    ''' shown modally and the target opens only when _DialogResult is OK afterwards. The Transfer,
    ''' PackVerify, Transaction, Void, Ship and Inventory buttons follow the same pattern.
    ''' </summary>
    Private Sub ButtonLocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLocate.Click
        If CheckLogin() = True Then
            Using _FormLocate As New FormLocate
                _FormLocate.ShowDialog()
            End Using
        Else
            Using _LoginForm As New FormLogin
                _LoginForm.ShowDialog()
            End Using
            ' When this is anything but OK the click ends with no form opened.
            If _DialogResult = Windows.Forms.DialogResult.OK Then
                Using _FormLocate As New FormLocate
                    _FormLocate.ShowDialog()
                End Using
            End If
        End If
    End Sub
    Private Sub ButtonTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTransfer1.Click
        If CheckLogin() = True Then
            Using _FormTransfer As New FormTransfer
                _FormTransfer.ShowDialog()
            End Using
        Else
            Using _LoginForm As New FormLogin
                _LoginForm.ShowDialog()
            End Using
            If _DialogResult = Windows.Forms.DialogResult.OK Then
                Using _FormTransfer As New FormTransfer
                    _FormTransfer.ShowDialog()
                End Using
            End If
        End If
    End Sub

    Private Sub ButtonPackVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPackVerify.Click
        If CheckLogin() = True Then
            Using _FormPackVerify As New FormPackVerify
                _FormPackVerify.ShowDialog()
            End Using
        Else
            Using _LoginForm As New FormLogin
                _LoginForm.ShowDialog()
            End Using
            If _DialogResult = Windows.Forms.DialogResult.OK Then
                Using _FormPackVerify As New FormPackVerify
                    _FormPackVerify.ShowDialog()
                End Using
            End If
        End If
    End Sub


    Private Sub ButtonTransaction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTransactionHistory.Click
        If CheckLogin() = True Then
            Using _FormTransaction As New FormTransaction
                _FormTransaction.ShowDialog()
            End Using
        Else
            Using _LoginForm As New FormLogin
                _LoginForm.ShowDialog()
            End Using
            If _DialogResult = Windows.Forms.DialogResult.OK Then
                Using _FormTransaction As New FormTransaction
                    _FormTransaction.ShowDialog()
                End Using
            End If
        End If
    End Sub
    Private Sub ButtonVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVoid.Click
        If CheckLogin() = True Then
            Using _FormVoid As New FormVoid
                _FormVoid.ShowDialog()
            End Using
        Else
            Using _LoginForm As New FormLogin
                _LoginForm.ShowDialog()
            End Using
            If _DialogResult = Windows.Forms.DialogResult.OK Then
                Using _FormVoid As New FormVoid
                    _FormVoid.ShowDialog()
                End Using
            End If
        End If
    End Sub

    Private Sub ButtonShip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShip.Click
        If CheckLogin() = True Then
            Using _FormShip As New FormShip
                _FormShip.ShowDialog()
            End Using
        Else
            Using _LoginForm As New FormLogin
                _LoginForm.ShowDialog()
            End Using
            If _DialogResult = Windows.Forms.DialogResult.OK Then
                Using _FormShip As New FormShip
                    _FormShip.ShowDialog()
                End Using
            End If
        End If
    End Sub

    Private Sub ButtonReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReturn.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the sync steps in a fixed order (transactions, users, locations, voids, goods); each
    ''' step returns a Boolean, and the first False stops every later step for this pass.
    ''' </summary>
    Private Sub SyncData(ByVal state As Object)
        Try
            ' If a pass is already underway this tick does nothing and the next attempt comes with
            ' the next timer period or wifi change.
            If (_IsSyncRunning = False) Then
                _IsSyncRunning = True
                Dim _SyncEnded As Boolean = False
                _SyncEnded = SyncTransactions()
                If _SyncEnded Then
                    _SyncEnded = SyncUsers()
                End If
                If _SyncEnded Then
                    _SyncEnded = SyncLocations()
                End If
                If _SyncEnded Then
                    _SyncEnded = SyncVoids()
                End If
                If _SyncEnded Then
                    _SyncEnded = SyncGoods()
                End If

                ' Cleared on the normal path here and in the Catch below, so neither a False
                ' result nor an exception leaves the guard stuck and blocks later passes.
                _IsSyncRunning = False
            End If
        Catch ex As Exception
            _IsSyncRunning = False
        End Try
    End Sub


    Public Sub MyUnhandledExceptionEventHandler( _
sender As Object, ByVal args As UnhandledExceptionEventArgs)

    End Sub

    ''' <summary>
    ''' Runs once on load: subscribe the domain handler, seed users if the local table is empty,
    ''' start periodic sync, watch the wifi state, then prompt for login.
    ''' </summary>
    Private Sub FormMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myCurrentDomain As AppDomain
        myCurrentDomain = AppDomain.CurrentDomain
        AddHandler myCurrentDomain.UnhandledException, AddressOf _
            MyUnhandledExceptionEventHandler


        Dim _UsersTableAdapter As New InventoryDataSetTableAdapters.UsersTableAdapter

        ' GetData loads the whole Users table just to count it; when it is empty, users are
        ' fetched synchronously before the timer starts.
        If _UsersTableAdapter.GetData.Rows.Count = 0 Then
            SyncUsers()
        End If

        ' With due time 0 the first SyncData starts immediately on a pool thread, while the login
        ' dialog below is still showing.
        _SyncTimer = New Timer(New TimerCallback(AddressOf SyncData), Nothing, 0, _SyncTimerInterval)

        ' This SystemState raises Changed whenever the wifi-adapters-present value changes, which
        ' triggers an immediate sync through _Wifi_Changed.
        Me._Wifi = New Microsoft.WindowsMobile.Status.SystemState(SystemProperty.ConnectionsWifiAdaptersPresent)
        Using _LoginForm As New FormLogin
            _LoginForm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Lookup, NewUser and Refresh open their forms without calling CheckLogin.
    ''' </summary>
    Private Sub ButtonLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLookup.Click
        Using _FormLookup As New FormLookup
            _FormLookup.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonNewUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNewUser.Click
        Using _FormNewUser As New FormNewUser
            _FormNewUser.ShowDialog()
        End Using
    End Sub

    Private Sub ButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRefresh.Click
        Using _FormRefresh As New FormRefresh
            _FormRefresh.ShowDialog()
        End Using
    End Sub

    Private Sub BtnInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInventory.Click
        If CheckLogin() = True Then
            Using _FormInventory As New FormInventory
                _FormInventory.ShowDialog()
            End Using
        Else
            Using _LoginForm As New FormLogin
                _LoginForm.ShowDialog()
            End Using
            If _DialogResult = Windows.Forms.DialogResult.OK Then
                Using _FormInventory As New FormInventory
                    _FormInventory.ShowDialog()
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Activated fires each time the menu regains focus, including after every child dialog closes;
    ''' removing before adding keeps a single subscription, since removing a handler that is not
    ''' attached has no effect.
    ''' </summary>
    Private Sub FormMenu_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim myCurrentDomain As AppDomain
        myCurrentDomain = AppDomain.CurrentDomain
        RemoveHandler myCurrentDomain.UnhandledException, AddressOf _
            MyUnhandledExceptionEventHandler
        AddHandler myCurrentDomain.UnhandledException, AddressOf _
            MyUnhandledExceptionEventHandler


        Dim _UsersTableAdapter As New InventoryDataSetTableAdapters.UsersTableAdapter

        If _UsersTableAdapter.GetData.Rows.Count = 0 Then
            SyncUsers()
        End If

        ' The old timer is disposed before replacement so that only one timer drives SyncData;
        ' because the new one has due time 0, every activation also requests an immediate sync,
        ' which the running-flag skips if a pass is still in progress.
        If _SyncTimer IsNot Nothing Then _SyncTimer.Dispose()
        _SyncTimer = New Timer(New TimerCallback(AddressOf SyncData), Nothing, 0, _SyncTimerInterval)

        ' Assigning a fresh SystemState detaches the WithEvents handler from the previous instance
        ' and attaches it to this one.
        Me._Wifi = New Microsoft.WindowsMobile.Status.SystemState(SystemProperty.ConnectionsWifiAdaptersPresent)
    End Sub
End Class
