' Looks up the taskbar clock's window handle through chained FindWindowEx calls as the form is
' built, and releases the designer components when the form is disposed.
Partial Public Class App1
    Inherits Form

    Private WM_PAINT As Integer = &HF

    Private shelltraywnd As Integer = FindWindowEx(0, 0, "shell_traywnd", vbNullString)
    ''' <summary>
    ''' Each lookup searches inside the handle found just before it, so these field initializers
    ''' must stay in this order.
    ''' </summary>
    Private traynotifywnd As Integer = FindWindowEx(shelltraywnd, 0, "traynotifywnd", vbNullString)
    Private trayclockwclass As Integer = FindWindowEx(traynotifywnd, 0, "trayclockwclass", vbNullString)

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base cleanup still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
