''' <summary>
''' Drives the first memory slot end to end: a right-click slides the menu to the Set Memory panel,
''' Add puts the chosen profile name on the slot button, in the user settings and in the memo file,
''' and Clear empties all three. The panel slides on timers, so each step waits through Vdj.Pump
''' rather than asserting straight after a click.
''' </summary>
Public Class MemoryTests

    ''' <summary>Right-clicks the first slot and waits until the menu has slid away to its Set Memory panel.</summary>
    Private Shared Sub OpenSlot(vdj As Vdj, form As Form1)
        ' Calls Control.OnMouseDown by reflection, so the form's MouseDown handler sees a
        ' right-button press without a real pointer.
        Vdj.Mouse(form.memory1, "OnMouseDown", MouseButtons.Right)
        ' A visible panel alone is not enough, because the slide is not over while Left_Move is
        ' still enabled.
        vdj.Pump(Function() form.PanelSet_II.Visible AndAlso Not form.Left_Move.Enabled)
    End Sub

    <Fact>
    Public Sub RightClickOpensTheSlotPanelAddStoresTheProfileAndClearEmptiesIt()
        Using vdj As New Vdj
            Directory.CreateDirectory(vdj.Profiles)
            File.WriteAllText(Path.Combine(vdj.Profiles, "Club.sdm"), Vdj.Sample())
            Dim form = vdj.Start()

            OpenSlot(vdj, form)
            Assert.Equal({"Club"}, form.COMPO_BOX_NAME_PROFF2.Items.Cast(Of String)())
            form.COMPO_BOX_NAME_PROFF2.Text = "Club"
            form.Add_but.PerformClick()
            vdj.Pump(Function() form.PanelMenu.Visible AndAlso Not form.Right_Move.Enabled)
            Assert.Equal("Club", form.memory1.Text)
            Assert.Equal("Club", Vdj.Settings.buttonA)
            Assert.Equal("Club", vdj.Memo("buttonA"))

            OpenSlot(vdj, form)
            vdj.Pump(Function() form.Clear_Mem_but.Visible)
            Assert.Equal("Set Memory 1", form.Label7.Text)
            form.Clear_Mem_but.PerformClick()
            Assert.Equal("Memory is Empty", form.memory1.Text)
            Assert.Equal("", Vdj.Settings.buttonA)
            Assert.Equal("", vdj.Memo("buttonA"))
        End Using
    End Sub

    <Fact>
    Public Sub AddWithAProfileThatDoesNotExistStoresNothing()
        Using vdj As New Vdj
            Dim form = vdj.Start()
            OpenSlot(vdj, form)
            form.COMPO_BOX_NAME_PROFF2.Text = "Gone"
            form.Add_but.PerformClick()
            ' A missing profile file is only reported, so the slot's setting and its memo entry
            ' both stay empty.
            Assert.Equal("This Profile Not Exist!", vdj.Said.Last())
            Assert.Equal("", Vdj.Settings.buttonA)
            Assert.Equal("", vdj.Memo("buttonA"))
        End Using
    End Sub

End Class
