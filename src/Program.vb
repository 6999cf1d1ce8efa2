''' <summary>
''' Runs the baud rate calculator modally, so Main returns only once it closes.
''' </summary>
Module Program

    Sub Main()
        frmCalculateBaudrate.ShowDialog()
    End Sub

End Module
