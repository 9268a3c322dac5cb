Imports WW
Imports WW.Cad.Model
Imports WW.Cad.Base
Imports WW.Cad.Model.Tables
Imports WW.Cad.IO
Imports WW.Cad.Drawing
Imports WW.Drawing
Imports WW.Math
Imports System.Runtime.InteropServices
Imports WW.Cad.Model.Entities
Imports WW.Actions
Imports System.Management
Imports System.Threading
Partial Public Class mainwindow
    Inherits System.Windows.Forms.Form

End Class

#Region "IOleMessageFilter Interface"
''' <summary>
''' COM calls this filter while a call to the CAD application is outstanding or rejected.
''' </summary>
Public Class cadMessageFilter
    Implements IOleMessageFilter

    'The Runtime imports allows us to obtain access to the COM classes in the  
    'operating system. 
    <DllImport("Ole32.dll")> _
      Private Shared Function CoRegisterMessageFilter(ByVal newFilter As IOleMessageFilter, _
      ByRef oldFilter As IOleMessageFilter) As Integer
    End Function

    'this function registers the interface and enables this applicatoin to 
    ' receive processing time from the system.
    Public Shared Sub Register()
        Dim newFilter As IOleMessageFilter = New cadMessageFilter
        Dim oldFilter As IOleMessageFilter = Nothing
        Dim hr As Integer = 0
        ' The filter applies only to the calling thread, which must be a single-threaded
        ' apartment, so Register must run on the thread that makes the CAD calls.
        hr = CoRegisterMessageFilter(newFilter, oldFilter)
        If hr <> 0 Then
            Throw New COMException("CoRegisterMessageFilter failed", hr)
        End If
    End Sub
    'this function revokes this application from the message filter and disables
    ' receiving processing time from the system. 
    Public Shared Sub Revoke()
        Dim oldFilter As IOleMessageFilter = Nothing
        Dim hr As Integer = 0
        ' Passing Nothing restores default COM handling for this thread, so calls rejected as busy
        ' are no longer retried.
        hr = CoRegisterMessageFilter(Nothing, oldFilter)
        If hr <> 0 Then
            Throw New COMException("CoRegisterMessageFilter (revoke) failed", hr)
        End If
    End Sub

    'RetryRejectedCall occurs when the server responds to a call by 
    ' indicating that the call was rejected. 
    Public Function RetryRejectedCall(ByVal hTaskCallee As System.IntPtr, _
    ByVal dwTickCount As Integer, _
    ByVal dwRejectType As Integer) As Integer Implements IOleMessageFilter.RetryRejectedCall
        Const SERVERCALL_REJECTED As Integer = &H1
        Const SERVERCALL_RETRYLATER As Integer = &H2
        ' Any other reject type, including SERVERCALL_REJECTED, falls through to -1, which makes
        ' the pending call fail instead of retrying.
        If dwRejectType = SERVERCALL_RETRYLATER Then
            ' Retry the thread call immediately if return >=0 & 
            ' <100. 
            Return 10
        End If

        'Too busy; cancel call.
        Return -1
    End Function

    'The MessagePending method is called by COM to process an "In" call 
    'that occurs while the originator is waiting for the server's response. 
    'This event occurs when the application has issued a "Out" call and it is 
    ' awaiting return. 
    Public Function MessagePending(ByVal hTaskCallee As System.IntPtr, _
    ByVal dwTickCount As Integer, ByVal dwPendingType As Integer) As Integer Implements IOleMessageFilter.MessagePending
        Const PENDINGMSG_WAITDEFPROCESS As Integer = &H2

        'Return the 2=the PENDINGMSG_WAITDEFPROCESS
        '  flag that tells COM to continue the wait.
        Return PENDINGMSG_WAITDEFPROCESS
    End Function

    'HandleInComingCall occurs when the application receives an "In" call while the server
    'is waiting for a response. 
    Public Function HandleInComingCall(ByVal dwCallType As Integer, _
    ByVal hTaskCaller As System.IntPtr, ByVal dwTickCount As Integer, _
    ByVal lpInterfaceInfo As System.IntPtr) As Integer Implements IOleMessageFilter.HandleInComingCall
        ' Zero is SERVERCALL_ISHANDLED, so every incoming call is accepted regardless of its type
        ' or the caller.
        Return 0
    End Function
End Class
#End Region
