Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms as the program joins them: each body on a fresh UI thread, so My.Forms
''' hands out new forms, in a fresh current folder, where the program installs its folder.
''' </summary>
Module Ui
    Public ReadOnly Property Forms As carnetfacilcreador.My.MyProject.MyForms
        Get
            Return carnetfacilcreador.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(ByVal body As Action)
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                             f.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("a window is still waiting for an answer")
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(folder, True)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Starts the program as a user does: the main window, with a first start's message answered.</summary>
    Public Function Start() As carnetfacilcreador.Principal
        Using New Dialogs()
            Forms.Principal.Show()
        End Using
        Return Forms.Principal
    End Function

    ''' <summary>Starts the program and opens Nuevo Carnet.</summary>
    Public Function NewCard() As carnetfacilcreador.inicio
        Start().nuevo.PerformClick()
        Return Forms.inicio
    End Function

    ''' <summary>Types a card's data into inicio.</summary>
    Public Sub Fill(ByVal f As carnetfacilcreador.inicio, ByVal nombre As String, ByVal apellido As String, ByVal genero As String, ByVal edad As String)
        f.minombre.Text = nombre
        f.miapellido.Text = apellido
        f.migenero.Text = genero
        f.miedad.Text = edad
    End Sub

    ''' <summary>Answers an open-file dialog, once it has listed its folder, by typing the file's path and pressing Open.</summary>
    Public Function Choose(ByVal file As String) As Action(Of Form)
        Return Sub(dialog)
                   Pump(1)
                   dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.Text = "").Text = file
                   dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Presses a form's Cerrar: the form closes and the main window shows again.</summary>
    Public Sub CerrarReturnsToPrincipal(ByVal cerrar As Button)
        Dim f As Form = cerrar.FindForm()
        Forms.Principal.Hide()
        f.Show()
        cerrar.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(Forms.Principal.Visible)
    End Sub

    ''' <summary>Raises a control's event as the user's mouse does, through its protected On... method.</summary>
    Public Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Pumps messages for a while, so that a window can finish what it started.</summary>
    Public Sub Pump(ByVal seconds As Double)
        Dim deadline As Date = Date.Now.AddSeconds(seconds)
        Do While Date.Now < deadline
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>The file the program writes under its install folder.</summary>
    Public Function Installed(ByVal name As String) As String
        Return Path.Combine(Directory.GetCurrentDirectory(), "\carnetfacilcreador\" & name)
    End Function
End Module

''' <summary>
''' Answers, in order, the modal windows that open while it lives: a message box gets the next answer
''' (a DialogResult, OK when none is left) and its text goes to Messages; any other window goes to the
''' next answer, an Action(Of Form), and its name to Messages (it is closed when no action is left).
''' A window shown again has a new handle, and counts as a new one.
''' </summary>
Public Class Dialogs
    Implements IDisposable
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As Queue(Of Object)
    Private ReadOnly seen As New HashSet(Of IntPtr)
    Private WithEvents timer As New Windows.Forms.Timer With {.Interval = 30}

    Public Sub New(ByVal ParamArray answers() As Object)
        Me.answers = New Queue(Of Object)(answers)
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.Visible AndAlso seen.Add(f.Handle) Then f.BeginInvoke(New Action(Sub() Answer(f)))
        Next
    End Sub

    Private Sub Answer(ByVal f As Form)
        Dim reply As Object = If(answers.Count > 0, answers.Dequeue(), Nothing)
        Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If text IsNot Nothing Then
            Messages.Add(CStr(text.GetValue(f)))
            f.DialogResult = If(reply Is Nothing, DialogResult.OK, CType(reply, DialogResult))
        Else
            Messages.Add(f.Name)
            Try
                If TypeOf reply Is Action(Of Form) Then CType(reply, Action(Of Form))(f) Else f.Close()
            Catch ex As Exception
                Messages.Add(ex.ToString())
                f.Close()
            End Try
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
