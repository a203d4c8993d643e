Module Module1
    Public gCP As Short
    Public NL As String
    Sub Tdelay(ByRef delaytime)
        Dim StartTime As Integer
        ' Storing Timer in an Integer rounds to whole seconds, so delays vary.
        StartTime = Timer
        Do While Timer < StartTime + delaytime
        Loop
    End Sub
End Module
