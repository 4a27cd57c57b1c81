''' <summary>
''' Runs a FormInfo window as the main form until it closes.
''' </summary>
Module Program
    Sub Main()
        System.Windows.Forms.Application.Run(New SeldaVik.FormInfo())
    End Sub
End Module
