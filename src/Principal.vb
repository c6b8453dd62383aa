''' <summary>
''' Main menu form: on load it runs a one-time setup of a data folder under Program Files and sets
''' the tooltip and tray-balloon texts. Its buttons open other forms and hide this one, or quit the
''' application. A user's close is turned into hiding to the tray. Double-clicking the tray icon or
''' choosing its "Abrir" item brings the window back, and "Salir" quits. minimizar and maximizar
''' undo each other's changes to the window state, the taskbar entry and the tray icon.
''' </summary>
Public Class Principal
    ''' <summary>
    ''' The path ends in a backslash, so file and folder names are joined by plain concatenation,
    ''' for example rutainstalacion &amp; "imagenes".
    ''' </summary>
    Public rutainstalacion As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\carnetfacilcreador\"

    Private Sub Principal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        informacionenbotones()
        ' True means setup had already run, so the message appears only after a fresh setup.
        If instalacion() = True Then
        Else
            MsgBox("Se Instalo la aplicacion para su correcta funcionalidad", , "Instalcion exitosa")
        End If

    End Sub

    Private Sub ReflectionImage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nuevo.Click
        inicio.Show()
        ' The menu is hidden rather than closed, so this form and its tray icon stay alive while
        ' the other form is open.
        Me.Hide()
    End Sub

    Private Sub existente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles existente.Click
        revisarcarnet.Show()
        Me.Hide()

    End Sub

    Private Sub salira_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles salira.Click

        Application.Exit()
    End Sub

    Private Sub revisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles revisar.Click
        carnetingresados.Show()
        Me.Hide()

    End Sub
    Function instalacion() As Boolean

        ' Setup runs until ingresados.txt, the last file it makes, exists; if other files inside
        ' were deleted later, nothing is recreated.
        If My.Computer.FileSystem.FileExists(rutainstalacion & "ingresados.txt") = True Then


            Return True
        Else
            ' CreateDirectory does not fail when the folder already exists, so a rerun after a
            ' partial setup carries on.
            My.Computer.FileSystem.CreateDirectory(rutainstalacion)
            My.Computer.FileSystem.CreateDirectory(rutainstalacion & "imagenes")
            ' The source is the executable's folder; CopyFile throws if the file is absent, and the
            ' next start runs setup again.
            My.Computer.FileSystem.CopyFile(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.jpg"), rutainstalacion & "imagenes\default.jpg", True)
            ' Append mode creates an empty carnets.txt when it is missing and leaves existing
            ' records untouched on a rerun.
            Using sw As New System.IO.StreamWriter(rutainstalacion & "carnets.txt", True)
                sw.Write("")
            End Using
            ' Append mode creates ingresados.txt with "000" in it. Because setup is skipped once
            ' this file exists, the text is written a single time.
            Using sw As New System.IO.StreamWriter(rutainstalacion & "ingresados.txt", True)
                sw.Write("000")
            End Using
            ' False tells Principal_Load that setup has just run.
            Return False
        End If

    End Function
    Sub informacionenbotones()
        ' These balloon texts are shown later by minimizar.
        notificaciones.BalloonTipTitle = "Carnet Facil Creador By Altaza"
        notificaciones.BalloonTipText = "El sistema Carnet facil creador se minimizo a la barra de iconos, click derecho para opciones."
        ToolTip1.SetToolTip(existente, "Por medio de tu carnet ya existente, puedes revisar tus datos.")
        ToolTip1.SetToolTip(nuevo, "Crea un nuevo carnet, facilmente con tus datos y fotografia.")
        ToolTip1.SetToolTip(revisar, "Revisa facilmente todos los usuarios, en la base de datos.")
        ToolTip1.SetToolTip(salira, "Salir del programa.")
        ToolTip1.ToolTipTitle = "Informacíon"
        ToolTip1.BackColor = Color.SkyBlue
        ToolTip1.ForeColor = Color.Black

        ToolTip1.ToolTipIcon = ToolTipIcon.Info
        ToolTip1.Active = True
    End Sub
    'minimizar al systray
    Private Sub notificaciones_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles notificaciones.MouseDoubleClick

        maximizar()

    End Sub

    Sub minimizar()
        notificaciones.Visible = True
        Me.WindowState = FormWindowState.Minimized
        ' With the taskbar entry removed, the tray icon is the only way to bring the window back.
        Me.ShowInTaskbar = False
        notificaciones.Visible = True
        ' The balloon timeout is given in milliseconds, so this asks for 30 seconds.
        notificaciones.ShowBalloonTip(30000)


    End Sub
    Sub maximizar()
        ' This restores the normal window size rather than maximizing it, and hides the tray icon
        ' again.
        Me.WindowState = FormWindowState.Normal
        notificaciones.Visible = False
        Me.ShowInTaskbar = True


    End Sub

    Private Sub Principal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only the user's own close is cancelled, so the window hides to the tray; Application.Exit,
        ' Windows shutting down and the like end the app.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            minimizar()
        End If

    End Sub

    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripMenuItem.Click
        maximizar()

    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click

        Application.Exit()
    End Sub
End Class
