''' <summary>
''' Checks start-up: a first run creates the Profiles folder with a memo file. A later run lists the
''' existing .sdm profiles and fills a slot from memo only when its profile still exists.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartMakesTheProfilesFolderAndMemoListsProfilesAndShowsOnlySlotsWhoseProfileExists()
        Using vdj As New Vdj
            vdj.Start().Close()
            Assert.True(File.Exists(Path.Combine(vdj.Profiles, "memo")))

            File.WriteAllText(Path.Combine(vdj.Profiles, "Club.sdm"), Vdj.Sample())
            File.WriteAllText(Path.Combine(vdj.Profiles, "memo"),
                              "<Memory><buttonA>Club</buttonA><buttonB>Gone</buttonB><buttonC/><buttonD/><buttonE/><skin_color/></Memory>")
            Dim form = vdj.Start()

            Assert.Equal("VDJ 8 Profiles By ValvoTec v", form.Text.Substring(0, 28))
            Assert.Equal({"Club"}, form.COMPO_BOX_NAME_PROFF.Items.Cast(Of String)())
            Assert.Equal("Club", form.memory1.Text)
            Assert.Equal("Memory is Empty", form.memory2.Text)
            ' Gone has no profile file, so slot B shows empty and its stored setting is cleared.
            Assert.Equal("", Vdj.Settings.buttonB)
        End Using
    End Sub

End Class
