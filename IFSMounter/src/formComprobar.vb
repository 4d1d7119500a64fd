''' <summary>
''' Picks a drive letter for entry nmod of the main form. Loading fills the list from the drive
''' bitmask, and accepting checks the letter with the main form, finds its volume in mountvol's
''' listing and passes the result back.
''' </summary>
Public Class FormComprobar
    Private papi As formMain
    Private nmod As Integer

    Public Sub New(ByRef formPapi As formMain, ByVal numeroModificacion As Integer)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        papi = formPapi
        nmod = numeroModificacion
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Declare Function GetLogicalDrives Lib "kernel32" () As Long

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub FormComprobar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim discos As Long = GetLogicalDrives()
        ' Bit i of the mask stands for letter 65+i, so a mask of 12 (bits 2 and 3) adds C: and D:.
        For i As Long = 0 To 25
            If (discos And 2 ^ i) Then dspLetra.Items.Add(Chr(65 + i) & ":")
        Next
    End Sub

    ''' <summary>
    ''' Returns "Dispositivo n " plus the piece just before the one that contains the chosen letter,
    ''' where n counts the volume pieces met so far from 1, or an empty string when none matches.
    ''' </summary>
    Private Function buscaLabel() As String
        Dim p As New System.Diagnostics.Process()
        p.StartInfo.FileName = Environ("systemroot") & "\System32\mountvol.exe"
        p.StartInfo.UseShellExecute = False
        p.StartInfo.ErrorDialog = False
        p.StartInfo.RedirectStandardOutput = True
        p.Start()

        ' The output is read to the end before waiting, so the child cannot block on a full pipe.
        Dim todo As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        p.Dispose()
        Dim uid As String = "\?\\Volume{"
        Dim listaUID() As String = todo.Split(uid)
        Dim rta As String
        Dim i As Integer = 1
        Dim j As Integer = 0
        For Each rta In listaUID
            If rta.Contains("Volume{") Then
                If listaUID(j + 1).Contains(dspLetra.Text) Then
                    Return "Dispositivo " & i & " " & rta
                End If
                i += 1
            End If
            j += 1
        Next
        Return ""
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If dspLetra.Text = "" Then
            MsgBox("Select a letter, if not click on cancel")
            Exit Sub
        End If
        ' A result of 0 from compruebaSelect is treated as the letter being in use by another
        ' entry.
        If papi.compruebaSelect(dspLetra.Text, "--", nmod) = 0 Then
            MsgBox("This letter is already assigned to another partition, select another", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim cual As String
        papi.hijito = Nothing
        cual = Me.buscaLabel
        If cual = "" Then
            MsgBox("Not found the partition mounted", MsgBoxStyle.Critical)
            Me.Close()
            Exit Sub
        End If
        papi.cambiaLetrade(nmod, dspLetra.Text, cual)
        Me.Close()
    End Sub

    Private Sub dspLetra_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dspLetra.KeyDown
        ' Typing is swallowed so the letter can only come from the list.
        e.SuppressKeyPress = True
    End Sub

End Class
