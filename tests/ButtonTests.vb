''' <summary>
''' Drives MultipatchSolarRadiation only through ArcSceneHost's Refresh and Click: refresh should
''' leave it enabled only while a shared application is set, and clicking through OpenDialog should
''' show one Form1, reuse it on a second click, and clear the current tool.
''' </summary>
Public Class ButtonTests

    <Fact>
    Public Sub Refresh_EnablesTheButtonOnlyWhileAnApplicationIsHandedIn()
        Dim button As New MultipatchSolarRadiation()
        ArcSceneHost.Application = Nothing
        ArcSceneHost.Refresh(button)
        Assert.False(button.Enabled)

        ArcSceneHost.Application = New SceneApplication()
        ArcSceneHost.Refresh(button)
        Assert.True(button.Enabled)
    End Sub

    <Fact>
    Public Sub Click_ShowsTheSameForm1AndClearsTheCurrentTool()
        Dim dialog As Form1 = OpenDialog()
        Try
            Assert.True(dialog.Visible)
            Assert.Null(ArcSceneHost.Application.CurrentTool)

            ' A second click opens no new Form1; OpenDialog's Single() would otherwise throw,
            ' since two would be open.
            Assert.Same(dialog, OpenDialog())
            Assert.Null(ArcSceneHost.Application.CurrentTool)
        Finally
            dialog.Close()
        End Try
    End Sub

End Class
