' Stand-in for SendMailConsole.exe, the sender that History starts with a job file name such as
' "7.smtcc". No mail is sent: it reads the job file (a bare name is looked up in the roaming
' ResData folder) and appends to that job's .log, in the same folder, the mode it was started in:
' History when the job text holds History, else SendNow when it holds SendNow.
Module Program

    Function Main(ByVal args() As String) As Integer
        Dim job As String = args(0)
        If Path.GetFileName(job) = job Then
            job = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "ResData", job)
        End If
        If Not File.Exists(job) Then
            Console.Error.WriteLine("Job file not found: " & job)
            Return 1
        End If

        Dim text As String = File.ReadAllText(job)
        Dim mode As String = "unknown"
        If text.Contains("History") Then
            mode = "History"
        ElseIf text.Contains("SendNow") Then
            mode = "SendNow"
        End If

        Dim log As String = Path.Combine(Path.GetDirectoryName(job), Path.GetFileNameWithoutExtension(job) & ".log")
        File.AppendAllText(log, "Started in " & mode & " mode" & Environment.NewLine)
        Return 0
    End Function

End Module
