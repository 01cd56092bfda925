' The trial: it starts at this account's first check and lasts 30 days.
Namespace Global.DemoWare
    Public Class DemoWare
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Reading this property has a side effect, because the first read records the trial start.
        ''' </summary>
        Public ReadOnly Property Expired() As Boolean
            Get
                ' CreateSubKey opens the key, or creates it if absent, under the current user.
                Dim key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\DemoWare")
                Dim started = key.GetValue("Started")
                If started Is Nothing Then
                    ' The round-trip "o" format lets Date.Parse read the stored value back.
                    started = Now.ToString("o")
                    key.SetValue("Started", started)
                End If
                key.Close()
                Return Now > Date.Parse(started).AddDays(30)
            End Get
        End Property
    End Class
End Namespace
