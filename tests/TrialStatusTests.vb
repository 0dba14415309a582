''' <summary>
''' The trial counter as PeriodicJob keeps it: a new key, a run on a later day, the clock set back,
''' and the days left up to expiry.
''' </summary>
Public Class TrialStatusTests
    Implements IDisposable

    ''' <summary>
    ''' Its own registry key keeps these tests away from the trial entry the program uses.
    ''' </summary>
    Private Const Key As String = "TESTTRIAL"

    Public Sub New()
        ' xUnit creates a new instance for each test, so deleting here gives every test a fresh
        ' start without a stored trial.
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' With False, a key that does not exist is not an error.
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(ActivationFlags.KeyName & "\" & Key, False)
    End Sub

    <Fact>
    Public Sub NewKeyStartsTheTrialAndKeepsItsStartAcrossRuns()
        Dim first As New TrialStatus(Key)
        Assert.Equal(1, first.RunCount)
        ' The first day already counts as used, so one day less than TrialDays is left.
        Assert.Equal(1, first.DaysUsed)
        Assert.Equal(TrialStatus.TrialDays - 1, first.DaysLeft)
        Assert.False(first.IsExpired)
        Assert.False(first.IsLicensed)

        Dim again As New TrialStatus(Key)
        Assert.Equal(first.StartedAt, again.StartedAt)
        ' A second run on the same day keeps the start and does not raise the run count.
        Assert.Equal(1, again.RunCount)
    End Sub

    <Fact>
    Public Sub RunOnALaterDayCountsOnceAndTheDaysGoOn()
        ' A start 5.5 days back with 3 runs gives a fourth run and 6 days used; a repeat run on
        ' the same day stays at 4.
        StoreTrial(Key, 5.5, 30, 3)
        Dim status As New TrialStatus(Key)
        Assert.Equal(4, status.RunCount)
        Assert.Equal(6, status.DaysUsed)
        Assert.Equal(TrialStatus.TrialDays - 6, status.DaysRemaining)
        Assert.Equal(4, New TrialStatus(Key).RunCount)
    End Sub

    <Fact>
    Public Sub ClockSetBackCountsAsExpired()
        StoreTrial(Key, 2, -7, 2)
        Dim status As New TrialStatus(Key)
        ' The stored clock values are set back here, which counts both as deferred and as expired,
        ' while the run count stays at 2.
        Assert.True(status.IsDeferred)
        Assert.True(status.HasExpired)
        Assert.Equal(2, status.RunCount)
    End Sub

    <Fact>
    Public Sub TrialExpiresAfterItsLastDay()
        StoreTrial(Key, TrialStatus.TrialDays - 1, 1, 1)
        Dim lastDay As New TrialStatus(Key)
        Assert.Equal(0, lastDay.DaysLeft)
        Assert.False(lastDay.IsExpired)

        StoreTrial(Key, TrialStatus.TrialDays, 1, 1)
        Dim after As New TrialStatus(Key)
        ' DaysLeft is 0 both on the last day and after it, so only IsExpired tells the two apart.
        Assert.Equal(0, after.DaysLeft)
        Assert.True(after.IsExpired)
    End Sub
End Class
