''' <summary>
''' Covers the profile buttons through the files on disk and Said, the message box texts in order.
''' Create copies the live settings.xml to Profiles as name.sdm. Load writes a profile back over
''' settings.xml. Delete removes the profile file. Yes/No answers must be queued with Answer before
''' the click, because a timer answers each box as it appears, and a box with no queued answer gets
''' No.
''' </summary>
Public Class ProfileTests

    ''' <summary>
    ''' Types the name, clicks Create and pumps once so pending timers run, then returns the last
    ''' message box text for the caller to assert on.
    ''' </summary>
    Private Shared Function Create(vdj As Vdj, form As Form1, name As String) As String
        form.COMPO_BOX_NAME_PROFF.Text = name
        form.BTN_CREATE.PerformClick()
        vdj.Pump(Function() True)
        Return vdj.Said.Last()
    End Function

    <Fact>
    Public Sub CreateSavesSettingsAsProfileAndReplacesAnExistingOneOnlyAfterYes()
        Using vdj As New Vdj
            Dim form = vdj.Start()
            Dim profile = Path.Combine(vdj.Profiles, "Club.sdm")

            Assert.Equal("new profile was saved!", Create(vdj, form, "Club"))
            Assert.Equal(Vdj.Sample(), File.ReadAllText(profile))
            Assert.Equal({"Club"}, form.COMPO_BOX_NAME_PROFF.Items.Cast(Of String)())

            ' Changed live settings make an overwrite visible: after No the profile keeps the
            ' sample text, and after Yes it holds the new text.
            File.WriteAllText(Path.Combine(vdj.Home, "settings.xml"), "<settings>new</settings>")
            vdj.Answer(DialogResult.No)
            Create(vdj, form, "Club")
            Assert.Equal(Vdj.Sample(), File.ReadAllText(profile))
            vdj.Answer(DialogResult.Yes)
            Assert.Equal("Profile update!", Create(vdj, form, "Club"))
            Assert.Equal("<settings>new</settings>", File.ReadAllText(profile))

            ' With settings.xml gone, a confirmed Create must leave the existing profile exactly
            ' as it was.
            File.Delete(Path.Combine(vdj.Home, "settings.xml"))
            vdj.Answer(DialogResult.Yes)
            Create(vdj, form, "Club")
            Assert.Equal("<settings>new</settings>", File.ReadAllText(profile))
        End Using
    End Sub

    <Fact>
    Public Sub CreateRefusesNoNameThePlaceholderAndEmpty()
        Using vdj As New Vdj
            Dim form = vdj.Start()
            Assert.Equal("profile is not selected!", Create(vdj, form, ""))
            Assert.Equal("profile is not selected!", Create(vdj, form, "Select Profile"))
            Assert.Equal("the profile may not have this name!", Create(vdj, form, "Empty"))
            ' The name checks refuse before anything is written, so the folder holds only the memo
            ' file that start-up created.
            Assert.Equal({"memo"}, Directory.GetFiles(vdj.Profiles).Select(AddressOf Path.GetFileName))
        End Using
    End Sub

    <Fact>
    Public Sub CreateWhileVirtualDJRunsClosesItAndThenSaves()
        Using vdj As New Vdj(standIn:=True)
            Dim form = vdj.Start()
            ' A startable executable in the 64-bit run folder gives the form a running virtualdj8
            ' process, and the queued Yes accepts its box.
            Dim running = Process.Start(Path.Combine(vdj.Run64, "virtualdj8.exe"))
            vdj.Pump(Function() Process.GetProcessesByName("virtualdj8").Length > 0)
            vdj.Answer(DialogResult.Yes)
            Create(vdj, form, "Club")
            vdj.Pump(Function() vdj.Said.Last() = "new profile was saved!")
            Assert.True(running.HasExited)
            Assert.Equal(Vdj.Sample(), File.ReadAllText(Path.Combine(vdj.Profiles, "Club.sdm")))

            File.Delete(Path.Combine(vdj.Home, "settings.xml"))
            running = Process.Start(Path.Combine(vdj.Run64, "virtualdj8.exe"))
            vdj.Pump(Function() Process.GetProcessesByName("virtualdj8").Length > 0)
            vdj.Answer(DialogResult.Yes)
            vdj.Answer(DialogResult.Yes)
            Create(vdj, form, "Club")
            ' Waiting for Timer3 to stop as well means the form's timed work has ended before the
            ' profile is read, which must still hold the earlier sample text.
            vdj.Pump(Function() running.HasExited AndAlso Not form.Timer3.Enabled)
            Assert.Equal(Vdj.Sample(), File.ReadAllText(Path.Combine(vdj.Profiles, "Club.sdm")))
        End Using
    End Sub

    <Fact>
    Public Sub LoadPutsTheProfileInPlaceKeepingTheLiveBrowserValues()
        Using vdj As New Vdj
            Dim live = Path.Combine(vdj.Home, "settings.xml")
            Dim profile = Path.Combine(vdj.Profiles, "Gig.sdm")
            Dim form = vdj.Start()
            ' The profile carries its own build, skin and browser values. After Load, the live
            ' file takes the skin but keeps its own build number, folder and columns.
            File.WriteAllText(profile, "<settings><lastUsedBuild>5000</lastUsedBuild><skin>gig</skin><browser>" &
                              "<lastSelectedFolder>/gig</lastSelectedFolder><browserColumns>gig</browserColumns></browser>" &
                              "<options /><audio /></settings>")

            form.COMPO_BOX_NAME_PROFF.Text = "Gig"
            form.BTN_LOAD.PerformClick()
            Assert.Equal("Profile updated!" & vbCrLf & vbCrLf & "Open Virtual Dj 8 ?", vdj.Said.Last())
            Assert.Equal("gig", Vdj.Text(live, "skin"))
            Assert.Equal("5308", Vdj.Text(live, "lastUsedBuild"))
            Assert.Equal("/music/house", Vdj.Text(live, "lastSelectedFolder"))
            Assert.Equal("title,artist,bpm", Vdj.Text(live, "browserColumns"))
            For Each section In {"rootFoldersLocation", "settingPage", "sideView", "internalPluginLocations", "pluginBanks",
                                 "browserSort", "browserGridColumns", "quickFilters", "colorRules"}
                Assert.Equal("", Vdj.Text(profile, section))
            Next

            ' With CheckBox1 cleared, the profile's browserColumns replace the live ones, and
            ' settingPage ends as options.
            form.CheckBox1.Checked = False
            File.WriteAllText(live, Vdj.Sample())
            form.COMPO_BOX_NAME_PROFF.Text = "Gig"
            form.BTN_LOAD.PerformClick()
            Assert.Equal("gig", Vdj.Text(live, "browserColumns"))
            Assert.Equal("options", Vdj.Text(live, "settingPage"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheProfileAfterYes()
        Using vdj As New Vdj
            Dim profile = Path.Combine(vdj.Profiles, "Club.sdm")
            Directory.CreateDirectory(vdj.Profiles)
            File.WriteAllText(profile, Vdj.Sample())
            Dim form = vdj.Start()

            form.COMPO_BOX_NAME_PROFF.Text = "Club"
            ' The first Delete gets No from the empty queue, so the file stays. The second gets
            ' Yes, which yields the three texts asserted below.
            form.BTN_DELETE.PerformClick()
            Assert.True(File.Exists(profile))
            vdj.Answer(DialogResult.Yes)
            form.COMPO_BOX_NAME_PROFF.Text = "Club"
            form.BTN_DELETE.PerformClick()
            Assert.Equal({"Deleted Club profile?", "Deleted Club profile?", "Deleted Profile!"}, vdj.Said)
            Assert.False(File.Exists(profile))
            Assert.Empty(form.COMPO_BOX_NAME_PROFF.Items)
        End Using
    End Sub

    <Fact>
    Public Sub LoadAndDeleteOfAMissingProfileSaySoAndLeaveSettingsAlone()
        Using vdj As New Vdj
            Dim form = vdj.Start()
            form.COMPO_BOX_NAME_PROFF.Text = "Gone"
            form.BTN_LOAD.PerformClick()
            form.COMPO_BOX_NAME_PROFF.Text = "Gone"
            form.BTN_DELETE.PerformClick()
            ' Load and Delete word a missing profile differently, and settings.xml keeps the
            ' sample text.
            Assert.Equal({"This Profile Not Exist!", "Profile Not Exist!"}, vdj.Said)
            Assert.Equal(Vdj.Sample(), File.ReadAllText(Path.Combine(vdj.Home, "settings.xml")))
        End Using
    End Sub

End Class
