''' <summary>
''' Stand-in for the updater program (the maker's update service can't be had here): opens one
''' window that says so and stays until it is closed.
''' </summary>
Module UpdaterStandIn

    Sub Main()
        Dim frm As New Form With {.Text = "Check for Updates", .Size = New Size(360, 140), .StartPosition = FormStartPosition.CenterScreen}
        frm.Controls.Add(New Label With {.Text = "Updater stand-in: no update service can be reached from here.", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        Application.Run(frm)
    End Sub

End Module
