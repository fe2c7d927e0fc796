''' <summary>
''' Checks that the help PDFs sit in the program's folder, that About reports the version, and that
''' Exit disposes the form.
''' </summary>
Public Class HelpAndExitTests

    <Fact>
    Public Sub TheHelpDocumentsLieBesideTheProgramAndAboutShowsTheVersion()
        ' CodeBase is a URI, so LocalPath turns it into a file path before the folder is taken.
        Dim folder As String = Path.GetDirectoryName(New Uri(GetType(CT424.CT424_Utility).Assembly.CodeBase).LocalPath)
        For Each document As String In {"CT424 Quick Start Guide.pdf", "CT424 Setup Worksheet.pdf", "CT424 Manual.pdf"}
            Assert.True(File.Exists(Path.Combine(folder, document)), document)
        Next
        Using form As CT424.CT424_Utility = ShowUtility()
            Assert.Contains("Version 1.0", Answering(Sub() form.AboutToolStripMenuItem.PerformClick()).Single())
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Dim form As CT424.CT424_Utility = ShowUtility()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
