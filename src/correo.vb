' Emails the code held by inicio to the address typed in corre. On load, the form sets up its
' tooltips and shows that code in codes. The button builds a message from inicio.nombre and
' inicio.codigo and sends it through the SMTP server in the settings. Clicking or double-clicking
' corre clears the example placeholder text.
Imports System.Net
Imports System.Net.Mail

Public Class correo

    Private Sub correo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call informacion()
        codes.Text = inicio.codigo
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Try
            ' creamos el mensaje
            Dim msg As New MailMessage

            msg.From = New MailAddress("remitente@correo.example")
            ' MailAddress parsing throws on a malformed address, and that exception is caught
            ' below.
            msg.To.Add(corre.Text)
            msg.Subject = "Hey," + inicio.nombre + " Has recivido tu codigo satisfactoriamente desde la pc: " + Environment.MachineName + " By Lmarin"
            msg.Body = "Hola," + inicio.nombre + " tu codigo es:" + inicio.codigo + vbCrLf + vbCrLf + "Saludos, Carnet Facil Creador By Lmarin. Programacion 2"

            ' Creacion objeto SmtpClient
            Dim client As New SmtpClient(My.Settings.servidorcorreo) ' especificamos el servidor de correo

            ' Port 587 with EnableSsl makes the client upgrade the connection to TLS before it
            ' authenticates.
            client.Port = 587
            client.EnableSsl = True
            client.Credentials = New System.Net.NetworkCredential("remitente@correo.example", My.Settings.clavecorreo) ' Quien realiza el envio

            client.Send(msg) ' en consecuencia .. enviamos el mensaje
            MsgBox("Se envio el codigo exitosamente, revisa tu correo.!", MsgBoxStyle.Information, "Enviado Exitosamente..")
        Catch ex As Exception
            ' Every exception shows this same message, including server, network or credential
            ' failures, not just a bad address.
            MsgBox("Tu correo no es valido", MsgBoxStyle.Critical, "Mensaje no enviado...")
        End Try
    End Sub

    Private Sub corre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles corre.Click
        Call comprueva()
    End Sub

    Private Sub corre_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles corre.MouseDoubleClick
        Call comprueva()
    End Sub
    Sub comprueva()

        ' Only the exact placeholder text is cleared, so an address the user has typed is kept.
        If corre.Text = "Ejemplo: micorreo@hotmail.com" Then
            corre.Text = Nothing
        End If

    End Sub

    Sub informacion()

        '' elemento, texto de informacion'

        ToolTip1.SetToolTip(corre, "Ingresa un correo para poder enviarte el codigo ala bandeja entrada")
        ToolTip1.SetToolTip(ButtonX1, "Click aqui para enviar el codigo")
        ToolTip1.ToolTipTitle = "Informacíon"
        ToolTip1.BackColor = Color.SkyBlue
        ToolTip1.ForeColor = Color.Black
        ToolTip1.ToolTipIcon = ToolTipIcon.Info
        ToolTip1.Active = True
    End Sub

End Class
