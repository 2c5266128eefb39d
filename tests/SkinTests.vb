''' <summary>
''' Checks the skin picker. The Colors button slides the skin box open on a timer, and choosing a
''' skin recolours the title panel and marks its button. The choice is stored in the settings and
''' the memo file, and the next start reads it back from there.
''' </summary>
Public Class SkinTests

    <Fact>
    Public Sub TheSkinBoxOpensAndDarkIsAppliedAndStored()
        Using vdj As New Vdj
            Dim form = vdj.Start()
            form.BTN_Colors.PerformClick()
            ' OpenSkinGroupBox turning off marks the end of the slide, after which the box is 175
            ' wide and the button shows <.
            vdj.Pump(Function() Not form.OpenSkinGroupBox.Enabled)
            Assert.Equal(175, form.SkinGroupBox.Width)
            Assert.Equal("<", form.BTN_Colors.Text)

            form.btn_skin2.PerformClick()
            Assert.Equal(Color.DimGray, form.bara_panel.BackColor)
            Assert.Equal(Color.SteelBlue, form.btn_skin2.ForeColor)
            Assert.Equal("Dark", Vdj.Settings.skin_color)
            Assert.Equal("Dark", vdj.Memo("skin_color"))
        End Using
    End Sub

    <Fact>
    Public Sub StartAppliesTheStoredSkin()
        Using vdj As New Vdj
            Directory.CreateDirectory(vdj.Profiles)
            File.WriteAllText(Path.Combine(vdj.Profiles, "memo"),
                              "<Memory><buttonA/><buttonB/><buttonC/><buttonD/><buttonE/><skin_color>DarkII</skin_color></Memory>")
            Dim form = vdj.Start()
            Assert.Equal(Color.FromArgb(54, 56, 58), form.bara_panel.BackColor)
            Assert.Equal(Color.SteelBlue, form.btn_skin3.ForeColor)
        End Using
    End Sub

End Class
