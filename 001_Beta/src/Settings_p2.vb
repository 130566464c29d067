''' <summary>
''' Declares a class with only an empty parameterless constructor, which the debugger steps over.
''' </summary>
Public Class Settings_p2

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
    End Sub
End Class
