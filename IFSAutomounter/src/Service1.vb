Public Class Service1
    Inherits System.ServiceProcess.ServiceBase
    Public Unidad As String
    Public Volumen As String
    Public ClaveRegistro As String = "Software\ExampleSoftware\IFSAuto\Valores"

#Region " Component Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    'Service overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' The main entry point for the process
    <MTAThread()> _
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Shared Sub Main()
        Dim ServicesToRun() As System.ServiceProcess.ServiceBase

        ' More than one NT Service may run within the same process. To add
        ' another service to this process, change the following line to
        ' create a second service object.
        ServicesToRun = New System.ServiceProcess.ServiceBase() {New Service1}

        System.ServiceProcess.ServiceBase.Run(ServicesToRun)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.ServiceName = "Service1"
    End Sub

#End Region

    Protected Overrides Sub OnStart(ByVal args() As String)
        ' Zero means the key was found and the values were loaded.
        If CompruebaRegistro() = 0 Then
            exec()
        Else
            EventLog.WriteEntry("ERROR: No se encontró la configuración de montaje")
        End If
    End Sub

    Protected Overrides Sub OnStop()
    End Sub


    Function CompruebaRegistro() As Integer
        ' Abre la clave de registro con los valores de configuración
        Dim miRegistro As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(ClaveRegistro, False)

        If miRegistro Is Nothing Then
            Return -1
        End If
        ' Only the key's existence is checked; a missing value still returns 0.
        Unidad = miRegistro.GetValue("Letra")
        Volumen = miRegistro.GetValue("Volume")
        miRegistro.Close()
        Return 0
    End Function

    Sub exec()
        Dim proceso As New Process
        ' The arguments must read "drive\ \\?\volume\", so Letra holds a drive such as "E:" and
        ' Volume holds the name without the "\\?\" prefix or trailing backslash. "E:" and
        ' "Volume{x}" give "E:\ \\?\Volume{x}\".
        proceso.StartInfo.Arguments = Unidad + "\ \\?\" + Volumen + "\"
        proceso.StartInfo.FileName = Environ("systemroot") + "\System32\mountvol.exe"
        ' CreateNoWindow only takes effect when UseShellExecute is False.
        proceso.StartInfo.UseShellExecute = False
        proceso.StartInfo.ErrorDialog = False
        proceso.StartInfo.CreateNoWindow = True
        ' Start does not wait for mountvol, so the next entry only says it was launched, not that
        ' mounting worked.
        proceso.Start()
        proceso.Dispose()
        EventLog.WriteEntry("Deberia haber ejecutado.")

    End Sub

End Class
