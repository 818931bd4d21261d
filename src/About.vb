Public NotInheritable Class About
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.Close()
    End Sub

    Private Sub License_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles License.Click
        ' The .txt suffix lets the shell open the file in the default text viewer.
        Dim licencia As String = My.Computer.FileSystem.GetTempFileName + ".txt"
        ' False overwrites rather than appends.
        My.Computer.FileSystem.WriteAllText(licencia, [My].Resources.license.ToString, False)
        System.Diagnostics.Process.Start(licencia)
    End Sub
End Class
