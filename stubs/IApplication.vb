' Stand-in for the ArcObjects interface of the host's application: only the member the add-in calls.
Namespace ESRI.ArcGIS.Framework

    Public Interface IApplication
        ' The tool that the user works with in the scene; the add-in clears it.
        Property CurrentTool As Object
    End Interface

End Namespace
