Public Class frmOpen

    ''' <summary>
    ''' Launches the browser twice from one prcs: first with no arguments, then with txtURL.Text,
    ''' since Arguments is set only after the first Start.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As _
        System.EventArgs) Handles Button1.Click

        ' If the first launch throws, the second is skipped and the URL never opens.
        Try
            ' Create a ProcessStartInfo object that will start IE.
            Dim prcs As New ProcessStartInfo("IExplore.exe")
            ' Now, figure out if I need to run as minimized.
            If chkMinimize.Checked Then
                ' The style stays on prcs, so both launches start minimized.
                prcs.WindowStyle = ProcessWindowStyle.Minimized
            End If

            ' Start the process.
            Process.Start(prcs)
            ' Add the URL.
            prcs.Arguments = txtURL.Text
            ' Start the process as run.
            Process.Start(prcs)

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As _
        System.EventArgs) Handles Button2.Click

        Try
            ' Find the user's Favourate folder
            Dim FavourateFolder As String

            ' Pass in the value of the Favourate Folder enumerated value.
            FavourateFolder = Environment.GetFolderPath _
                (Environment.SpecialFolder.Favorites)
            ' Start the process.

            Process.Start(FavourateFolder)

        Catch ex As Exception

            MsgBox(ex.Message)
        End Try

    End Sub

End Class
