Public NotInheritable Class About
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.Close()
    End Sub

    Private Sub License_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles License.Click
        ' The .txt suffix lets the shell open the file in the default text viewer. The name is
        ' fixed, so each click rewrites the same file rather than leaving new ones behind.
        Dim licencia As String = My.Computer.FileSystem.CombinePath(My.Computer.FileSystem.SpecialDirectories.Temp, My.Application.Info.AssemblyName + " license.txt")
        ' False overwrites rather than appends.
        My.Computer.FileSystem.WriteAllText(licencia, My.Resources.license, False)
        System.Diagnostics.Process.Start(licencia)
    End Sub
End Class
