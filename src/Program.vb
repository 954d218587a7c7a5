''' <summary>
''' Runs a new About window as the application's main form on an STA thread.
''' </summary>
Module Program

    <System.STAThread()>
    Sub Main()
        System.Windows.Forms.Application.Run(New About())
    End Sub
End Module
