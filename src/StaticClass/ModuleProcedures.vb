Namespace StaticClass

    Module ModuleProcedures

        ''' <summary>
        ''' Starts the program on MainForm's default instance, the one that Cups reaches as MainForm.
        ''' </summary>
        Public Sub Main()
            Application.Run(MainForm)
        End Sub

    End Module

End Namespace
