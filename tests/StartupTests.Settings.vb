Imports System.IO

Partial Public Class StartupTests

    <Fact>
    Public Sub SettingsSavedThenLoadedKeepAChangedFolderAndFlag()
        ' The settings loaded at the start are saved back in Finally, so the stored settings file
        ' is restored even if an assertion fails, and then the temp folder is removed.
        Dim original = clsSettings.Load()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Try
            ' A fresh Clone reports IsChanged as False. Setting the folder and flipping
            ' AutoFillD1Row must turn it True before Save.
            Dim changed = original.Clone()
            Assert.False(changed.IsChanged)
            changed.XmlSettings.DataFileLocation = folder
            changed.ReturnSettings.AutoFillD1Row = Not original.ReturnSettings.AutoFillD1Row
            Assert.True(changed.IsChanged)
            Assert.True(changed.Save())

            ' A second Load reads the file just saved. SettingsRecreated being False shows the
            ' settings were read from that file rather than rebuilt.
            Dim loaded = clsSettings.Load()
            Assert.False(loaded.SettingsRecreated)
            Assert.Equal(folder, loaded.XmlSettings.DataFileLocation)
            Assert.Equal(Not original.ReturnSettings.AutoFillD1Row, loaded.ReturnSettings.AutoFillD1Row)
        Finally
            original.Save()
            Directory.Delete(folder)
        End Try
    End Sub

    <Fact>
    Public Sub UpgradeTakesTheValuesOfAnOlderVersionsFile()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Try
            ' An older-version settings file is written into the temp folder with XmlSerializer.
            ' UpgradeFromExisting, given that folder and ".xml", must find it and copy its backup
            ' location and recent files into the current settings.
            Dim old As New clsSettings With {.Version = "16.01.01"}
            old.XmlSettings.BackupLocation = folder
            old.RecentFiles.Add(New clsRecentFiles(Path.Combine(folder, "a.st3"), "a.st3", "SAMPLE ASSESSEE"))
            Using fs As New FileStream(Path.Combine(folder, "ST3Settings_16.01.01.xml"), FileMode.Create)
                Call New Xml.Serialization.XmlSerializer(GetType(clsSettings)).Serialize(fs, old)
            End Using

            Dim current As New clsSettings
            Assert.True(current.UpgradeFromExisting(folder, ".xml"))
            Assert.Equal(folder, current.XmlSettings.BackupLocation)
            Assert.Equal("a.st3", current.RecentFiles.Single().FileNameWithoutPath)
        Finally
            ' The delete is recursive because the folder still holds the settings file.
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
