''' <summary>
''' Stand-in for the relay maker's setup program, AxIEC103.exe, which this machine lacks.
''' Button5_Click starts it by that name from the program's working folder; it shows one window
''' saying what it stands for.
''' </summary>
Module AxIEC103
    Sub Main()
        Dim window As New Form With {.Text = "AxIEC103", .Width = 420, .Height = 120}
        window.Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
            .Text = "Stand-in for the relay maker's setup program (AxIEC103.exe)."})
        Application.Run(window)
    End Sub
End Module
