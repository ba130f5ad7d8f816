' Stand-in for the ArcScene host program, which can't run here: it draws no scene and only does what
' the add-in needs of it, handing in its application and refreshing and clicking the add-in's button.
Namespace ESRI.ArcGIS.Desktop.AddIns

    Public NotInheritable Class ArcSceneHost

        ' The application handed to the add-ins; Nothing until the host has started one.
        Public Shared Property Application As ESRI.ArcGIS.Framework.IApplication

        ' The host refreshes its toolbar's buttons so that each one sets its own state.
        Public Shared Sub Refresh(ByVal button As Button)
            button.Update()
        End Sub

        ' A user's click on the button, which the host passes on only while the button is enabled.
        Public Shared Sub Click(ByVal button As Button)
            button.Click()
        End Sub

    End Class

    ' Stand-in for the host's application: it holds the current tool and nothing more.
    Public Class SceneApplication
        Implements ESRI.ArcGIS.Framework.IApplication

        Public Property CurrentTool As Object Implements ESRI.ArcGIS.Framework.IApplication.CurrentTool

    End Class

End Namespace
