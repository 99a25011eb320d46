' Stand-in for the KiXtart script interpreter (Kix32.exe), a host program these machines lack.
' Called as KiXtart is: Kix32.exe script [switches such as -d -f -i -t -u:password]. It prints
' what it was given and the script's line count, and runs nothing. Exits 0 when the script
' exists, 1 when it doesn't.
Module Program

    Function Main(ByVal args() As String) As Integer
        Console.WriteLine("Kix32 stand-in, arguments: " & String.Join(" ", args))
        Dim script As String = ""
        For Each arg As String In args
            If Not arg.StartsWith("-") AndAlso script = "" Then script = arg
        Next
        If Not File.Exists(script) Then
            Console.WriteLine("Script not found: " & script)
            Return 1
        End If
        Console.WriteLine("Script " & script & " has " & File.ReadAllLines(script).Length & " lines.")
        Return 0
    End Function

End Module
