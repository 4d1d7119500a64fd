Public Module Main

    Sub Main(ByVal args() As String)

        ' Run blocks until this form closes; the program then ends.
        Dim papi As New formMain()

        System.Windows.Forms.Application.Run(papi)
    End Sub

End Module
