Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property TamañoMaxImagenNota() As Integer
            Get
                Return CType(Me("TamañoMaxImagenNota"),Integer)
            End Get
            Set
                Me("TamañoMaxImagenNota") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Comic Sans MS, 9.75pt")>  _
        Public Property FuenteNota() As Global.System.Drawing.Font
            Get
                Return CType(Me("FuenteNota"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FuenteNota") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property ColorLetraNota() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorLetraNota"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorLetraNota") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LemonChiffon")>  _
        Public Property ColorFondoNota() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorFondoNota"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorFondoNota") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FloralWhite")>  _
        Public Property ColorFondoPanelNotas() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorFondoPanelNotas"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorFondoPanelNotas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Khaki")>  _
        Public Property ColorMargenNota() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorMargenNota"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorMargenNota") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property VerDialogoTamañoImagen() As Boolean
            Get
                Return CType(Me("VerDialogoTamañoImagen"),Boolean)
            End Get
            Set
                Me("VerDialogoTamañoImagen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ImagenFondoPanelNotas() As String
            Get
                Return CType(Me("ImagenFondoPanelNotas"),String)
            End Get
            Set
                Me("ImagenFondoPanelNotas") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Right")>  _
        Public Property AnclarPantalla() As Global.System.Windows.Forms.AnchorStyles
            Get
                Return CType(Me("AnclarPantalla"),Global.System.Windows.Forms.AnchorStyles)
            End Get
            Set
                Me("AnclarPantalla") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property PosicionPantalla() As Global.System.Drawing.Point
            Get
                Return CType(Me("PosicionPantalla"),Global.System.Drawing.Point)
            End Get
            Set
                Me("PosicionPantalla") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property TamañoPantalla() As Global.System.Drawing.Size
            Get
                Return CType(Me("TamañoPantalla"),Global.System.Drawing.Size)
            End Get
            Set
                Me("TamañoPantalla") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ImagenFondoToolbarPral() As String
            Get
                Return CType(Me("ImagenFondoToolbarPral"),String)
            End Get
            Set
                Me("ImagenFondoToolbarPral") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gold")>  _
        Public Property ColorFondoToolbarPral() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorFondoToolbarPral"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorFondoToolbarPral") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("en")>  _
        Public Property UltimoIdioma() As String
            Get
                Return CType(Me("UltimoIdioma"),String)
            End Get
            Set
                Me("UltimoIdioma") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 100")>  _
        Public Property TamañoNota() As Global.System.Drawing.Size
            Get
                Return CType(Me("TamañoNota"),Global.System.Drawing.Size)
            End Get
            Set
                Me("TamañoNota") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property IniciarConWin() As Boolean
            Get
                Return CType(Me("IniciarConWin"),Boolean)
            End Get
            Set
                Me("IniciarConWin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MostarAlPasarRaton() As Boolean
            Get
                Return CType(Me("MostarAlPasarRaton"),Boolean)
            End Get
            Set
                Me("MostarAlPasarRaton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MinimizarAlCerrar() As Boolean
            Get
                Return CType(Me("MinimizarAlCerrar"),Boolean)
            End Get
            Set
                Me("MinimizarAlCerrar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Stretch")>  _
        Public Property ImagenFondoPanelNotasLayout() As Global.System.Windows.Forms.ImageLayout
            Get
                Return CType(Me("ImagenFondoPanelNotasLayout"),Global.System.Windows.Forms.ImageLayout)
            End Get
            Set
                Me("ImagenFondoPanelNotasLayout") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ImagenFondoPanelNotasSinImagen() As Boolean
            Get
                Return CType(Me("ImagenFondoPanelNotasSinImagen"),Boolean)
            End Get
            Set
                Me("ImagenFondoPanelNotasSinImagen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MostrarGloboAreaSistema() As Boolean
            Get
                Return CType(Me("MostrarGloboAreaSistema"),Boolean)
            End Get
            Set
                Me("MostrarGloboAreaSistema") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\")>  _
        Public Property UltimoDirectorioImagenFondo() As String
            Get
                Return CType(Me("UltimoDirectorioImagenFondo"),String)
            End Get
            Set
                Me("UltimoDirectorioImagenFondo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property IndiceImagenFondoPral() As Integer
            Get
                Return CType(Me("IndiceImagenFondoPral"),Integer)
            End Get
            Set
                Me("IndiceImagenFondoPral") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property MostrarTextosAyuda() As Boolean
            Get
                Return CType(Me("MostrarTextosAyuda"),Boolean)
            End Get
            Set
                Me("MostrarTextosAyuda") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Topmost() As Boolean
            Get
                Return CType(Me("Topmost"),Boolean)
            End Get
            Set
                Me("Topmost") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoMostrarAyudaWin7() As Boolean
            Get
                Return CType(Me("NoMostrarAyudaWin7"),Boolean)
            End Get
            Set
                Me("NoMostrarAyudaWin7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("90")>  _
        Public Property Opacidad() As Integer
            Get
                Return CType(Me("Opacidad"),Integer)
            End Get
            Set
                Me("Opacidad") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.eToDo_Notes.My.MySettings
            Get
                Return Global.eToDo_Notes.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
