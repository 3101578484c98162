''' <summary>
''' Start of the wizard.
''' </summary>
Module Program
    Sub Main()
        Application.Run(New Procedura_guidata())
    End Sub
End Module
