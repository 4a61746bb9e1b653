Partial Public Class App
    Inherits System.Windows.Application

    ''' <summary>
    ''' Sets a new Page as the root visual the host reads.
    ''' </summary>
    Private Sub Application_Startup(ByVal sender As Object, ByVal e As System.Windows.StartupEventArgs) Handles Me.Startup
        Me.RootVisual = New Page()
    End Sub

End Class
