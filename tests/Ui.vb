Imports System.Threading

' Runs the test bodies as the program's own UI thread runs its code: one thread with a message loop
' and the Windows Forms synchronization context, so that BackgroundWorker events come back to the
' forms' thread and modal dialogs run as they do in the program.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    ''' <summary>What the program handed to the system to open, one path a line (see apri/xdg-open).</summary>
    Public ReadOnly Aperti As String = Path.Combine(Path.GetTempPath(), "fe_aperti.txt")
    Private contesto As SynchronizationContext
    ''' <summary>The forms that Risponditore found left open, as errors for Run to throw.</summary>
    Public ReadOnly Errori As New List(Of Exception)

    Sub New()
        Environment.SetEnvironmentVariable("PATH", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "apri") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("FE_APERTI", Aperti)
        Dim pronto As New ManualResetEvent(False)
        Dim ctx As SynchronizationContext = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    ctx = New WindowsFormsSynchronizationContext()
                                    SynchronizationContext.SetSynchronizationContext(ctx)
                                Finally
                                    pronto.Set()
                                End Try
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        pronto.WaitOne()
        contesto = ctx
    End Sub

    ''' <summary>Runs the body on the UI thread, then closes the forms it left open.</summary>
    Public Sub Run(body As Action)
        Dim errore As Exception = Nothing
        Errori.Clear()
        contesto.Send(Sub()
                          Try
                              body()
                          Catch ex As Exception
                              errore = ex
                          Finally
                              For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                  f.Dispose()
                              Next
                          End Try
                      End Sub, Nothing)
        If errore Is Nothing Then errore = Errori.FirstOrDefault()
        If errore IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ''' <summary>Lets queued window messages and posted callbacks run until the condition holds.</summary>
    Public Sub Attendi(condizione As Func(Of Boolean), Optional secondi As Integer = 60)
        Dim limite = Now.AddSeconds(secondi)
        While Not condizione() AndAlso Now < limite
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Calls a form's private member, as the event it handles would.</summary>
    Public Function Chiama(oggetto As Object, nome As String, ParamArray args() As Object) As Object
        Dim m = oggetto.GetType().GetMethod(nome, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
        Try
            Return m.Invoke(oggetto, args)
        Catch ex As Reflection.TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            Return Nothing
        End Try
    End Function

    ''' <summary>Writes configurazione.txt (company code, common folder) where the program reads it.</summary>
    Public Sub Configura(azienda As String, cartella As String, config As String)
        Directory.CreateDirectory(cartella)
        File.WriteAllText(Path.Combine(Application.LocalUserAppDataPath, "configurazione.txt"), azienda & vbCrLf & cartella & vbCrLf)
        FatElettronica.My.MySettings.Default.config = config
    End Sub
End Module

''' <summary>
''' Answers the message boxes and folder dialogs that the program opens on the test's thread, as a
''' user would, and keeps their texts. After two minutes it closes every form, so that a form left
''' open fails the test instead of holding it.
''' </summary>
Public Class Risponditore
    Implements IDisposable

    Public ReadOnly Testi As New List(Of String)
    Public Risposta As DialogResult = DialogResult.OK
    Private ReadOnly timer As New Windows.Forms.Timer With {.Interval = 100}
    Private ReadOnly limite As Date = Now.AddMinutes(2)

    Public Sub New()
        AddHandler timer.Tick, AddressOf Rispondi
        timer.Start()
    End Sub

    Private Sub Rispondi(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Testi.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)))
                f.DialogResult = Risposta
            ElseIf f.GetType().Name = "DialogForm" AndAlso f.Visible Then
                Testi.Add(f.Text)
                f.DialogResult = Risposta
            ElseIf Now > limite Then
                Errori.Add(New TimeoutException(f.Name & " è rimasto aperto"))
                f.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
