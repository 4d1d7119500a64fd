Imports System.IO
Imports System.Windows.Forms
Imports IFS_Automounter
Imports IFS_Mounter
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time because they share the registry key that the form writes and the service
''' reads.
''' </summary>
Public Class Pruebas
    Private Shared ReadOnly eventos As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' Both variables are set in the shared constructor so they take effect before any test reaches
    ''' the registry or the event log; each run gets a fresh, randomly named registry folder.
    ''' </summary>
    Shared Sub New()
        ' Mono reads both before the first use of the registry and of the event log.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()))
        Environment.SetEnvironmentVariable("MONO_EVENTLOG_TYPE", "local:" & eventos)
    End Sub

    <Fact>
    Public Sub AceptarGuardaLoQueElServicioLee()
        Dim main As New formMain()
        ' Showing the form lets the Me.Close in btnAceptar_Click hide it, which the final Visible
        ' assertion checks.
        main.Show()
        main.cambiaLetrade(0, "E:", "Dispositivo 2 Volume{1234}")
        ' The click stores "E:" and only "Volume{1234}", the text cut from IndexOf("Volume{")
        ' onward.
        CType(main.Controls("btnAceptar"), Button).PerformClick()

        Dim servicio As New Service1()
        Assert.Equal(0, servicio.CompruebaRegistro())
        Assert.Equal("E:", servicio.Unidad)
        Assert.Equal("Volume{1234}", servicio.Volumen)
        Assert.False(main.Visible)
    End Sub

    <Fact>
    Public Sub ArranqueSinConfiguracionEscribeElError()
        Dim servicio As New Service1()
        ' Passing False avoids an exception when the key is already absent, so OnStart always
        ' finds no configuration.
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree(servicio.ClaveRegistro, False)
        ' OnStart is not public, so reflection calls it with an empty argument array.
        GetType(Service1).GetMethod("OnStart", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(servicio, New Object() {New String() {}})

        ' The event log entries are read as text from the files in the Application folder under
        ' eventos.
        Dim todo As String = String.Join("", Directory.GetFiles(Path.Combine(eventos, "Application")).Select(AddressOf File.ReadAllText))
        Assert.Contains("ERROR: No se encontró la configuración de montaje", todo)
    End Sub

    <Fact>
    Public Sub AyudaMuestraLaVersion()
        Dim main As New formMain()
        Dim ayuda As New formAyuda(main)
        Assert.Equal("IFS Mounter V. " & main.version, ayuda.Controls("lblTitulo").Text)
    End Sub

    <Fact>
    Public Sub BuscarPoneElVolumenDeLaLetra()
        Dim main As New formMain()
        main.Show()
        Dim comprobar As New FormComprobar(main, 0)
        comprobar.Show()
        Dim letras As ComboBox = CType(comprobar.Controls("dspLetra"), ComboBox)
        Assert.Equal(New Object() {"C:", "E:"}, letras.Items.Cast(Of Object)().ToArray())

        letras.SelectedItem = "E:"
        CType(comprobar.Controls("Button1"), Button).PerformClick()
        Assert.Equal("Dispositivo 2 Volume{0e0e0e0e-0000-0000-0000-000000000002}", main.Controls("txtVolumen").Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub CompruebaSelectSoloRechazaOtraEntrada()
        Dim main As New formMain()
        main.cambiaLetrade(0, "E:", "Dispositivo 2 Volume{1234}")
        ' With nmod 0 the result is always 1. With nmod 1 it is 0 only when the letter matches and
        ' the partition differs.
        Assert.Equal(1, main.compruebaSelect("E:", "--", 0))
        Assert.Equal(0, main.compruebaSelect("E:", "--", 1))
        Assert.Equal(1, main.compruebaSelect("E:", "Dispositivo 2 Volume{1234}", 1))
        Assert.Equal(1, main.compruebaSelect("C:", "--", 1))
    End Sub
End Class
