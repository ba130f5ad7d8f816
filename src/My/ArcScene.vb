Namespace My

    ''' <summary>
    ''' The add-in's way to the ArcScene application that the host handed it.
    ''' </summary>
    Friend NotInheritable Class ArcScene

        ''' <summary>
        ''' The host's application, or Nothing while none was handed in.
        ''' </summary>
        Friend Shared ReadOnly Property Application() As ESRI.ArcGIS.Framework.IApplication
            Get
                Return ESRI.ArcGIS.Desktop.AddIns.ArcSceneHost.Application
            End Get
        End Property

    End Class

End Namespace
