' Opens the dialog as the program does: the host hands in an application and the user clicks the button.
Friend Module Host

    Function OpenDialog() As Form1
        ArcSceneHost.Application = New SceneApplication With {.CurrentTool = "Navigate"}
        Dim button As New MultipatchSolarRadiation()
        ArcSceneHost.Refresh(button)
        ArcSceneHost.Click(button)
        Return Windows.Forms.Application.OpenForms.OfType(Of Form1)().Single()
    End Function

    ' Raises a control's Click event as a user's click would.
    Sub UserClick(ByVal control As Windows.Forms.Control)
        GetType(Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

End Module
