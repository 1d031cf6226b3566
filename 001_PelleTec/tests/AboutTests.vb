Imports PelleTec

Public Class AboutTests

    <Fact>
    Public Sub HelpAboutShowsProductVersionAndDescription()
        Using main As New frmMain
            main.AboutToolStripMenuItem.PerformClick()
            ' The About form is found among the application's open forms, because the click does
            ' not return it; Single fails the test unless exactly one is open, and Using disposes
            ' it afterwards.
            Using about As frmAbout = Application.OpenForms.OfType(Of frmAbout).Single
                Assert.Equal("PelleTec", about.LabelProductName.Text)
                Assert.Equal("Version 2.0.0.0", about.LabelVersion.Text)
                Assert.StartsWith("Moves documents and patients", about.TextBoxDescription.Text)
            End Using
        End Using
    End Sub

End Class
