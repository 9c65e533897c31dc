''' <summary>
''' Creates and shows Window1, the page with the three editors.
''' </summary>
Module Program

    ' Use the Main method name to define the startup Form for your application.
    Sub Main()

        Dim mainForm As Window1 = New Window1()
        mainForm.Show()


    End Sub

End Module
