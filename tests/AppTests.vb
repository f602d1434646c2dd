Imports Xunit

''' <summary>
''' xUnit tests covering the settings round trip, the embedded bitmaps and the main form's binding
''' to settings; every test uses the shared My.Settings instance.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub SettingsSurviveSaveAndReload()
        My.Settings.TargetDir = "/books/in"
        My.Settings.DestinationDir = "/books/out"
        My.Settings.DeleteFolder = True
        ' Save followed by Reload makes the values come back from stored settings, not just from
        ' memory.
        My.Settings.Save()
        My.Settings.Reload()
        Assert.Equal("/books/in", My.Settings.TargetDir)
        Assert.Equal("/books/out", My.Settings.DestinationDir)
        Assert.True(My.Settings.DeleteFolder)
    End Sub

    <Fact>
    Public Sub EachBitmapIsEmbedded()
        For Each image In {My.Resources.accessories_dictionary, My.Resources.akonadi, My.Resources.akregator, My.Resources.artikulate, My.Resources.NPQoNZL}
            ' Each listed bitmap must be 16 pixels wide; height is not checked.
            Assert.Equal(16, image.Width)
        Next
    End Sub

    <Fact>
    Public Sub MainFormIsBoundToSettings()
        My.Settings.TargetDir = "/stored/in"
        My.Settings.DeleteFolder = False
        Using form As New MainForm()
            ' The form is shown before the text box is read, so anything done at display time has
            ' run.
            form.Show()
            Assert.Equal("/stored/in", form.TargetDirTextBox.Text)
            form.DestinationDirTextBox.Text = "/typed/out"
            form.DeleteFolderCheckBox.Checked = True
            ' Values set on the controls must reach My.Settings without any call to Save.
            Assert.Equal("/typed/out", My.Settings.DestinationDir)
            Assert.True(My.Settings.DeleteFolder)
        End Using
    End Sub
End Class
