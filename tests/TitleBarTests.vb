''' <summary>
''' Checks that a left-button mouse move over the title panel keeps the form open, while the exit
''' button closes and disposes it once messages are pumped.
''' </summary>
Public Class TitleBarTests

    <Fact>
    Public Sub MovingTheMouseOverTheTitleBarLeavesTheProgramRunning()
        Using vdj As New Vdj
            Dim form = vdj.Start()
            Vdj.Mouse(form.bara_panel, "OnMouseMove", MouseButtons.Left)
            vdj.Pump(Function() True)
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TheExitButtonClosesTheProgram()
        Using vdj As New Vdj
            Dim form = vdj.Start()
            form.btnExit.PerformClick()
            vdj.Pump(Function() True)
            Assert.True(form.IsDisposed)
        End Using
    End Sub

End Class
