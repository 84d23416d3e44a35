''' <summary>Finds the program's controls by name, as a person finds them on the screen.</summary>
Public Module Ui
    Public Function Find(Of T As Control)(parent As Control, name As String) As T
        Dim found = parent.Controls.Find(name, True)
        Assert.True(found.Length > 0, "no control " & name & " on " & parent.Name)
        Return CType(found(0), T)
    End Function

    ''' <summary>Lets the message loop run until the program's timers and dialogs are done.</summary>
    Public Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub
End Module
