' Stand-in for units.exe, the separate units program the External programs tab starts: it shows the arguments it got.
Module units

    Sub Main(ByVal args() As String)
        Dim window As New Form With {.Text = "units.exe (stand-in)", .Width = 420, .Height = 140}
        window.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = "Started with arguments: " & If(args.Length = 0, "(none)", String.Join(" ", args))})
        Application.Run(window)
    End Sub

End Module
