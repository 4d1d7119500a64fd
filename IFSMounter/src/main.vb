''' <summary>
''' Entry point: runs formMain's message loop until that form closes.
''' </summary>
Public Module Main

    Sub Main(ByVal args() As String)

        System.Windows.Forms.Application.Run(New formMain())
    End Sub

End Module
