Module mGlobales

    ' ESTO INDICA SI LA APLICACIÓN ESTÁ O NO REGISTRADA
    Public AplicacionRegistrada As Boolean

    ' Y ESTO INDICA QUIEN ESTA REGISTRADA
    Public AplicacionRegistradaNombre As String

    ' RUTA DE DATOS
    Public RutaDatos As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\eToDo\"

    ''' <summary>
    ''' Length of the trial period in days. It is a Const, so changing it needs a rebuild.
    ''' </summary>
    Public Const DiasPrueba As Integer = 15

End Module
