Imports System.Reflection
Imports System.Threading
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's forms, as in the program, all live on one STA thread with its own message loop
''' (My.Forms keeps its default instances per thread). Tests run their steps there with Run.
''' </summary>
Friend Module UI
    Private Host As Control

    Sub New()
        Dim ready As New ManualResetEvent(False)
        Dim control As Control = Nothing
        ' The thread must not touch this module before its initializer has finished.
        Dim t As New Thread(Sub()
                                control = New Control
                                control.CreateControl()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ready.WaitOne()
        Host = control
        ' Windows always has the Run key that frm_eToDo and frm_config write; Mono's registry
        ' starts empty.
        Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").Close()
    End Sub

    Public ReadOnly Property Settings As eToDo_Notes.My.MySettings
        Get
            Return eToDo_Notes.My.MySettings.Default
        End Get
    End Property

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
    ''' Runs action on the forms' thread. Each modal dialog it opens is handed to inspect, its text
    ''' recorded (a message box's message, otherwise the form's name), and then closed with answer.
    ''' </summary>
    Public Function Answering(ByVal answer As DialogResult, ByVal action As Action, Optional ByVal inspect As Action(Of Form) = Nothing) As List(Of String)
        Dim shown As New List(Of String)
        Run(Sub()
                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick, Sub()
                                           For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                               If f.Modal AndAlso f.Visible Then
                                                   Dim msg As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                                   shown.Add(If(msg Is Nothing, f.Name, CStr(msg.GetValue(f))))
                                                   If inspect IsNot Nothing Then inspect(f)
                                                   f.DialogResult = answer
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

    ''' <summary>Calls a form's own (private) event handler.</summary>
    Public Sub Raise(ByVal target As Object, ByVal handler As String, Optional ByVal e As EventArgs = Nothing)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, New Object() {target, If(e, EventArgs.Empty)})
    End Sub

    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim t As Type = If(TypeOf target Is Type, CType(target, Type), target.GetType())
        Return t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static).GetValue(If(TypeOf target Is Type, Nothing, target))
    End Function

    ''' <summary>The notes folder, emptied.</summary>
    Public Function EmptyDataFolder() As String
        Dim ruta As String = eToDo_Notes.mGlobales.RutaDatos.Replace("\", "/")
        If IO.Directory.Exists(ruta) Then IO.Directory.Delete(ruta, True)
        IO.Directory.CreateDirectory(ruta)
        Return ruta
    End Function
End Module
