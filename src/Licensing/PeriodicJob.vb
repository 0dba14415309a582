' Tracks how often and since when a job has run, keeping a start time, a last-run time and a run
' count under one key through three storage hooks that subclasses supply. Constructing an instance
' is the run: the constructor loads the saved state, decides whether this construction counts as a
' new run, and saves the result at once. The properties then report those values. Reset deletes
' the stored state and restarts the in-memory counters. The hooks are called from the base
' constructor, before a subclass constructor body runs, so overrides must not rely on fields that
' body sets.
Namespace Licensing
    Friend MustInherit Class PeriodicJob
        Implements IDisposable

        ''' <summary>
        ''' Key handed to every storage hook; Reset reuses it for DeleteState.
        ''' </summary>
        Private mStateKey As String
        Private mRunCount As Integer
        Private mStartedAt As Date
        Private mLastRunAt As Date
        ''' <summary>
        ''' Set only when the loaded last-run time lies more than six hours in the future.
        ''' </summary>
        Private mIsDeferred As Boolean
        Private mIsRecurring As Boolean

#Region "abstract methods"

        Protected MustOverride Sub DeleteState(ByVal stateKey As String)

        ''' <summary>
        ''' Fills the three ByRef values; whatever it leaves untouched keeps the constructor
        ''' defaults of now, now and zero.
        ''' </summary>
        Protected MustOverride Sub LoadState(ByVal stateKey As String, _
            ByRef startedAt As Date, ByRef lastRunAt As Date, _
            ByRef runCount As Integer)


        Protected MustOverride Sub SaveState(ByVal stateKey As String, _
            ByVal startedAt As Date, ByVal lastRunAt As Date, _
            ByVal runCount As Integer)

#End Region

        Public Sub New(ByVal stateKey As String, _
            ByVal recurring As Boolean, _
            ByVal ignoreErrors As Boolean)
            mIsDeferred = False
            mStateKey = stateKey
            mIsRecurring = recurring
            mStartedAt = Date.UtcNow
            mLastRunAt = mStartedAt
            mRunCount = 0

            Try
                LoadState(stateKey, mStartedAt, mLastRunAt, mRunCount)
            Catch ex As Exception
                If Not ignoreErrors Then
                    Throw
                End If
            End Try

            ' Worked cases for a recurring job: last run 30 hours ago gives t = 30, so a run is
            ' counted and now is saved as the last run; 10 hours ago counts nothing; 8 hours ahead
            ' gives t = -8 and only marks the job deferred. A non-recurring job counts a run on
            ' every construction that is not deferred.
            Dim t As Double = Date.UtcNow.Subtract(mLastRunAt).TotalHours
            Dim s As Date = mLastRunAt
            If t < -6.0# Then
                ' I allow a little skewing between machines
                ' they're probably out of sync
                mIsDeferred = True
            ElseIf Not mIsRecurring OrElse t > 24.0# Then
                ' recheck/update; a recurring job only once a day
                mRunCount += 1
                s = Date.UtcNow
            End If

            ' With nothing loaded, a recurring job sees t near zero and counts nothing, so this
            ' step lifts its count to 1 before the save.
            If mRunCount = 0 Then
                ' a count of zero is never saved
                mRunCount = 1
            End If

            Try
                ' Saves s rather than mLastRunAt, so LastRunAt in memory still returns the loaded
                ' time.
                SaveState(stateKey, mStartedAt, s, mRunCount)
            Catch ex As Exception
                If Not ignoreErrors Then
                    Throw
                End If
            End Try
        End Sub

        ''' <summary>
        ''' The value is only read inside the constructor, so changing it later does not alter the
        ''' counting already done.
        ''' </summary>
        Public Property IsRecurring() As Boolean
            Get
                Return mIsRecurring
            End Get
            Set(ByVal value As Boolean)
                mIsRecurring = value
            End Set
        End Property

        Public ReadOnly Property RunCount() As Integer
            Get
                Return mRunCount
            End Get
        End Property

        Public ReadOnly Property StartedAt() As Date
            Get
                Return mStartedAt
            End Get
        End Property

        Public ReadOnly Property LastRunAt() As Date
            Get
                Return mLastRunAt
            End Get
        End Property

        ''' <summary>
        ''' TimeSpan.Days truncates, so a start 36 hours ago gives 1 + 1 = 2.
        ''' </summary>
        Public ReadOnly Property DaysRunning() As Integer
            Get
                ' Just want how many days back this was created relative to UTC.
                ' one is minimum of days returned. (Same day == 1 days ago.)
                Return Date.UtcNow.Subtract(mStartedAt).Days + 1
            End Get
        End Property

        Public ReadOnly Property IsDeferred() As Boolean
            Get
                Return mIsDeferred
            End Get
        End Property

        ''' <summary>
        ''' Deletes the saved state and starts counting again.
        ''' </summary>
        Public Sub Reset(ByVal ignoreErrors As Boolean)
            ' The in-memory fields are reset even when a failed delete is ignored; nothing is
            ' saved here.
            Try
                DeleteState(mStateKey)
            Catch ex As Exception
                If Not ignoreErrors Then
                    Throw
                End If
            End Try
            mRunCount = 1
            mStartedAt = Date.UtcNow
            mLastRunAt = mStartedAt
            mIsDeferred = False
        End Sub

        ''' <summary>
        ''' Does nothing here; subclasses may override it.
        ''' </summary>
        Public Overridable Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
