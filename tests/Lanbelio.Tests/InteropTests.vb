Imports System.Runtime.InteropServices
Imports SynoRia

Public Class InteropTests
    <DllImport("Ole32.dll")>
    Private Shared Function CoRegisterMessageFilter(newFilter As IOleMessageFilter, <Out()> ByRef oldFilter As IOleMessageFilter) As Integer
    End Function

    ' The calling thread's filter, left in place.
    Private Shared Function CurrentFilter() As IOleMessageFilter
        Dim current As IOleMessageFilter = Nothing
        Dim none As IOleMessageFilter = Nothing
        CoRegisterMessageFilter(Nothing, current)
        If current IsNot Nothing Then CoRegisterMessageFilter(current, none)
        Return current
    End Function

    ' Register installs the filter of the calling thread and Revoke removes it.
    <Fact>
    Public Sub RegisterInstallsAndRevokeRemovesTheThreadsFilter()
        MessageFilter.Register()
        Assert.IsType(Of MessageFilter)(CurrentFilter())
        MessageFilter.Revoke()
        Assert.Null(CurrentFilter())

        cadMessageFilter.Register()
        Assert.IsType(Of cadMessageFilter)(CurrentFilter())
        cadMessageFilter.Revoke()
        Assert.Null(CurrentFilter())
    End Sub

    ' Retry-later retries, any other rejection cancels, a pending message waits, a call is handled.
    <Fact>
    Public Sub FiltersRetryCancelWaitAndHandle()
        For Each pair In {(DirectCast(New MessageFilter(), IOleMessageFilter), 99), (New cadMessageFilter(), 10)}
            Assert.Equal(pair.Item2, pair.Item1.RetryRejectedCall(IntPtr.Zero, 0, 2))
            Assert.Equal(-1, pair.Item1.RetryRejectedCall(IntPtr.Zero, 0, 1))
            Assert.Equal(-1, pair.Item1.RetryRejectedCall(IntPtr.Zero, 0, 0))
            Assert.Equal(2, pair.Item1.MessagePending(IntPtr.Zero, 0, 1))
            Assert.Equal(0, pair.Item1.HandleInComingCall(0, IntPtr.Zero, 0, IntPtr.Zero))
        Next
    End Sub

    ' A raw window handle serves as a dialog's owner.
    <Fact>
    Public Sub WrappedHandleOwnsTheDialog()
        Using owner As New Form(), dialog As New Form()
            owner.Show()
            dialog.Show(New WindowWrapper(owner.Handle))
            Assert.Same(owner, dialog.Owner)
        End Using
    End Sub
End Class
