Imports DemoWare

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Shared Sub Main()
        ' Blocks until the form closes.
        Application.Run(New Form1())
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Expired is read on every click, so the label shows the trial state at click time.
        If DemoWare1.Expired Then
            Label1.Text = "Expired"
            MsgBox("The demo version has expired.  Cannot proceed.")
        Else
            Label1.Text = "Not Expired"
        End If
    End Sub

End Class
