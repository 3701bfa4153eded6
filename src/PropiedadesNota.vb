''' <summary>
''' Holds one note's position, size, colors and alarm options as plain public fields with no logic,
''' so nothing checks that the recurrence flags or weekday flags are consistent with each other.
''' </summary>
Public Class PropiedadesNota

#Region "Propiedades"
    ''' <summary>
    ''' Unassigned Integer fields start at 0, Booleans at False and Strings at Nothing.
    ''' </summary>
    Public PosX As Integer
    Public PosY As Integer
    Public Ancho As Integer
    Public Alto As Integer
    Public ColorFondoNota As Integer
    Public ColorMargenNota As Integer
    Public Alarma_Activa As Boolean
    Public Alarma_Sonido As Boolean
    Public Alarma_Arch_Sonido As String
    Public Alarma_Sonido_Repetir As Boolean
    Public Alarma_Ejecutar As Boolean
    Public Alarma_Arch_Ejecutar As String
    Public Alarma_UnaVez As Boolean
    Public Alarma_Diaria As Boolean
    Public Alarma_Mensual As Boolean
    Public Alarma_Anual As Boolean
    Public Alarma_Lunes As Boolean
    Public Alarma_Martes As Boolean
    Public Alarma_Miercoles As Boolean
    Public Alarma_Jueves As Boolean
    Public Alarma_Viernes As Boolean
    Public Alarma_Sabado As Boolean
    Public Alarma_Domingo As Boolean
    Public Alarma_Opacidad As Integer
    ''' <summary>
    ''' Starts as Date.MinValue until a value is assigned.
    ''' </summary>
    Public FechaHora As Date
#End Region


End Class
