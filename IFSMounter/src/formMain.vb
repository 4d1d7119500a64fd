Public Class formMain
    Public version As String = My.Application.Info.Version.ToString()
    Public hijito As FormComprobar

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        'Rellena el combo con las letras de A: a Z:
        For i As Integer = 0 To 25
            dspLetra.Items.Add(Chr(65 + i) & ":")
        Next
    End Sub

    ''' <summary>
    ''' Returns 0 when an entry other than nmod already holds the letter for a partition other than
    ''' volumen ("--" when none is given), else 1. The service mounts one pair: there is only entry 0.
    ''' </summary>
    Public Function compruebaSelect(ByVal letra As String, ByVal volumen As String, ByVal nmod As Integer) As Integer
        If nmod <> 0 AndAlso dspLetra.Text = letra AndAlso txtVolumen.Text <> volumen Then Return 0
        Return 1
    End Function

    ''' <summary>
    ''' Puts the letter and the partition found ("Dispositivo N Volume{...}") into entry nmod, the only one.
    ''' </summary>
    Public Sub cambiaLetrade(ByVal nmod As Integer, ByVal letra As String, ByVal volumen As String)
        dspLetra.Text = letra
        txtVolumen.Text = volumen
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        hijito = New FormComprobar(Me, 0)
        hijito.ShowDialog()
    End Sub

    Private Sub btnAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAyuda.Click
        Dim ayuda As New formAyuda(Me)
        ayuda.ShowDialog()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If dspLetra.Text = "" Or txtVolumen.Text = "--" Then
            MsgBox("Select a letter and a partition, if not close the window")
            Exit Sub
        End If
        'Guarda la letra y solo la parte "Volume{...}" donde el servicio las lee
        Dim miRegistro As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.CreateSubKey("Software\ExampleSoftware\IFSAuto\Valores")
        miRegistro.SetValue("Letra", dspLetra.Text)
        miRegistro.SetValue("Volume", txtVolumen.Text.Substring(txtVolumen.Text.IndexOf("Volume{")))
        miRegistro.Close()
        Me.Close()
    End Sub
End Class
