Imports Microsoft.Win32

Namespace Licensing
    ''' <summary>
    ''' The trial counter. Its state lasts between runs in the current user's registry, one key per
    ''' stateKey under ActivationFlags.KeyName. A run with the clock set back counts as expired.
    ''' </summary>
    Friend Class TrialStatus
        Inherits PeriodicJob

        ''' <summary>
        ''' Trial length in days, which both DaysLeft and IsExpired measure DaysUsed against.
        ''' </summary>
        Public Const TrialDays As Integer = 30

        Public Sub New(ByVal stateKey As String)
            MyBase.New(stateKey, True, True)
        End Sub

        ''' <summary>
        ''' Each state key gets its own subkey, for example "PRODUCT_TRIAL_ID" gives
        ''' "Software\MobileAdapterTool\PRODUCT_TRIAL_ID" under the current user.
        ''' </summary>
        Private Shared Function StatePath(ByVal stateKey As String) As String
            Return ActivationFlags.KeyName & "\" & stateKey
        End Function

        Protected Overrides Sub DeleteState(ByVal stateKey As String)
            ' Passing False makes a missing subkey a no-op instead of an exception.
            Registry.CurrentUser.DeleteSubKeyTree(StatePath(stateKey), False)
        End Sub

        Protected Overrides Sub LoadState(ByVal stateKey As String, ByRef startedAt As Date, ByRef lastRunAt As Date, ByRef runCount As Integer)
            Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(StatePath(stateKey))
                ' With no saved state, the ByRef arguments keep the values the caller passed in.
                If key Is Nothing Then Return
                ' Dates are kept as tick-count strings and are always read back as UTC, because
                ' the Kind is not saved.
                startedAt = New Date(CLng(key.GetValue("StartedAt")), DateTimeKind.Utc)
                lastRunAt = New Date(CLng(key.GetValue("LastRunAt")), DateTimeKind.Utc)
                runCount = CInt(key.GetValue("RunCount"))
            End Using
        End Sub

        Protected Overrides Sub SaveState(ByVal stateKey As String, ByVal startedAt As Date, ByVal lastRunAt As Date, ByVal runCount As Integer)
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(StatePath(stateKey))
                key.SetValue("StartedAt", startedAt.Ticks.ToString())
                key.SetValue("LastRunAt", lastRunAt.Ticks.ToString())
                ' RunCount is written as a number, unlike the dates, and LoadState reads it back
                ' with CInt.
                key.SetValue("RunCount", runCount)
            End Using
        End Sub

        Public ReadOnly Property DaysUsed() As Integer
            Get
                Return DaysRunning
            End Get
        End Property

        Public ReadOnly Property DaysLeft() As Integer
            Get
                ' Clamped at zero, so 35 days used gives 0 rather than -5.
                Return Math.Max(0, TrialDays - DaysUsed)
            End Get
        End Property

        Public ReadOnly Property DaysRemaining() As Integer
            Get
                Return DaysLeft
            End Get
        End Property

        Public ReadOnly Property IsExpired() As Boolean
            Get
                ' Days alone expire the trial only past TrialDays: at 30 days used it is still
                ' live with 0 days left, and at 31 it is expired. IsDeferred expires it whatever
                ' the day count.
                Return IsDeferred OrElse DaysUsed > TrialDays
            End Get
        End Property

        Public ReadOnly Property HasExpired() As Boolean
            Get
                Return IsExpired
            End Get
        End Property

        ''' <summary>
        ''' True only when the licence store holds a licence that the verifier accepts.
        ''' </summary>
        Public ReadOnly Property IsLicensed() As Boolean
            Get
                ' A new provider is built on each read, so every access goes back to the registry,
                ' passing the value name first and the key path second.
                Return New EncryptedLicenseProvider().OpenLicenseStore(ActivationFlags.KeyValue, ActivationFlags.KeyName) IsNot Nothing
            End Get
        End Property
    End Class
End Namespace
