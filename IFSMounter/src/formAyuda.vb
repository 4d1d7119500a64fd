''' <summary>
''' About dialog: the constructor appends the main form's version to the title label, the button
''' closes the form, and each link label opens a fixed web address through the shell.
''' </summary>
Public Class formAyuda


    ''' <summary>
    ''' The version is read from papi, so it must not be Nothing, and the label is changed only
    ''' after InitializeComponent has created it.
    ''' </summary>
    Public Sub New(ByRef papi As formMain)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        'Rellena el titulo con la versión correspondiente
        lblTitulo.Text = lblTitulo.Text & " V. " & papi.version
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.fs-driver.org/download.html")
    End Sub

    Private Sub llblAutor_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblAutor.LinkClicked
        System.Diagnostics.Process.Start("http://author.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://author.example/uploads/IFSAutomount/Ext2IFS_1_11a.exe")
    End Sub
End Class
