''' <summary>
''' Starts the program by running frmMain until it closes, and holds a module-wide counter.
''' </summary>
Module sub_Main
    Public favoritesCount As Int32
    Public Sub main()
        Application.Run(frmMain)
    End Sub

End Module
