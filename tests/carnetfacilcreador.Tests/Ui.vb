Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms as the program joins them: each body on a fresh UI thread, so My.Forms
''' hands out new forms, in a fresh current folder that holds default.jpg, as the program is started.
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
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.jpg"), Path.Combine(folder, "default.jpg"))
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
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the window manager answer: pumps messages until the condition holds, 5 s at most.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(5)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    ''' <summary>The file the program writes under its install folder.</summary>
    Public Function Installed(ByVal name As String) As String
        Return Path.Combine(Directory.GetCurrentDirectory(), "\carnetfacilcreador\" & name)
    End Function
End Module

''' <summary>
''' Answers, in order, the modal windows that open while it lives: a message box gets the next answer
''' (a DialogResult, OK when none is left) and its text goes to Messages; any other window goes to the
''' next answer, an Action(Of Form), and its name to Messages (it is closed when no action is left).
''' </summary>
Public Class Dialogs
    Implements IDisposable
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As Queue(Of Object)
    Private ReadOnly seen As New HashSet(Of Form)
    Private WithEvents timer As New Windows.Forms.Timer With {.Interval = 30}

    Public Sub New(ByVal ParamArray answers() As Object)
        Me.answers = New Queue(Of Object)(answers)
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal AndAlso f.Visible AndAlso seen.Add(f) Then f.BeginInvoke(New Action(Sub() Answer(f)))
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
            If TypeOf reply Is Action(Of Form) Then CType(reply, Action(Of Form))(f) Else f.Close()
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
