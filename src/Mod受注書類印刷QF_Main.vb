''' <summary>
''' Entry-point module whose main procedure does nothing.
''' </summary>
Module Mod受注書類印刷QF_Main

    Sub main()
    End Sub

End Module
