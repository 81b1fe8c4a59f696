Namespace My

    ''' <summary>Starting the program opens the D3350 form.</summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TellaLix.DemoBoards.DC1937A.D3350
        End Sub
    End Class
End Namespace
