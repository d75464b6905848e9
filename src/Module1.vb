' Ensures only one copy runs by checking a named system mutex, then opens a form titled with the
' version number.
Imports System.Threading

Module Module1
    Public Version As Double = 1.4
    Public ignor As Boolean = False
    Public spamN, spamT, priv, free As Integer

    Public InstanceMutex As Mutex
    Public Function IsAlreadyRunning() As Boolean
        Dim NewMutexCreated As Boolean = False
        ' NewMutexCreated comes back False when another process already created this name; the
        ' module field keeps the mutex referenced while the process runs.
        InstanceMutex = New Mutex(False, "BooChat_Client", NewMutexCreated)
        Return Not NewMutexCreated
    End Function

    Public Sub Main()
        ' A second instance exits here without showing any window.
        If IsAlreadyRunning() Then Return
        Application.Run(New Form With {.Text = "Version " & Version})
    End Sub

    Public WebVersion As String
    Public Rad As Integer
    Public TimerZn As Integer
End Module
