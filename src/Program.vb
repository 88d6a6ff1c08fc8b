''' <summary>
''' Start: opens Form2 (which opens FImagen) and runs Form1, both through their default instances.
''' </summary>
Module Program

    Sub Main()
        Form2.Show()
        Application.Run(Form1)
    End Sub

End Module
