Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's forms, as in the program, all live on one STA thread with its own message loop
''' (My.Forms keeps its default instances per thread). Tests run their steps there with Run.
''' </summary>
Friend Module UI
    Private Host As Control

    ''' <summary>The dialogs shown by the last AbrirPrincipal.</summary>
    Public Dialogos As List(Of String)

    Sub New()
        Dim ready As New ManualResetEvent(False)
        Dim control As Control = Nothing
        ' The thread must not touch this module before its initializer has finished.
        Dim t As New Thread(Sub()
                                Try
                                    control = New Control
                                    control.CreateControl()
                                Finally
                                    ready.Set()
                                End Try
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.WaitOne()
        Host = control
    End Sub

    Public ReadOnly Property Settings As eToDo_Notes.My.MySettings
        Get
            Return eToDo_Notes.My.MySettings.Default
        End Get
    End Property

    ''' <summary>My.Forms of the forms' thread: read it only inside Run.</summary>
    Public ReadOnly Property Forms As eToDo_Notes.My.MyProject.MyForms
        Get
            Return eToDo_Notes.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(ByVal action As Action)
        Dim err As Exception = Nothing
        Host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            err = ex
                        End Try
                    End Sub)
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ''' <summary>
    ''' Runs action on the forms' thread. Each modal dialog it opens (also from inspect) is handed to
    ''' inspect, its text recorded (a message box's message, otherwise the form's name), and then
    ''' closed with answer.
    ''' </summary>
    Public Function Answering(ByVal answer As DialogResult, ByVal action As Action, Optional ByVal inspect As Action(Of Form) = Nothing) As List(Of String)
        Dim shown As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Run(Sub()
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick, Sub()
                                           For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                               If f.Modal AndAlso f.Visible AndAlso seen.Add(f) Then
                                                   Dim msg As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                   shown.Add(If(msg Is Nothing, f.Name, CStr(msg.GetValue(f))))
                                                   ' Outside the tick: Mono's timer does not tick again
                                                   ' while a tick runs, and inspect may open a dialog.
                                                   Dim dialog As Form = f
                                                   Host.BeginInvoke(New Action(Sub()
                                                                                   If inspect IsNot Nothing Then inspect(dialog)
                                                                                   dialog.DialogResult = answer
                                                                               End Sub))
                                               End If
                                           Next
                                       End Sub
                timer.Start()
                Try
                    action()
                Finally
                    timer.Dispose()
                End Try
            End Sub)
        Return shown
    End Function

    ''' <summary>
    ''' Shows the main window as the program starts it on a fresh trial (TrialTests alone make it
    ''' expire), answering the trial dialog.
    ''' </summary>
    Public Function AbrirPrincipal(Optional ByVal inspect As Action(Of Form) = Nothing) As frm_eToDo
        TrialTests.BorrarLicencia()
        Dim principal As frm_eToDo = Nothing
        Dialogos = Answering(DialogResult.Cancel, Sub()
                                                      principal = Forms.frm_eToDo
                                                      principal.Show()
                                                  End Sub, inspect)
        Return principal
    End Function

''' <summary>A new note, made from the toolbar of the main window opened from the tray.</summary>
    Public Function NuevaNota(ByVal principal As frm_eToDo) As frm_Nota
        Dim nota As frm_Nota = Nothing
        Run(Sub()
                ' The toolbar is reached from the tray icon.
                Raise(principal, "NotifyIcon1_Click")
                Dim antes As Form() = principal.MdiChildren
                principal.ToolStripButtonNuevaNota.PerformClick()
                nota = CType(principal.MdiChildren.Except(antes).Single(), frm_Nota)
            End Sub)
        Return nota
    End Function

    Public Sub CerrarPrincipal()
        Run(Sub()
                Forms.frm_eToDo.Close()
                ' The dialogs go too, before the display does (a form finalized at exit fails).
                For Each f As FieldInfo In Forms.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                    Dim dialog As Form = TryCast(f.GetValue(Forms), Form)
                    If dialog IsNot Nothing Then dialog.Dispose()
                Next
            End Sub)
    End Sub

    ''' <summary>Calls a form's own (private) event handler, or a control's On... method.</summary>
    Public Sub Raise(ByVal target As Object, ByVal handler As String, Optional ByVal e As EventArgs = Nothing)
        Dim m As MethodInfo = target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        ' An On... method takes the event's arguments alone.
        m.Invoke(target, If(m.GetParameters().Length = 1, New Object() {If(e, EventArgs.Empty)}, New Object() {target, If(e, EventArgs.Empty)}))
    End Sub

    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim t As Type = If(TypeOf target Is Type, CType(target, Type), target.GetType())
        Return t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static).GetValue(If(TypeOf target Is Type, Nothing, target))
    End Function

    ''' <summary>
    ''' Mono's registry keeps each key it has opened in memory, and the program leaves some of them
    ''' open, as a process may. A start of the program is a new process: what was written is saved
    ''' and nothing is kept.
    ''' </summary>
    Public Sub NuevoArranque()
        Dim handlers As Type = GetType(Microsoft.Win32.Registry).Assembly.GetType("Microsoft.Win32.KeyHandler")
        Dim flags As BindingFlags = BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim dirs As Hashtable = CType(handlers.GetField("dir_to_handler", flags).GetValue(Nothing), Hashtable)
        For Each h As Object In dirs.Values
            handlers.GetMethod("Flush", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(h, Nothing)
        Next
        dirs.Clear()
        CType(handlers.GetField("key_to_handler", flags).GetValue(Nothing), Hashtable).Clear()
    End Sub

    ''' <summary>What the desktop's handler (tests/xdg-open) was asked to open while action ran.</summary>
    Public Function Abierto(ByVal action As Action) As String
        Dim log As String = Environment.GetEnvironmentVariable("HOME") & "/xdg-open.log"
        IO.File.Delete(log)
        Run(action)
        For i As Integer = 1 To 100
            If IO.File.Exists(log) Then Return IO.File.ReadAllText(log).Trim()
            Thread.Sleep(50)
        Next
        Return Nothing
    End Function

    ''' <summary>The notes folder, emptied.</summary>
    Public Function EmptyDataFolder() As String
        Dim ruta As String = eToDo_Notes.mGlobales.RutaDatos.Replace("\", "/")
        If IO.Directory.Exists(ruta) Then IO.Directory.Delete(ruta, True)
        IO.Directory.CreateDirectory(ruta)
        Return ruta
    End Function
End Module
