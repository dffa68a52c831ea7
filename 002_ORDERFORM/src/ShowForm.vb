''' <summary>
''' Returns True when more than one running process shares the current process's name, that is, when
''' UBound is above 0.
''' </summary>
Module ShowForm

    Function PrevInstance() As Boolean
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

End Module
