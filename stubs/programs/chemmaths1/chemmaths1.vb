' Stand-in for chemmaths1.exe, the separate chemistry program the External programs tab starts: it shows the arguments it got.
Module chemmaths1

    Sub Main(ByVal args() As String)
        Dim window As New Form With {.Text = "chemmaths1.exe (stand-in)", .Width = 420, .Height = 140}
        window.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = "Started with arguments: " & If(args.Length = 0, "(none)", String.Join(" ", args))})
        Application.Run(window)
    End Sub

End Module
