Partial Public Class Form1

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DemoWare1 = New DemoWare.DemoWare()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1.Text = "Check"
        Me.Label1.Location = New System.Drawing.Point(0, 30)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
    End Sub

    Friend WithEvents DemoWare1 As DemoWare.DemoWare
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
