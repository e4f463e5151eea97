' Stand-in for AutoUpdateTool.exe, the maker's updater, which the program starts from its own
' folder (Help > Check For Updates, and once shortly after the start) to ask the maker's update
' server for new versions. There is no such server here: this shows the product key it was given
' and says so.
Module AutoUpdateTool

    Sub Main()
        MessageBox.Show("Product key: " & Command() & vbCrLf & vbCrLf & "No update server is reachable here.", "AutoUpdateTool", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Module
