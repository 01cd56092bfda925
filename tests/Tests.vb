' Runs the checks; the last line is "N passed, N failed".
Module Tests
    Function Main() As Integer
        Dim passed = 0, failed = 0
        Dim form As New DemoWareTestApp2.Form1()
        form.Show()
        ' Relies on control 0 being a Button and control 1 showing the result text.
        CType(form.Controls(0), System.Windows.Forms.Button).PerformClick()
        If form.Controls(1).Text = "Not Expired" Then passed += 1 Else failed += 1
        ' Backdates the start 31 days, one past the limit, so Expired must be True.
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\DemoWare", "Started", Now.AddDays(-31).ToString("o"))
        If New DemoWare.DemoWare().Expired Then passed += 1 Else failed += 1
        Console.WriteLine(passed & " passed, " & failed & " failed")
        ' The exit code is the failure count, so 0 means every check passed.
        Return failed
    End Function
End Module
