''' <summary>
''' Starts the application and closes its first open form while it is idle, then checks the captured
''' title and that settings were saved; also checks that each image resource has a nonzero size
''' under both default and French culture.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub ClosingTheMainFormSavesTheSettings()
        Dim saved = False, title = ""
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        AddHandler System.Windows.Forms.Application.Idle,
            Sub()
                ' Idle can fire before any form exists, so this waits for one.
                If My.Application.OpenForms.Count = 0 Then Return
                title = My.Application.OpenForms(0).Text
                My.Application.OpenForms(0).Close()
            End Sub
        My.Application.Run(New String() {})
        Assert.Equal("portm", title)
        Assert.True(saved)
    End Sub

    <Fact>
    Public Sub EveryImageIsReadFromTheEmbeddedResources()
        For Each culture In {Nothing, New System.Globalization.CultureInfo("fr-FR")}
            ' Nothing selects the default resource culture.
            My.Resources.Culture = culture
            For Each image In {My.Resources.blinklist_1_, My.Resources.blogmarks_1_, My.Resources.close_1_,
                               My.Resources.pause_1_, My.Resources.play1disabled_1_}
                Assert.NotEqual(0, image.Width * image.Height)
            Next
        Next
    End Sub
End Class
