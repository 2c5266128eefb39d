' Handles the skin buttons, which apply a theme and save its name in My.Settings, and two timers
' that slide SkinGroupBox open or closed by changing its width.
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Diagnostics

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only when disposing is True.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form

#Region "Skins"

    Private Sub btn_skin2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_skin2.Click
        skin_Dark()
        ' Saving the name after the skin is applied keeps the stored choice in step with what is
        ' shown.
        My.Settings.skin_color = "Dark"
        My.Settings.Save()
        wrid_memo_seting_xml()
    End Sub

    Private Sub btn_skin3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_skin3.Click
        skin_DarkII()
        My.Settings.skin_color = "DarkII"
        My.Settings.Save()
        wrid_memo_seting_xml()
    End Sub

#End Region

#Region "Skins GroupBox"

    Private Sub OpenSkinGroupBox_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenSkinGroupBox.Tick
        ' Each tick adds 5 pixels, so opening from width 0 takes 35 ticks to reach 175, and then
        ' the timer turns itself off.
        If SkinGroupBox.Width >= 175 Then
            OpenSkinGroupBox.Enabled = False
        Else
            SkinGroupBox.Width += 5
        End If
    End Sub

    Private Sub CloseSkinGroupBox_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseSkinGroupBox.Tick
        ' Each tick removes 5 pixels, so a panel 175 wide closes in 35 ticks; the timer stops once
        ' the width is 0 or less.
        If SkinGroupBox.Width <= 0 Then
            CloseSkinGroupBox.Enabled = False
        Else
            SkinGroupBox.Width -= 5
        End If
    End Sub

#End Region

End Class
