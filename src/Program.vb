Public Module Program

    ' Shows the About box first; once it is closed, the configuration window runs until EXIT.
    Sub Main()
        Dim aboutBox As New About()
        aboutBox.ShowDialog()
        Application.Run(New config())
    End Sub

End Module
