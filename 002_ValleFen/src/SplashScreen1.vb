Imports System.Windows.Forms

Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Set title.  The application title is set in the application properties.
        If My.Application.Info.Title <> baa.bae.bb Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' When the title equals baa.bae.bb, the assembly name without its extension is shown
            ' instead.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major,
                                             My.Application.Info.Version.Minor, My.Application.Info.Version.Build,
                                             My.Application.Info.Version.Revision)
        Copyright.Text = My.Application.Info.Copyright


    End Sub

    Private Sub ApplicationTitle_Click(sender As Object, e As EventArgs) Handles ApplicationTitle.Click


    End Sub
End Class
