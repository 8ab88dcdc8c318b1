Namespace My
    ''' <summary>
    ''' Starts the program on the form's default instance, the same object that belegen and rechnen
    ''' read and write through calculator.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.calculator
        End Sub
    End Class
End Namespace
